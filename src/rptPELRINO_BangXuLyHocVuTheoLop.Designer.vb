Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPELRINO_BangXuLyHocVuTheoLop
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_hoc_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSo_TCHT_Ky_Truoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTBCHT_Ky_Truoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSo_TCHT_Ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTBCHT_Ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTBCHT10_Ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTBCHT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSo_TCTL = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_TCHT_Ky_Truoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCHT_Ky_Truoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_TCHT_Ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCHT_Ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCHT10_Ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCHT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_TCTL = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCTL = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ket_qua_hoc_ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 44.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 21.21212!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(350.0!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "CƠ QUAN CHỦ QUẢN"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00001!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(350.0!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "ĐƠN VỊ ĐÀO TẠO"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(374.3333!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(368.3333!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "BẢNG XỬ LÝ HỌC VỤ SINH VIÊN THEO LỚP"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_hoc_ky
        '
        Me.Tieu_de_hoc_ky.Dpi = 100.0!
        Me.Tieu_de_hoc_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_hoc_ky.LocationFloat = New DevExpress.Utils.PointFloat(374.3333!, 23.00001!)
        Me.Tieu_de_hoc_ky.Name = "Tieu_de_hoc_ky"
        Me.Tieu_de_hoc_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_hoc_ky.SizeF = New System.Drawing.SizeF(368.3333!, 23.0!)
        Me.Tieu_de_hoc_ky.StylePriority.UseFont = False
        Me.Tieu_de_hoc_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_hoc_ky.Text = "Học kỳ 2 Năm học 2022-2023"
        Me.Tieu_de_hoc_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.Ten_lop, Me.XrLabel5, Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.Tieu_de_hoc_ky, Me.XrLabel3})
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 135.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 66.99999!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(45.0!, 22.99999!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Lớp:"
        '
        'Ten_lop
        '
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Ten_lop.LocationFloat = New DevExpress.Utils.PointFloat(45.33334!, 66.99999!)
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_lop.SizeF = New System.Drawing.SizeF(304.6667!, 22.99999!)
        Me.Ten_lop.StylePriority.UseFont = False
        Me.Ten_lop.Text = "Lớp:"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 89.99998!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(777.83!, 45.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.lblSo_TCHT_Ky_Truoc, Me.lblTBCHT_Ky_Truoc, Me.lblSo_TCHT_Ky, Me.lblTBCHT_Ky, Me.lblTBCHT10_Ky, Me.lblTBCHT, Me.lblSo_TCTL, Me.XrTableCell11, Me.XrTableCell12})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "TT"
        Me.XrTableCell1.Weight = 0.40861356934468096R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        CType(Me.XrTableCell2, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Mã số SV"
        Me.XrTableCell2.Weight = 1.7292992171526473R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Họ và tên"
        Me.XrTableCell3.Weight = 2.310502247776174R
        '
        'lblSo_TCHT_Ky_Truoc
        '
        Me.lblSo_TCHT_Ky_Truoc.Dpi = 100.0!
        CType(Me.lblSo_TCHT_Ky_Truoc, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.lblSo_TCHT_Ky_Truoc.Name = "lblSo_TCHT_Ky_Truoc"
        Me.lblSo_TCHT_Ky_Truoc.Text = "Số" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TCĐK 1/22-23"
        Me.lblSo_TCHT_Ky_Truoc.Weight = 0.7015215592534579R
        '
        'lblTBCHT_Ky_Truoc
        '
        Me.lblTBCHT_Ky_Truoc.Dpi = 100.0!
        CType(Me.lblTBCHT_Ky_Truoc, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.lblTBCHT_Ky_Truoc.Name = "lblTBCHT_Ky_Truoc"
        Me.lblTBCHT_Ky_Truoc.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBC 1/22-23"
        Me.lblTBCHT_Ky_Truoc.Weight = 0.6262902281526628R
        '
        'lblSo_TCHT_Ky
        '
        Me.lblSo_TCHT_Ky.Dpi = 100.0!
        CType(Me.lblSo_TCHT_Ky, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.lblSo_TCHT_Ky.Name = "lblSo_TCHT_Ky"
        Me.lblSo_TCHT_Ky.Text = "Số" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TCĐK 2/22-23"
        Me.lblSo_TCHT_Ky.Weight = 0.7038610504876542R
        '
        'lblTBCHT_Ky
        '
        Me.lblTBCHT_Ky.Dpi = 100.0!
        CType(Me.lblTBCHT_Ky, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.lblTBCHT_Ky.Name = "lblTBCHT_Ky"
        Me.lblTBCHT_Ky.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBC Hệ 4 2/22-23"
        Me.lblTBCHT_Ky.Weight = 0.8070863648658226R
        '
        'lblTBCHT10_Ky
        '
        Me.lblTBCHT10_Ky.Dpi = 100.0!
        CType(Me.lblTBCHT10_Ky, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.lblTBCHT10_Ky.Name = "lblTBCHT10_Ky"
        Me.lblTBCHT10_Ky.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBC Hệ 10 2/22-23"
        Me.lblTBCHT10_Ky.Weight = 0.7951541305780214R
        '
        'lblTBCHT
        '
        Me.lblTBCHT.Dpi = 100.0!
        CType(Me.lblTBCHT, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.lblTBCHT.Name = "lblTBCHT"
        Me.lblTBCHT.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBCTK"
        Me.lblTBCHT.Weight = 0.77382497930197094R
        '
        'lblSo_TCTL
        '
        Me.lblSo_TCTL.Dpi = 100.0!
        CType(Me.lblSo_TCTL, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.lblSo_TCTL.Name = "lblSo_TCTL"
        Me.lblSo_TCTL.Text = "Số" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TCTL"
        Me.lblSo_TCTL.Weight = 0.76236502731056951R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        CType(Me.XrTableCell11, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBTL"
        Me.XrTableCell11.Weight = 0.74149437333287026R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Mức xử lý"
        Me.XrTableCell12.Weight = 1.6399872524434678R
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(777.83!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.Ma_sv, Me.Ho_ten, Me.So_TCHT_Ky_Truoc, Me.TBCHT_Ky_Truoc, Me.So_TCHT_Ky, Me.TBCHT_Ky, Me.TBCHT10_Ky, Me.TBCHT, Me.So_TCTL, Me.TBCTL, Me.Ket_qua_hoc_ky})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        CType(Me.XrTableCell5, DevExpress.XtraReports.UI.XRLabel).Summary = XrSummary1
        Me.XrTableCell5.Text = "TT"
        Me.XrTableCell5.Weight = 0.40861356934468096R
        '
        'Ma_sv
        '
        Me.Ma_sv.Dpi = 100.0!
        CType(Me.Ma_sv, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ma_sv.StylePriority.UsePadding = False
        Me.Ma_sv.StylePriority.UseTextAlignment = False
        Me.Ma_sv.Text = "Mã số SV"
        Me.Ma_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ma_sv.Weight = 1.7292992171526473R
        '
        'Ho_ten
        '
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ho_ten.StylePriority.UsePadding = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = "Họ và tên"
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ho_ten.Weight = 2.310502247776174R
        '
        'So_TCHT_Ky_Truoc
        '
        Me.So_TCHT_Ky_Truoc.Dpi = 100.0!
        CType(Me.So_TCHT_Ky_Truoc, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.So_TCHT_Ky_Truoc.Name = "So_TCHT_Ky_Truoc"
        Me.So_TCHT_Ky_Truoc.Text = "Số" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TCĐK 1/22-23"
        Me.So_TCHT_Ky_Truoc.Weight = 0.7015215592534579R
        '
        'TBCHT_Ky_Truoc
        '
        Me.TBCHT_Ky_Truoc.Dpi = 100.0!
        CType(Me.TBCHT_Ky_Truoc, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.TBCHT_Ky_Truoc.Name = "TBCHT_Ky_Truoc"
        Me.TBCHT_Ky_Truoc.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBC 1/22-23"
        Me.TBCHT_Ky_Truoc.Weight = 0.6262902281526628R
        '
        'So_TCHT_Ky
        '
        Me.So_TCHT_Ky.Dpi = 100.0!
        CType(Me.So_TCHT_Ky, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.So_TCHT_Ky.Name = "So_TCHT_Ky"
        Me.So_TCHT_Ky.Text = "Số" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TCĐK 2/22-23"
        Me.So_TCHT_Ky.Weight = 0.7038610504876542R
        '
        'TBCHT_Ky
        '
        Me.TBCHT_Ky.Dpi = 100.0!
        CType(Me.TBCHT_Ky, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.TBCHT_Ky.Name = "TBCHT_Ky"
        Me.TBCHT_Ky.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBC Hệ 4 2/22-23"
        Me.TBCHT_Ky.Weight = 0.8070863648658226R
        '
        'TBCHT10_Ky
        '
        Me.TBCHT10_Ky.Dpi = 100.0!
        CType(Me.TBCHT10_Ky, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.TBCHT10_Ky.Name = "TBCHT10_Ky"
        Me.TBCHT10_Ky.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBC Hệ 10 2/22-23"
        Me.TBCHT10_Ky.Weight = 0.7951541305780214R
        '
        'TBCHT
        '
        Me.TBCHT.Dpi = 100.0!
        CType(Me.TBCHT, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.TBCHT.Name = "TBCHT"
        Me.TBCHT.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBCTK"
        Me.TBCHT.Weight = 0.77382497930197094R
        '
        'So_TCTL
        '
        Me.So_TCTL.Dpi = 100.0!
        CType(Me.So_TCTL, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.So_TCTL.Name = "So_TCTL"
        Me.So_TCTL.Text = "Số" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TCTL"
        Me.So_TCTL.Weight = 0.76236502731056951R
        '
        'TBCTL
        '
        Me.TBCTL.Dpi = 100.0!
        CType(Me.TBCTL, DevExpress.XtraReports.UI.XRLabel).Multiline = True
        Me.TBCTL.Name = "TBCTL"
        Me.TBCTL.Text = "Điểm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TBTL"
        Me.TBCTL.Weight = 0.74149437333287026R
        '
        'Ket_qua_hoc_ky
        '
        Me.Ket_qua_hoc_ky.Dpi = 100.0!
        Me.Ket_qua_hoc_ky.Name = "Ket_qua_hoc_ky"
        Me.Ket_qua_hoc_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ket_qua_hoc_ky.StylePriority.UsePadding = False
        Me.Ket_qua_hoc_ky.StylePriority.UseTextAlignment = False
        Me.Ket_qua_hoc_ky.Text = "Mức xử lý"
        Me.Ket_qua_hoc_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ket_qua_hoc_ky.Weight = 1.6399872524434678R
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageBreak1})
        Me.GroupFooter1.Dpi = 100.0!
        Me.GroupFooter1.HeightF = 6.060606!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Dpi = 100.0!
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'rptPELRINO_BangXuLyHocVuTheoLop
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Margins = New System.Drawing.Printing.Margins(27, 18, 44, 21)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_hoc_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSo_TCHT_Ky_Truoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTBCHT_Ky_Truoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSo_TCHT_Ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTBCHT_Ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTBCHT10_Ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTBCHT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSo_TCTL As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_TCHT_Ky_Truoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCHT_Ky_Truoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_TCHT_Ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCHT_Ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCHT10_Ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCHT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_TCTL As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCTL As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ket_qua_hoc_ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
End Class
End Namespace
