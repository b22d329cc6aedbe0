Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBangTongHopThongKe_XetLenLop_BuocThoiHoc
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
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_sv_thoi_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_sv_theo_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_sv_theo_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ty_le_theo_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ty_le_theo_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.header = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTong_sv_thoi_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTong_sv_theo_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTong_sv_theo_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTy_le_theo_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTy_le_theo_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.lblGhi_chu = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 23.00001!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.White
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1139.66!, 23.00001!)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.Khoa_hoc, Me.Ten_nganh, Me.Tong_sv_thoi_hoc, Me.Tong_sv_theo_nganh, Me.Tong_sv_theo_khoa, Me.Ty_le_theo_nganh, Me.Ty_le_theo_khoa})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell8.Summary = XrSummary1
        Me.XrTableCell8.Weight = 0.29334020775536856R
        '
        'Khoa_hoc
        '
        Me.Khoa_hoc.Dpi = 100.0!
        Me.Khoa_hoc.Name = "Khoa_hoc"
        Me.Khoa_hoc.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.Khoa_hoc.StylePriority.UseTextAlignment = False
        Me.Khoa_hoc.Text = "Khoa_hoc"
        Me.Khoa_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_hoc.Weight = 1.2260900244198305R
        '
        'Ten_nganh
        '
        Me.Ten_nganh.Dpi = 100.0!
        Me.Ten_nganh.Name = "Ten_nganh"
        Me.Ten_nganh.StylePriority.UseTextAlignment = False
        Me.Ten_nganh.Text = "Ngành"
        Me.Ten_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_nganh.Weight = 2.6363795371281613R
        '
        'Tong_sv_thoi_hoc
        '
        Me.Tong_sv_thoi_hoc.Dpi = 100.0!
        Me.Tong_sv_thoi_hoc.Name = "Tong_sv_thoi_hoc"
        Me.Tong_sv_thoi_hoc.Weight = 0.99973856618404884R
        '
        'Tong_sv_theo_nganh
        '
        Me.Tong_sv_theo_nganh.Dpi = 100.0!
        Me.Tong_sv_theo_nganh.Name = "Tong_sv_theo_nganh"
        Me.Tong_sv_theo_nganh.Weight = 0.99456753735646928R
        '
        'Tong_sv_theo_khoa
        '
        Me.Tong_sv_theo_khoa.Dpi = 100.0!
        Me.Tong_sv_theo_khoa.Name = "Tong_sv_theo_khoa"
        Me.Tong_sv_theo_khoa.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.Tong_sv_theo_khoa.Weight = 1.0150949908852913R
        '
        'Ty_le_theo_nganh
        '
        Me.Ty_le_theo_nganh.Dpi = 100.0!
        Me.Ty_le_theo_nganh.Name = "Ty_le_theo_nganh"
        Me.Ty_le_theo_nganh.Weight = 0.94340534556254326R
        '
        'Ty_le_theo_khoa
        '
        Me.Ty_le_theo_khoa.Dpi = 100.0!
        Me.Ty_le_theo_khoa.Name = "Ty_le_theo_khoa"
        Me.Ty_le_theo_khoa.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.Ty_le_theo_khoa.Weight = 0.82055297175858608R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 30.83331!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'header
        '
        Me.header.Dpi = 100.0!
        Me.header.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.header.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.header.Name = "header"
        Me.header.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.header.SizeF = New System.Drawing.SizeF(461.6666!, 23.0!)
        Me.header.StylePriority.UseFont = False
        Me.header.Text = "I. Số lượng sinh viên thuộc diện buộc thôi học"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.header})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 90.16668!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.BackColor = System.Drawing.Color.Coral
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00001!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1139.666!, 67.16667!)
        Me.XrTable1.StylePriority.UseBackColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell11, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.29344657890104364R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Khóa học"
        Me.XrTableCell11.Weight = 1.226480827512514R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Ngành"
        Me.XrTableCell2.Weight = 2.637182129223919R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Số lượng SV thuộc diện buộc thôi học"
        Me.XrTableCell3.Weight = 0.99999990625086039R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Tổng số SV trên hệ thống theo ngành"
        Me.XrTableCell4.Weight = 0.99487932825045157R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Tổng số SV theo khóa"
        Me.XrTableCell5.Weight = 1.0153605152624134R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Tỷ lệ  SV buộc thôi học theo ngành"
        Me.XrTableCell6.Weight = 0.94368067318096394R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Tỷ lệ tổng số SV buộc thôi học theo khóa"
        Me.XrTableCell7.Weight = 0.82080151978605047R
        '
        'XrTable3
        '
        Me.XrTable3.BackColor = System.Drawing.Color.White
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1139.66!, 23.00001!)
        Me.XrTable3.StylePriority.UseBackColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.zTong_sv_thoi_hoc, Me.zTong_sv_theo_nganh, Me.zTong_sv_theo_khoa, Me.zTy_le_theo_nganh, Me.zTy_le_theo_khoa})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Tổng"
        Me.XrTableCell10.Weight = 3.7222460909209847R
        '
        'zTong_sv_thoi_hoc
        '
        Me.zTong_sv_thoi_hoc.Dpi = 100.0!
        Me.zTong_sv_thoi_hoc.Name = "zTong_sv_thoi_hoc"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zTong_sv_thoi_hoc.Summary = XrSummary2
        Me.zTong_sv_thoi_hoc.Text = "Số lượng SV thuộc diện buộc thôi học"
        Me.zTong_sv_thoi_hoc.Weight = 0.8954387636136241R
        '
        'zTong_sv_theo_nganh
        '
        Me.zTong_sv_theo_nganh.Dpi = 100.0!
        Me.zTong_sv_theo_nganh.Name = "zTong_sv_theo_nganh"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.zTong_sv_theo_nganh.Summary = XrSummary3
        Me.zTong_sv_theo_nganh.Text = "Tổng số SV trên hệ thộng OBNETO theo ngành"
        Me.zTong_sv_theo_nganh.Weight = 0.89080719146801892R
        '
        'zTong_sv_theo_khoa
        '
        Me.zTong_sv_theo_khoa.Dpi = 100.0!
        Me.zTong_sv_theo_khoa.Name = "zTong_sv_theo_khoa"
        Me.zTong_sv_theo_khoa.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.zTong_sv_theo_khoa.Text = "Tổng số SV theo khóa"
        Me.zTong_sv_theo_khoa.Weight = 0.90919315892890599R
        '
        'zTy_le_theo_nganh
        '
        Me.zTy_le_theo_nganh.Dpi = 100.0!
        Me.zTy_le_theo_nganh.Name = "zTy_le_theo_nganh"
        Me.zTy_le_theo_nganh.Weight = 0.84498262945466335R
        '
        'zTy_le_theo_khoa
        '
        Me.zTy_le_theo_khoa.Dpi = 100.0!
        Me.zTy_le_theo_khoa.Name = "zTy_le_theo_khoa"
        Me.zTy_le_theo_khoa.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.zTy_le_theo_khoa.Weight = 0.73494736357968296R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrSubreport1, Me.lblGhi_chu, Me.XrTable3})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 82.83334!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrSubreport1
        '
        Me.XrSubreport1.Dpi = 100.0!
        Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 59.83335!)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.SizeF = New System.Drawing.SizeF(1139.999!, 23.0!)
        '
        'lblGhi_chu
        '
        Me.lblGhi_chu.Dpi = 100.0!
        Me.lblGhi_chu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblGhi_chu.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 36.83334!)
        Me.lblGhi_chu.Name = "lblGhi_chu"
        Me.lblGhi_chu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGhi_chu.SizeF = New System.Drawing.SizeF(1035.263!, 23.0!)
        Me.lblGhi_chu.StylePriority.UseFont = False
        Me.lblGhi_chu.Text = "Ghi chú: Trong số SV thuộc diện buộc thôi học có 05 SV đang đăng ký  học kỳ I năm" & _
    " học 2021 - 2022 cụ thể như sau:"
        '
        'rptBangTongHopThongKe_XetLenLop_BuocThoiHoc
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(12, 16, 0, 31)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents header As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_sv_thoi_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_sv_theo_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_sv_theo_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ty_le_theo_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ty_le_theo_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTong_sv_thoi_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTong_sv_theo_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTong_sv_theo_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTy_le_theo_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTy_le_theo_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Khoa_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblGhi_chu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
End Class
End Namespace
