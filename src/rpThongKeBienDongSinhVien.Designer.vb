Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpThongKeBienDongSinhVien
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
    Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
    Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ten_khoa = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ten_nganh = New DevExpress.XtraReports.UI.XRTableCell()
    Me.lbGia_tri = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Z_dau_vao = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Z_hien_tai = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Z_thoi_hoc = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
    Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
    Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de_ngay = New DevExpress.XtraReports.UI.XRLabel()
    Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
    Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
    Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.lbTieu_de_khoa_hoc = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.lbTieu_de_nam_hoc = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Tieu_de_1 = New DevExpress.XtraReports.UI.XRLabel()
    Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
    Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.lblGiaTriFooter = New DevExpress.XtraReports.UI.XRTableCell()
    Me.T_dau_vao = New DevExpress.XtraReports.UI.XRTableCell()
    Me.T_hien_tai = New DevExpress.XtraReports.UI.XRTableCell()
    Me.T_thoi_hoc = New DevExpress.XtraReports.UI.XRTableCell()
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
    Me.Detail.Dpi = 100.0!
    Me.Detail.HeightF = 28.0!
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'XrTable2
    '
    Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable2.Dpi = 100.0!
    Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(11.45838!, 0.0!)
    Me.XrTable2.Name = "XrTable2"
    Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
    Me.XrTable2.SizeF = New System.Drawing.SizeF(1063.542!, 28.0!)
    Me.XrTable2.StylePriority.UseBorders = False
    Me.XrTable2.StylePriority.UseFont = False
    Me.XrTable2.StylePriority.UseTextAlignment = False
    Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTableRow2
    '
    Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.Ten_khoa, Me.Ten_nganh, Me.lbGia_tri, Me.Z_dau_vao, Me.Z_hien_tai, Me.Z_thoi_hoc})
    Me.XrTableRow2.Dpi = 100.0!
    Me.XrTableRow2.Name = "XrTableRow2"
    Me.XrTableRow2.Weight = 1.0R
    '
    'XrTableCell11
    '
    Me.XrTableCell11.Dpi = 100.0!
    Me.XrTableCell11.Name = "XrTableCell11"
    XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
    XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.XrTableCell11.Summary = XrSummary1
    Me.XrTableCell11.Weight = 0.2468787462343137R
    '
    'Ten_khoa
    '
    Me.Ten_khoa.Dpi = 100.0!
    Me.Ten_khoa.Name = "Ten_khoa"
    Me.Ten_khoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
    Me.Ten_khoa.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
    Me.Ten_khoa.StylePriority.UsePadding = False
    Me.Ten_khoa.StylePriority.UseTextAlignment = False
    Me.Ten_khoa.Text = "a"
    Me.Ten_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.Ten_khoa.Weight = 1.1744062934153385R
    '
    'Ten_nganh
    '
    Me.Ten_nganh.Dpi = 100.0!
    Me.Ten_nganh.Name = "Ten_nganh"
    Me.Ten_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
    Me.Ten_nganh.StylePriority.UsePadding = False
    Me.Ten_nganh.StylePriority.UseTextAlignment = False
    Me.Ten_nganh.Text = "a"
    Me.Ten_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.Ten_nganh.Weight = 1.5743923273704772R
    '
    'lbGia_tri
    '
    Me.lbGia_tri.Dpi = 100.0!
    Me.lbGia_tri.Name = "lbGia_tri"
    Me.lbGia_tri.Weight = 3.2984865737742121R
    '
    'Z_dau_vao
    '
    Me.Z_dau_vao.Dpi = 100.0!
    Me.Z_dau_vao.Name = "Z_dau_vao"
    Me.Z_dau_vao.Weight = 0.35573123037407306R
    '
    'Z_hien_tai
    '
    Me.Z_hien_tai.Dpi = 100.0!
    Me.Z_hien_tai.Name = "Z_hien_tai"
    Me.Z_hien_tai.Weight = 0.3557312575142143R
    '
    'Z_thoi_hoc
    '
    Me.Z_thoi_hoc.Dpi = 100.0!
    Me.Z_thoi_hoc.Name = "Z_thoi_hoc"
    Me.Z_thoi_hoc.Weight = 0.35573135447619436R
    '
    'XrLabel1
    '
    Me.XrLabel1.Dpi = 100.0!
    Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(444.2629!, 0.0!)
    Me.XrLabel1.Name = "XrLabel1"
    Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel1.SizeF = New System.Drawing.SizeF(630.7371!, 23.0!)
    Me.XrLabel1.StylePriority.UseFont = False
    Me.XrLabel1.StylePriority.UseTextAlignment = False
    Me.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
    Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Tieu_de_ten_bo
    '
    Me.Tieu_de_ten_bo.Dpi = 100.0!
    Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(11.45833!, 0.0!)
    Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
    Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(432.8046!, 23.0!)
    Me.Tieu_de_ten_bo.StylePriority.UseFont = False
    Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
    Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrLine1
    '
    Me.XrLine1.Dpi = 100.0!
    Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(11.45833!, 46.0!)
    Me.XrLine1.Name = "XrLine1"
    Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(80, 80, 0, 0, 100.0!)
    Me.XrLine1.SizeF = New System.Drawing.SizeF(432.8046!, 2.000004!)
    Me.XrLine1.StylePriority.UsePadding = False
    '
    'XrLine2
    '
    Me.XrLine2.Dpi = 100.0!
    Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(444.2629!, 46.00001!)
    Me.XrLine2.Name = "XrLine2"
    Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(90, 90, 0, 0, 100.0!)
    Me.XrLine2.SizeF = New System.Drawing.SizeF(630.7371!, 2.0!)
    Me.XrLine2.StylePriority.UsePadding = False
    '
    'XrLabel2
    '
    Me.XrLabel2.Dpi = 100.0!
    Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(444.2629!, 23.00003!)
    Me.XrLabel2.Name = "XrLabel2"
    Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel2.SizeF = New System.Drawing.SizeF(630.7371!, 23.0!)
    Me.XrLabel2.StylePriority.UseFont = False
    Me.XrLabel2.StylePriority.UseTextAlignment = False
    Me.XrLabel2.Text = "Độc lập - Tự do - Hạnh phúc"
    Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Tieu_de_ten_truong
    '
    Me.Tieu_de_ten_truong.Dpi = 100.0!
    Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(11.45833!, 22.99999!)
    Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
    Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(432.8046!, 23.0!)
    Me.Tieu_de_ten_truong.StylePriority.UseFont = False
    Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
    Me.Tieu_de_ten_truong.Text = "CƠ SỞ ĐÀO TẠO MẪU"
    Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Tieu_de_ngay
    '
    Me.Tieu_de_ngay.Dpi = 100.0!
    Me.Tieu_de_ngay.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
    Me.Tieu_de_ngay.LocationFloat = New DevExpress.Utils.PointFloat(444.2629!, 53.54167!)
    Me.Tieu_de_ngay.Name = "Tieu_de_ngay"
    Me.Tieu_de_ngay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_ngay.SizeF = New System.Drawing.SizeF(630.7371!, 23.0!)
    Me.Tieu_de_ngay.StylePriority.UseFont = False
    Me.Tieu_de_ngay.StylePriority.UseTextAlignment = False
    Me.Tieu_de_ngay.Text = "Hà Nội, Ngày    tháng    năm"
    Me.Tieu_de_ngay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'TopMargin
    '
    Me.TopMargin.Dpi = 100.0!
    Me.TopMargin.HeightF = 51.0!
    Me.TopMargin.Name = "TopMargin"
    Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'BottomMargin
    '
    Me.BottomMargin.Dpi = 100.0!
    Me.BottomMargin.HeightF = 48.33336!
    Me.BottomMargin.Name = "BottomMargin"
    Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'ReportHeader
    '
    Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable1, Me.Tieu_de_1, Me.XrLabel1, Me.Tieu_de_ten_truong, Me.XrLabel2, Me.XrLine2, Me.XrLine1, Me.Tieu_de_ten_bo, Me.Tieu_de_ngay})
    Me.ReportHeader.Dpi = 100.0!
    Me.ReportHeader.HeightF = 200.75!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'XrTable3
    '
    Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable3.Dpi = 100.0!
    Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(11.45838!, 116.9584!)
    Me.XrTable3.Name = "XrTable3"
    Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
    Me.XrTable3.SizeF = New System.Drawing.SizeF(1063.542!, 26.79167!)
    Me.XrTable3.StylePriority.UseBorders = False
    Me.XrTable3.StylePriority.UseFont = False
    Me.XrTable3.StylePriority.UseTextAlignment = False
    Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTableRow3
    '
    Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.lbTieu_de_khoa_hoc, Me.XrTableCell15})
    Me.XrTableRow3.Dpi = 100.0!
    Me.XrTableRow3.Name = "XrTableRow3"
    Me.XrTableRow3.Weight = 1.0R
    '
    'XrTableCell8
    '
    Me.XrTableCell8.Dpi = 100.0!
    Me.XrTableCell8.Name = "XrTableCell8"
    Me.XrTableCell8.Weight = 0.22301860061495785R
    '
    'XrTableCell9
    '
    Me.XrTableCell9.Dpi = 100.0!
    Me.XrTableCell9.Name = "XrTableCell9"
    Me.XrTableCell9.Weight = 1.0609015405207916R
    '
    'XrTableCell10
    '
    Me.XrTableCell10.Dpi = 100.0!
    Me.XrTableCell10.Name = "XrTableCell10"
    Me.XrTableCell10.Weight = 1.4222294216505327R
    '
    'lbTieu_de_khoa_hoc
    '
    Me.lbTieu_de_khoa_hoc.Dpi = 100.0!
    Me.lbTieu_de_khoa_hoc.Name = "lbTieu_de_khoa_hoc"
    Me.lbTieu_de_khoa_hoc.Weight = 2.979692863345561R
    '
    'XrTableCell15
    '
    Me.XrTableCell15.Dpi = 100.0!
    Me.XrTableCell15.Name = "XrTableCell15"
    Me.XrTableCell15.Text = "Tổng"
    Me.XrTableCell15.Weight = 0.96405289627883316R
    '
    'XrTable1
    '
    Me.XrTable1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable1.Dpi = 100.0!
    Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(11.45843!, 143.75!)
    Me.XrTable1.Name = "XrTable1"
    Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
    Me.XrTable1.SizeF = New System.Drawing.SizeF(1063.542!, 57.0!)
    Me.XrTable1.StylePriority.UseBorders = False
    Me.XrTable1.StylePriority.UseFont = False
    Me.XrTable1.StylePriority.UseTextAlignment = False
    Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTableRow1
    '
    Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.lbTieu_de_nam_hoc, Me.XrTableCell6, Me.XrTableCell5, Me.XrTableCell4})
    Me.XrTableRow1.Dpi = 100.0!
    Me.XrTableRow1.Name = "XrTableRow1"
    Me.XrTableRow1.Weight = 1.0R
    '
    'XrTableCell1
    '
    Me.XrTableCell1.Dpi = 100.0!
    Me.XrTableCell1.Name = "XrTableCell1"
    Me.XrTableCell1.Text = "TT"
    Me.XrTableCell1.Weight = 0.2468787462343137R
    '
    'XrTableCell2
    '
    Me.XrTableCell2.Dpi = 100.0!
    Me.XrTableCell2.Name = "XrTableCell2"
    Me.XrTableCell2.Text = "Khoa"
    Me.XrTableCell2.Weight = 1.1744062934153385R
    '
    'XrTableCell3
    '
    Me.XrTableCell3.Dpi = 100.0!
    Me.XrTableCell3.Name = "XrTableCell3"
    Me.XrTableCell3.Text = "Ngành"
    Me.XrTableCell3.Weight = 1.5743923273704772R
    '
    'lbTieu_de_nam_hoc
    '
    Me.lbTieu_de_nam_hoc.Dpi = 100.0!
    Me.lbTieu_de_nam_hoc.Name = "lbTieu_de_nam_hoc"
    Me.lbTieu_de_nam_hoc.Weight = 3.2984865737742121R
    '
    'XrTableCell6
    '
    Me.XrTableCell6.Dpi = 100.0!
    Me.XrTableCell6.Name = "XrTableCell6"
    Me.XrTableCell6.Text = "Đầu vào"
    Me.XrTableCell6.Weight = 0.35573123037407306R
    '
    'XrTableCell5
    '
    Me.XrTableCell5.Dpi = 100.0!
    Me.XrTableCell5.Name = "XrTableCell5"
    Me.XrTableCell5.Text = "Hiện tại"
    Me.XrTableCell5.Weight = 0.35573123037407456R
    '
    'XrTableCell4
    '
    Me.XrTableCell4.Dpi = 100.0!
    Me.XrTableCell4.Name = "XrTableCell4"
    Me.XrTableCell4.Text = "Thôi học"
    Me.XrTableCell4.Weight = 0.3557313816163342R
    '
    'Tieu_de_1
    '
    Me.Tieu_de_1.Dpi = 100.0!
    Me.Tieu_de_1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de_1.LocationFloat = New DevExpress.Utils.PointFloat(11.45833!, 79.16666!)
    Me.Tieu_de_1.Name = "Tieu_de_1"
    Me.Tieu_de_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_1.SizeF = New System.Drawing.SizeF(1063.542!, 23.0!)
    Me.Tieu_de_1.StylePriority.UseFont = False
    Me.Tieu_de_1.StylePriority.UseTextAlignment = False
    Me.Tieu_de_1.Text = "THỐNG KÊ KẾT QUẢ HỌC TẬP VÀ KẾT QUẢ RÈN LUYỆN CỦA SINH VIÊN"
    Me.Tieu_de_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
    Me.ReportFooter.Dpi = 100.0!
    Me.ReportFooter.HeightF = 28.0!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'XrTable4
    '
    Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable4.Dpi = 100.0!
    Me.XrTable4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(11.4585!, 0.0!)
    Me.XrTable4.Name = "XrTable4"
    Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
    Me.XrTable4.SizeF = New System.Drawing.SizeF(1063.542!, 28.0!)
    Me.XrTable4.StylePriority.UseBorders = False
    Me.XrTable4.StylePriority.UseFont = False
    Me.XrTable4.StylePriority.UseTextAlignment = False
    Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTableRow4
    '
    Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.lblGiaTriFooter, Me.T_dau_vao, Me.T_hien_tai, Me.T_thoi_hoc})
    Me.XrTableRow4.Dpi = 100.0!
    Me.XrTableRow4.Name = "XrTableRow4"
    Me.XrTableRow4.Weight = 1.0R
    '
    'XrTableCell13
    '
    Me.XrTableCell13.Dpi = 100.0!
    Me.XrTableCell13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrTableCell13.Name = "XrTableCell13"
    Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
    Me.XrTableCell13.StylePriority.UseFont = False
    Me.XrTableCell13.StylePriority.UsePadding = False
    Me.XrTableCell13.StylePriority.UseTextAlignment = False
    Me.XrTableCell13.Text = "Tổng"
    Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    Me.XrTableCell13.Weight = 2.9956773670201295R
    '
    'lblGiaTriFooter
    '
    Me.lblGiaTriFooter.Dpi = 100.0!
    Me.lblGiaTriFooter.Name = "lblGiaTriFooter"
    Me.lblGiaTriFooter.Weight = 3.2984865737742121R
    '
    'T_dau_vao
    '
    Me.T_dau_vao.Dpi = 100.0!
    Me.T_dau_vao.Name = "T_dau_vao"
    XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.T_dau_vao.Summary = XrSummary2
    Me.T_dau_vao.Weight = 0.35573123037407306R
    '
    'T_hien_tai
    '
    Me.T_hien_tai.Dpi = 100.0!
    Me.T_hien_tai.Name = "T_hien_tai"
    XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.T_hien_tai.Summary = XrSummary3
    Me.T_hien_tai.Weight = 0.3557312575142143R
    '
    'T_thoi_hoc
    '
    Me.T_thoi_hoc.Dpi = 100.0!
    Me.T_thoi_hoc.Name = "T_thoi_hoc"
    XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.T_thoi_hoc.Summary = XrSummary4
    Me.T_thoi_hoc.Weight = 0.35573135447619436R
    '
    'rpThongKeBienDongSinhVien
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
    Me.ExportOptions.Xls.ShowGridLines = True
    Me.ExportOptions.Xlsx.ShowGridLines = True
    Me.Landscape = True
    Me.Margins = New System.Drawing.Printing.Margins(50, 44, 51, 48)
    Me.PageHeight = 827
    Me.PageWidth = 1169
    Me.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
    Me.Version = "16.1"
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
  Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ten_khoa As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents lbGia_tri As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Z_dau_vao As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Z_hien_tai As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Z_thoi_hoc As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents lbTieu_de_nam_hoc As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Tieu_de_1 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents lbTieu_de_khoa_hoc As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
  Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents lblGiaTriFooter As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents T_dau_vao As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents T_hien_tai As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents T_thoi_hoc As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
