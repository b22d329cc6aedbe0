Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPriteLix_ThongKe_SoLuotHoc_TheoNganh
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_mon_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_luot_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_luot_thi_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ty_le_thi_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_luot_hoc_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ty_le_hoc_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de_HKNH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TTong_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TSo_mon_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TSo_luot_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TSo_luot_thi_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TTy_le_thi_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TSo_luot_hoc_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TTy_le_hoc_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTong_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_mon_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_luot_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_luot_thi_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTy_le_thi_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_luot_hoc_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTy_le_hoc_lai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 23.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(769.0!, 23.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.Ten_nganh, Me.Khoa_hoc, Me.Tong_sv, Me.So_mon_hoc, Me.So_luot_hoc, Me.So_luot_thi_lai, Me.Ty_le_thi_lai, Me.So_luot_hoc_lai, Me.Ty_le_hoc_lai})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.5R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell11.Summary = XrSummary1
        Me.XrTableCell11.Text = "1"
        Me.XrTableCell11.Weight = 0.38231469440832255R
        '
        'Ten_nganh
        '
        Me.Ten_nganh.Dpi = 100.0!
        Me.Ten_nganh.Name = "Ten_nganh"
        Me.Ten_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ten_nganh.StylePriority.UsePadding = False
        Me.Ten_nganh.StylePriority.UseTextAlignment = False
        Me.Ten_nganh.Text = "Ngành"
        Me.Ten_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_nganh.Weight = 2.387082560009702R
        '
        'Khoa_hoc
        '
        Me.Khoa_hoc.Dpi = 100.0!
        Me.Khoa_hoc.Name = "Khoa_hoc"
        Me.Khoa_hoc.StylePriority.UseTextAlignment = False
        Me.Khoa_hoc.Text = "Khóa"
        Me.Khoa_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Khoa_hoc.Weight = 0.7074125213027775R
        '
        'Tong_sv
        '
        Me.Tong_sv.Dpi = 100.0!
        Me.Tong_sv.Name = "Tong_sv"
        Me.Tong_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.Tong_sv.StylePriority.UsePadding = False
        Me.Tong_sv.StylePriority.UseTextAlignment = False
        Me.Tong_sv.Text = "Tổng số SV"
        Me.Tong_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Tong_sv.Weight = 0.7507585939722345R
        '
        'So_mon_hoc
        '
        Me.So_mon_hoc.Dpi = 100.0!
        Me.So_mon_hoc.Name = "So_mon_hoc"
        Me.So_mon_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.So_mon_hoc.StylePriority.UsePadding = False
        Me.So_mon_hoc.StylePriority.UseTextAlignment = False
        Me.So_mon_hoc.Text = "Số học phần (21-22)"
        Me.So_mon_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.So_mon_hoc.Weight = 0.98916358104452829R
        '
        'So_luot_hoc
        '
        Me.So_luot_hoc.Dpi = 100.0!
        Me.So_luot_hoc.Name = "So_luot_hoc"
        Me.So_luot_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.So_luot_hoc.StylePriority.UsePadding = False
        Me.So_luot_hoc.StylePriority.UseTextAlignment = False
        Me.So_luot_hoc.Text = "Số lượt học của SV"
        Me.So_luot_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.So_luot_hoc.Weight = 1.0866928398221614R
        '
        'So_luot_thi_lai
        '
        Me.So_luot_thi_lai.Dpi = 100.0!
        Me.So_luot_thi_lai.Name = "So_luot_thi_lai"
        Me.So_luot_thi_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.So_luot_thi_lai.StylePriority.UsePadding = False
        Me.So_luot_thi_lai.StylePriority.UseTextAlignment = False
        Me.So_luot_thi_lai.Text = "Số lượt SV thi lại"
        Me.So_luot_thi_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.So_luot_thi_lai.Weight = 1.0650190097922931R
        '
        'Ty_le_thi_lai
        '
        Me.Ty_le_thi_lai.Dpi = 100.0!
        Me.Ty_le_thi_lai.Name = "Ty_le_thi_lai"
        Me.Ty_le_thi_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.Ty_le_thi_lai.StylePriority.UsePadding = False
        Me.Ty_le_thi_lai.StylePriority.UseTextAlignment = False
        Me.Ty_le_thi_lai.Text = "Tỷ lệ"
        Me.Ty_le_thi_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Ty_le_thi_lai.Weight = 0.80494098638527097R
        '
        'So_luot_hoc_lai
        '
        Me.So_luot_hoc_lai.Dpi = 100.0!
        Me.So_luot_hoc_lai.Name = "So_luot_hoc_lai"
        Me.So_luot_hoc_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.So_luot_hoc_lai.StylePriority.UsePadding = False
        Me.So_luot_hoc_lai.StylePriority.UseTextAlignment = False
        Me.So_luot_hoc_lai.Text = "Số lượt SV học lại"
        Me.So_luot_hoc_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.So_luot_hoc_lai.Weight = 1.0541834837438537R
        '
        'Ty_le_hoc_lai
        '
        Me.Ty_le_hoc_lai.Dpi = 100.0!
        Me.Ty_le_hoc_lai.Name = "Ty_le_hoc_lai"
        Me.Ty_le_hoc_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.Ty_le_hoc_lai.StylePriority.UsePadding = False
        Me.Ty_le_hoc_lai.StylePriority.UseTextAlignment = False
        Me.Ty_le_hoc_lai.Text = "Tỷ lệ"
        Me.Ty_le_hoc_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Ty_le_hoc_lai.Weight = 0.77243172951885564R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 21.5!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 21.66667!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 46.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(769.0!, 46.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.Tieu_de_HKNH, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Số TT"
        Me.XrTableCell1.Weight = 0.38231469440832255R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Ngành"
        Me.XrTableCell2.Weight = 2.387082560009702R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Khóa"
        Me.XrTableCell3.Weight = 0.7074125213027775R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Tổng số SV"
        Me.XrTableCell4.Weight = 0.7507585939722345R
        '
        'Tieu_de_HKNH
        '
        Me.Tieu_de_HKNH.Dpi = 100.0!
        Me.Tieu_de_HKNH.Name = "Tieu_de_HKNH"
        Me.Tieu_de_HKNH.Text = "Số học phần (21-22)"
        Me.Tieu_de_HKNH.Weight = 0.98916358104452829R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Số lượt học của SV"
        Me.XrTableCell6.Weight = 1.0866928398221614R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Số lượt SV thi lại"
        Me.XrTableCell7.Weight = 1.0650190097922931R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "Tỷ lệ"
        Me.XrTableCell8.Weight = 0.80494098638527097R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Số lượt SV học lại"
        Me.XrTableCell9.Weight = 1.0541834837438537R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Tỷ lệ"
        Me.XrTableCell10.Weight = 0.77243172951885564R
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupFooter1.Dpi = 100.0!
        Me.GroupFooter1.HeightF = 23.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(769.0!, 23.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14, Me.TTong_sv, Me.TSo_mon_hoc, Me.TSo_luot_hoc, Me.TSo_luot_thi_lai, Me.TTy_le_thi_lai, Me.TSo_luot_hoc_lai, Me.TTy_le_hoc_lai})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 0.5R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell12.Summary = XrSummary2
        Me.XrTableCell12.Weight = 0.38231469440832255R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTableCell13.StylePriority.UsePadding = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "TỔNG"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell13.Weight = 2.387082560009702R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Weight = 0.7074125213027775R
        '
        'TTong_sv
        '
        Me.TTong_sv.Dpi = 100.0!
        Me.TTong_sv.Name = "TTong_sv"
        Me.TTong_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.TTong_sv.StylePriority.UsePadding = False
        Me.TTong_sv.StylePriority.UseTextAlignment = False
        Me.TTong_sv.Text = "Tổng số SV"
        Me.TTong_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.TTong_sv.Weight = 0.7507585939722345R
        '
        'TSo_mon_hoc
        '
        Me.TSo_mon_hoc.Dpi = 100.0!
        Me.TSo_mon_hoc.Name = "TSo_mon_hoc"
        Me.TSo_mon_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.TSo_mon_hoc.StylePriority.UsePadding = False
        Me.TSo_mon_hoc.StylePriority.UseTextAlignment = False
        Me.TSo_mon_hoc.Text = "Số học phần (21-22)"
        Me.TSo_mon_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.TSo_mon_hoc.Weight = 0.98916358104452829R
        '
        'TSo_luot_hoc
        '
        Me.TSo_luot_hoc.Dpi = 100.0!
        Me.TSo_luot_hoc.Name = "TSo_luot_hoc"
        Me.TSo_luot_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.TSo_luot_hoc.StylePriority.UsePadding = False
        Me.TSo_luot_hoc.StylePriority.UseTextAlignment = False
        Me.TSo_luot_hoc.Text = "Số lượt học của SV"
        Me.TSo_luot_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.TSo_luot_hoc.Weight = 1.0866928398221614R
        '
        'TSo_luot_thi_lai
        '
        Me.TSo_luot_thi_lai.Dpi = 100.0!
        Me.TSo_luot_thi_lai.Name = "TSo_luot_thi_lai"
        Me.TSo_luot_thi_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.TSo_luot_thi_lai.StylePriority.UsePadding = False
        Me.TSo_luot_thi_lai.StylePriority.UseTextAlignment = False
        Me.TSo_luot_thi_lai.Text = "Số lượt SV thi lại"
        Me.TSo_luot_thi_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.TSo_luot_thi_lai.Weight = 1.0650190097922931R
        '
        'TTy_le_thi_lai
        '
        Me.TTy_le_thi_lai.Dpi = 100.0!
        Me.TTy_le_thi_lai.Name = "TTy_le_thi_lai"
        Me.TTy_le_thi_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.TTy_le_thi_lai.StylePriority.UsePadding = False
        Me.TTy_le_thi_lai.StylePriority.UseTextAlignment = False
        Me.TTy_le_thi_lai.Text = "0"
        Me.TTy_le_thi_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.TTy_le_thi_lai.Weight = 0.80494098638527097R
        '
        'TSo_luot_hoc_lai
        '
        Me.TSo_luot_hoc_lai.Dpi = 100.0!
        Me.TSo_luot_hoc_lai.Name = "TSo_luot_hoc_lai"
        Me.TSo_luot_hoc_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.TSo_luot_hoc_lai.StylePriority.UsePadding = False
        Me.TSo_luot_hoc_lai.StylePriority.UseTextAlignment = False
        Me.TSo_luot_hoc_lai.Text = "0"
        Me.TSo_luot_hoc_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.TSo_luot_hoc_lai.Weight = 1.0541834837438537R
        '
        'TTy_le_hoc_lai
        '
        Me.TTy_le_hoc_lai.Dpi = 100.0!
        Me.TTy_le_hoc_lai.Name = "TTy_le_hoc_lai"
        Me.TTy_le_hoc_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.TTy_le_hoc_lai.StylePriority.UsePadding = False
        Me.TTy_le_hoc_lai.StylePriority.UseTextAlignment = False
        Me.TTy_le_hoc_lai.Text = "0"
        Me.TTy_le_hoc_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.TTy_le_hoc_lai.Weight = 0.77243172951885564R
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Dpi = 100.0!
        Me.XrTable4.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(769.0!, 23.0!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.ZTong_sv, Me.ZSo_mon_hoc, Me.ZSo_luot_hoc, Me.ZSo_luot_thi_lai, Me.ZTy_le_thi_lai, Me.ZSo_luot_hoc_lai, Me.ZTy_le_hoc_lai})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 0.5R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell22.Summary = XrSummary3
        Me.XrTableCell22.Weight = 0.38231469440832255R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTableCell23.StylePriority.UsePadding = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "TỔNG CỘNG"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell23.Weight = 2.387082560009702R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Weight = 0.7074125213027775R
        '
        'ZTong_sv
        '
        Me.ZTong_sv.Dpi = 100.0!
        Me.ZTong_sv.Name = "ZTong_sv"
        Me.ZTong_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.ZTong_sv.StylePriority.UsePadding = False
        Me.ZTong_sv.StylePriority.UseTextAlignment = False
        Me.ZTong_sv.Text = "Tổng số SV"
        Me.ZTong_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.ZTong_sv.Weight = 0.7507585939722345R
        '
        'ZSo_mon_hoc
        '
        Me.ZSo_mon_hoc.Dpi = 100.0!
        Me.ZSo_mon_hoc.Name = "ZSo_mon_hoc"
        Me.ZSo_mon_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.ZSo_mon_hoc.StylePriority.UsePadding = False
        Me.ZSo_mon_hoc.StylePriority.UseTextAlignment = False
        Me.ZSo_mon_hoc.Text = "Số học phần (21-22)"
        Me.ZSo_mon_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.ZSo_mon_hoc.Weight = 0.98916358104452829R
        '
        'ZSo_luot_hoc
        '
        Me.ZSo_luot_hoc.Dpi = 100.0!
        Me.ZSo_luot_hoc.Name = "ZSo_luot_hoc"
        Me.ZSo_luot_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.ZSo_luot_hoc.StylePriority.UsePadding = False
        Me.ZSo_luot_hoc.StylePriority.UseTextAlignment = False
        Me.ZSo_luot_hoc.Text = "Số lượt học của SV"
        Me.ZSo_luot_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.ZSo_luot_hoc.Weight = 1.0866928398221614R
        '
        'ZSo_luot_thi_lai
        '
        Me.ZSo_luot_thi_lai.Dpi = 100.0!
        Me.ZSo_luot_thi_lai.Name = "ZSo_luot_thi_lai"
        Me.ZSo_luot_thi_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.ZSo_luot_thi_lai.StylePriority.UsePadding = False
        Me.ZSo_luot_thi_lai.StylePriority.UseTextAlignment = False
        Me.ZSo_luot_thi_lai.Text = "Số lượt SV thi lại"
        Me.ZSo_luot_thi_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.ZSo_luot_thi_lai.Weight = 1.0650190097922931R
        '
        'ZTy_le_thi_lai
        '
        Me.ZTy_le_thi_lai.Dpi = 100.0!
        Me.ZTy_le_thi_lai.Name = "ZTy_le_thi_lai"
        Me.ZTy_le_thi_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.ZTy_le_thi_lai.StylePriority.UsePadding = False
        Me.ZTy_le_thi_lai.StylePriority.UseTextAlignment = False
        Me.ZTy_le_thi_lai.Text = "0"
        Me.ZTy_le_thi_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.ZTy_le_thi_lai.Weight = 0.80494098638527097R
        '
        'ZSo_luot_hoc_lai
        '
        Me.ZSo_luot_hoc_lai.Dpi = 100.0!
        Me.ZSo_luot_hoc_lai.Name = "ZSo_luot_hoc_lai"
        Me.ZSo_luot_hoc_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.ZSo_luot_hoc_lai.StylePriority.UsePadding = False
        Me.ZSo_luot_hoc_lai.StylePriority.UseTextAlignment = False
        Me.ZSo_luot_hoc_lai.Text = "0"
        Me.ZSo_luot_hoc_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.ZSo_luot_hoc_lai.Weight = 1.0541834837438537R
        '
        'ZTy_le_hoc_lai
        '
        Me.ZTy_le_hoc_lai.Dpi = 100.0!
        Me.ZTy_le_hoc_lai.Name = "ZTy_le_hoc_lai"
        Me.ZTy_le_hoc_lai.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.ZTy_le_hoc_lai.StylePriority.UsePadding = False
        Me.ZTy_le_hoc_lai.StylePriority.UseTextAlignment = False
        Me.ZTy_le_hoc_lai.Text = "Tỷ lệ"
        Me.ZTy_le_hoc_lai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.ZTy_le_hoc_lai.Weight = 0.77243172951885564R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 23.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptPriteLix_ThongKe_SoLuotHoc_TheoNganh
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1, Me.GroupHeader1, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(30, 28, 22, 22)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_HKNH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_mon_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_luot_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_luot_thi_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ty_le_thi_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_luot_hoc_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ty_le_hoc_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TTong_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TSo_mon_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TSo_luot_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TSo_luot_thi_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TTy_le_thi_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TSo_luot_hoc_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TTy_le_hoc_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTong_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_mon_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_luot_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_luot_thi_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTy_le_thi_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_luot_hoc_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTy_le_hoc_lai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
End Class
End Namespace
