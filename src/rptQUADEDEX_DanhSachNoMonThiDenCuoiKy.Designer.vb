Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptQUADEDEX_DanhSachNoMonThiDenCuoiKy
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCMH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtTieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTen_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTBCMH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ki = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zTong = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 20.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1120.0!, 20.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.Ho_ten, Me.Ten_lop, Me.TBCMH})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell4.Summary = XrSummary1
        Me.XrTableCell4.Text = "STT"
        Me.XrTableCell4.Weight = 0.49305559723465952R
        '
        'Ho_ten
        '
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ho_ten.StylePriority.UsePadding = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = "HỌ VÀ TÊN"
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ho_ten.Weight = 1.5069444027653405R
        '
        'Ten_lop
        '
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Text = "LỚP"
        Me.Ten_lop.Weight = 1.0R
        '
        'TBCMH
        '
        Me.TBCMH.Dpi = 100.0!
        Me.TBCMH.Name = "TBCMH"
        Me.TBCMH.Text = "TBCMH"
        Me.TBCMH.Weight = 8.2R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 22.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 14.02779!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtTieu_de_ten_bo, Me.txtTieu_de_ten_truong, Me.Tieu_de1, Me.Tieu_de2})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 73.61111!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtTieu_de_ten_bo
        '
        Me.txtTieu_de_ten_bo.Dpi = 100.0!
        Me.txtTieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(5.264038!, 0.0!)
        Me.txtTieu_de_ten_bo.Name = "txtTieu_de_ten_bo"
        Me.txtTieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTieu_de_ten_bo.SizeF = New System.Drawing.SizeF(349.3055!, 23.0!)
        Me.txtTieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.txtTieu_de_ten_bo.Text = "BỘ GIÁO DỤC VÀ ĐÀO TẠO"
        Me.txtTieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtTieu_de_ten_truong
        '
        Me.txtTieu_de_ten_truong.Dpi = 100.0!
        Me.txtTieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(5.264038!, 23.0!)
        Me.txtTieu_de_ten_truong.Name = "txtTieu_de_ten_truong"
        Me.txtTieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTieu_de_ten_truong.SizeF = New System.Drawing.SizeF(349.3055!, 23.0!)
        Me.txtTieu_de_ten_truong.StylePriority.UseFont = False
        Me.txtTieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.txtTieu_de_ten_truong.Text = "HỌC VIỆN MẪU"
        Me.txtTieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de1
        '
        Me.Tieu_de1.Dpi = 100.0!
        Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(381.0234!, 23.0!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(349.3055!, 23.0!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.Text = "DANH SÁCH NỢ MÔN THI"
        Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de2
        '
        Me.Tieu_de2.Dpi = 100.0!
        Me.Tieu_de2.LocationFloat = New DevExpress.Utils.PointFloat(5.264038!, 47.0!)
        Me.Tieu_de2.Name = "Tieu_de2"
        Me.Tieu_de2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de2.SizeF = New System.Drawing.SizeF(1117.736!, 23.0!)
        Me.Tieu_de2.StylePriority.UseTextAlignment = False
        Me.Tieu_de2.Text = "ĐH53 ĐẠI HỌC HỆ CHÍNH QUY"
        Me.Tieu_de2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 20.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1120.0!, 20.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.hTen_lop, Me.hTBCMH})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.49305559723465952R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "HỌ VÀ TÊN"
        Me.XrTableCell2.Weight = 1.5069444027653405R
        '
        'hTen_lop
        '
        Me.hTen_lop.Dpi = 100.0!
        Me.hTen_lop.Name = "hTen_lop"
        Me.hTen_lop.Text = "LỚP"
        Me.hTen_lop.Weight = 1.0R
        '
        'hTBCMH
        '
        Me.hTBCMH.Dpi = 100.0!
        Me.hTBCMH.Name = "hTBCMH"
        Me.hTBCMH.Text = "hTBCMH"
        Me.hTBCMH.Weight = 8.2R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_nguoi_ki1, Me.Tieu_de_chuc_danh1, Me.Tieu_de_chuc_danh2, Me.Tieu_de_nguoi_ki2, Me.Tieu_de_nguoi_ki3, Me.Tieu_de_chuc_danh3, Me.Tieu_de_ngay_ki, Me.XrTable3})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 190.8611!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_nguoi_ki1
        '
        Me.Tieu_de_nguoi_ki1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(48.54158!, 167.8611!)
        Me.Tieu_de_nguoi_ki1.Name = "Tieu_de_nguoi_ki1"
        Me.Tieu_de_nguoi_ki1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki1.SizeF = New System.Drawing.SizeF(299.2222!, 23.0!)
        Me.Tieu_de_nguoi_ki1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki1.Text = "TRẦN THỊ MAI"
        Me.Tieu_de_nguoi_ki1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh1
        '
        Me.Tieu_de_chuc_danh1.Dpi = 100.0!
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(48.54166!, 57.13887!)
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(299.2222!, 23.0!)
        Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh1.Text = "NGƯỜI PHỤ TRÁCH ĐIỂM"
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh2
        '
        Me.Tieu_de_chuc_danh2.Dpi = 100.0!
        Me.Tieu_de_chuc_danh2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2.LocationFloat = New DevExpress.Utils.PointFloat(411.6621!, 57.13887!)
        Me.Tieu_de_chuc_danh2.Name = "Tieu_de_chuc_danh2"
        Me.Tieu_de_chuc_danh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2.SizeF = New System.Drawing.SizeF(299.2222!, 23.0!)
        Me.Tieu_de_chuc_danh2.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2.Text = "NGƯỜI PHỤ TRÁCH ĐIỂM"
        Me.Tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki2
        '
        Me.Tieu_de_nguoi_ki2.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki2.LocationFloat = New DevExpress.Utils.PointFloat(411.662!, 167.8611!)
        Me.Tieu_de_nguoi_ki2.Name = "Tieu_de_nguoi_ki2"
        Me.Tieu_de_nguoi_ki2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki2.SizeF = New System.Drawing.SizeF(299.2222!, 23.0!)
        Me.Tieu_de_nguoi_ki2.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki2.Text = "TRẦN THỊ MAI"
        Me.Tieu_de_nguoi_ki2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki3
        '
        Me.Tieu_de_nguoi_ki3.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki3.LocationFloat = New DevExpress.Utils.PointFloat(807.2361!, 167.8611!)
        Me.Tieu_de_nguoi_ki3.Name = "Tieu_de_nguoi_ki3"
        Me.Tieu_de_nguoi_ki3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki3.SizeF = New System.Drawing.SizeF(299.2222!, 23.0!)
        Me.Tieu_de_nguoi_ki3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki3.Text = "PGS.TS. PHẠM VĂN BÌNH"
        Me.Tieu_de_nguoi_ki3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.Tieu_de_chuc_danh3.Dpi = 100.0!
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(807.2362!, 57.13887!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(299.2222!, 23.0!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.Text = "BAN GIÁM HIỆU"
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ngay_ki
        '
        Me.Tieu_de_ngay_ki.Dpi = 100.0!
        Me.Tieu_de_ngay_ki.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ki.LocationFloat = New DevExpress.Utils.PointFloat(757.3195!, 34.13887!)
        Me.Tieu_de_ngay_ki.Name = "Tieu_de_ngay_ki"
        Me.Tieu_de_ngay_ki.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ki.SizeF = New System.Drawing.SizeF(348.8333!, 23.0!)
        Me.Tieu_de_ngay_ki.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ki.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ki.Text = "Tieu_de_ngay_ki"
        Me.Tieu_de_ngay_ki.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1120.0!, 20.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell5, Me.XrTableCell6, Me.zTong})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell3.Summary = XrSummary2
        Me.XrTableCell3.Weight = 0.49305559723465952R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "TỔNG SỐ"
        Me.XrTableCell5.Weight = 1.5069444027653405R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Weight = 1.0R
        '
        'zTong
        '
        Me.zTong.Dpi = 100.0!
        Me.zTong.Name = "zTong"
        Me.zTong.Text = "TBCMH"
        Me.zTong.Weight = 8.2R
        '
        'rptQUADEDEX_DanhSachNoMonThiDenCuoiKy
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(17, 29, 22, 14)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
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
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtTieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTen_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTBCMH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zTong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ki As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
