Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGALRARO_ThongKe_KetQuaRenLuyen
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
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSV_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSV_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSV_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSV_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSV_TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSV_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSV_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TongSV_Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Thong_tin_bieu_so = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_bieu_so = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_he_khoa = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_trang_in = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_thoi_gian = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_nguoi_ky3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TongSV_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TongSV_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TongSV_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TongSV_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TongSV_TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TongSV_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TongSV_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TongSV_Kem = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(748.0!, 25.0!)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.Ten_nganh, Me.TongSV_nganh, Me.TongSV_XS, Me.TongSV_Gioi, Me.TongSV_Kha, Me.TongSV_TBK, Me.TongSV_TB, Me.TongSV_Yeu, Me.TongSV_Kem})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Name = "XrTableCell12"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell12.Summary = XrSummary1
        Me.XrTableCell12.Weight = 0.37401155651779217R
        '
        'Ten_nganh
        '
        Me.Ten_nganh.Name = "Ten_nganh"
        Me.Ten_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(7, 0, 0, 0, 100.0!)
        Me.Ten_nganh.StylePriority.UsePadding = False
        Me.Ten_nganh.StylePriority.UseTextAlignment = False
        Me.Ten_nganh.Text = " "
        Me.Ten_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_nganh.Weight = 2.1448441563889054R
        '
        'TongSV_nganh
        '
        Me.TongSV_nganh.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TongSV_nganh.Name = "TongSV_nganh"
        Me.TongSV_nganh.StylePriority.UseBorders = False
        Me.TongSV_nganh.Text = " "
        Me.TongSV_nganh.Weight = 0.8406036657781062R
        '
        'TongSV_XS
        '
        Me.TongSV_XS.Name = "TongSV_XS"
        Me.TongSV_XS.Weight = 0.5394369800019129R
        '
        'TongSV_Gioi
        '
        Me.TongSV_Gioi.Name = "TongSV_Gioi"
        Me.TongSV_Gioi.Weight = 0.5647311427596857R
        '
        'TongSV_Kha
        '
        Me.TongSV_Kha.Name = "TongSV_Kha"
        Me.TongSV_Kha.Weight = 0.5416671660252316R
        '
        'TongSV_TBK
        '
        Me.TongSV_TBK.Name = "TongSV_TBK"
        Me.TongSV_TBK.Weight = 0.6168169978519502R
        '
        'TongSV_TB
        '
        Me.TongSV_TB.Name = "TongSV_TB"
        Me.TongSV_TB.Text = " "
        Me.TongSV_TB.Weight = 0.6625744422741593R
        '
        'TongSV_Yeu
        '
        Me.TongSV_Yeu.Name = "TongSV_Yeu"
        Me.TongSV_Yeu.Weight = 0.5584078328122082R
        '
        'TongSV_Kem
        '
        Me.TongSV_Kem.Name = "TongSV_Kem"
        Me.TongSV_Kem.Text = " "
        Me.TongSV_Kem.Weight = 0.6369057544142667R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 30.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 48.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLine2, Me.Tieu_de_ten_truong, Me.Thong_tin_bieu_so, Me.Tieu_de_bieu_so, Me.XrLabel3, Me.Tieu_de_he_khoa, Me.Tieu_de_trang_in, Me.Tieu_de_thoi_gian, Me.XrLine1, Me.Tieu_de_ten_bo})
        Me.ReportHeader.HeightF = 275.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(372.7191!, 10.00001!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(375.2808!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(460.6263!, 47.00001!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(199.4664!, 23.0!)
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 35.00001!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(372.7191!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "HỌC VIỆN MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Thong_tin_bieu_so
        '
        Me.Thong_tin_bieu_so.Font = New System.Drawing.Font("Arial", 13.0!)
        Me.Thong_tin_bieu_so.LocationFloat = New DevExpress.Utils.PointFloat(473.9583!, 198.0!)
        Me.Thong_tin_bieu_so.Name = "Thong_tin_bieu_so"
        Me.Thong_tin_bieu_so.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Thong_tin_bieu_so.SizeF = New System.Drawing.SizeF(274.0416!, 75.00005!)
        Me.Thong_tin_bieu_so.StylePriority.UseFont = False
        Me.Thong_tin_bieu_so.StylePriority.UseTextAlignment = False
        Me.Thong_tin_bieu_so.Text = "Ban hành kèm theo QĐ số 58/2007/QĐ-BGDĐT của Bộ trưởng Bộ Giáo dục và Đào tạo"
        Me.Thong_tin_bieu_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_bieu_so
        '
        Me.Tieu_de_bieu_so.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_bieu_so.LocationFloat = New DevExpress.Utils.PointFloat(473.9583!, 173.0!)
        Me.Tieu_de_bieu_so.Name = "Tieu_de_bieu_so"
        Me.Tieu_de_bieu_so.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_bieu_so.SizeF = New System.Drawing.SizeF(274.0416!, 22.99998!)
        Me.Tieu_de_bieu_so.StylePriority.UseFont = False
        Me.Tieu_de_bieu_so.StylePriority.UseTextAlignment = False
        Me.Tieu_de_bieu_so.Text = "Biểu số: 2.1"
        Me.Tieu_de_bieu_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(372.7191!, 35.00001!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(375.2808!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_he_khoa
        '
        Me.Tieu_de_he_khoa.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_he_khoa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 147.0!)
        Me.Tieu_de_he_khoa.Name = "Tieu_de_he_khoa"
        Me.Tieu_de_he_khoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_he_khoa.SizeF = New System.Drawing.SizeF(748.0!, 23.00002!)
        Me.Tieu_de_he_khoa.StylePriority.UseFont = False
        Me.Tieu_de_he_khoa.StylePriority.UseTextAlignment = False
        Me.Tieu_de_he_khoa.Text = "Hệ: Đại học       Khoa: Tài chính - Ngân hàng"
        Me.Tieu_de_he_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_trang_in
        '
        Me.Tieu_de_trang_in.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_trang_in.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.0!)
        Me.Tieu_de_trang_in.Name = "Tieu_de_trang_in"
        Me.Tieu_de_trang_in.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_trang_in.SizeF = New System.Drawing.SizeF(748.0!, 22.99998!)
        Me.Tieu_de_trang_in.StylePriority.UseFont = False
        Me.Tieu_de_trang_in.StylePriority.UseTextAlignment = False
        Me.Tieu_de_trang_in.Text = "THỐNG KÊ KẾT QUẢ RÈN LUYỆN CỦA HỌC SINH, SINH VIÊN"
        Me.Tieu_de_trang_in.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_thoi_gian
        '
        Me.Tieu_de_thoi_gian.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_thoi_gian.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 122.0!)
        Me.Tieu_de_thoi_gian.Name = "Tieu_de_thoi_gian"
        Me.Tieu_de_thoi_gian.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_thoi_gian.SizeF = New System.Drawing.SizeF(748.0!, 23.00002!)
        Me.Tieu_de_thoi_gian.StylePriority.UseFont = False
        Me.Tieu_de_thoi_gian.StylePriority.UseTextAlignment = False
        Me.Tieu_de_thoi_gian.Text = "Tính đến ngày 17 tháng 07 năm 2015"
        Me.Tieu_de_thoi_gian.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(79.16666!, 47.00001!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(212.5801!, 23.0!)
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(372.7191!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "BỘ GIÁO DỤC VÀ ĐÀO TẠO"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.HeightF = 58.99998!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(747.9999!, 58.99998!)
        Me.XrTable1.StylePriority.UseBackColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell7, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell9, Me.XrTableCell8})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Số TT"
        Me.XrTableCell1.Weight = 0.15000477508808835R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Ngành"
        Me.XrTableCell4.Weight = 0.8602318067309055R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "Tổng số HS, SV"
        Me.XrTableCell5.Weight = 0.3371404987185912R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Xuất sắc"
        Me.XrTableCell2.Weight = 0.21635150283933366R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Giỏi"
        Me.XrTableCell3.Weight = 0.2264963582136641R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Khá"
        Me.XrTableCell7.Weight = 0.21724659447724942R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "TB khá"
        Me.XrTableCell10.Weight = 0.2473863144966562R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Trung bình"
        Me.XrTableCell11.Weight = 0.26573818108713R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Yếu"
        Me.XrTableCell9.Weight = 0.22396055329067083R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "Kém"
        Me.XrTableCell8.Weight = 0.25544341505771095R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_nguoi_ky3, Me.Tieu_de_nguoi_ky1, Me.Tieu_de_chuc_danh1, Me.Tieu_de_chuc_danh3, Me.Tieu_de_ngay_ky, Me.Tieu_de_noi_ky, Me.XrTable3})
        Me.ReportFooter.HeightF = 245.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_nguoi_ky3
        '
        Me.Tieu_de_nguoi_ky3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky3.LocationFloat = New DevExpress.Utils.PointFloat(424.9999!, 173.5416!)
        Me.Tieu_de_nguoi_ky3.Name = "Tieu_de_nguoi_ky3"
        Me.Tieu_de_nguoi_ky3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky3.SizeF = New System.Drawing.SizeF(322.9999!, 23.00002!)
        Me.Tieu_de_nguoi_ky3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky3.Text = "Trần Văn An"
        Me.Tieu_de_nguoi_ky3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky1
        '
        Me.Tieu_de_nguoi_ky1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 173.5416!)
        Me.Tieu_de_nguoi_ky1.Name = "Tieu_de_nguoi_ky1"
        Me.Tieu_de_nguoi_ky1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky1.SizeF = New System.Drawing.SizeF(324.6711!, 23.00002!)
        Me.Tieu_de_nguoi_ky1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky1.Text = "Lê Thu Hương"
        Me.Tieu_de_nguoi_ky1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh1
        '
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 86.0417!)
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(324.6711!, 23.00002!)
        Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh1.Text = "Người lập phiếu"
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(424.9999!, 86.0417!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(322.9999!, 23.00002!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.Text = "Phó phòng QLĐT"
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ngay_ky
        '
        Me.Tieu_de_ngay_ky.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ky.LocationFloat = New DevExpress.Utils.PointFloat(520.321!, 48.54164!)
        Me.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ky.SizeF = New System.Drawing.SizeF(227.6788!, 23.00002!)
        Me.Tieu_de_ngay_ky.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ky.Text = " ngày 20 tháng 7 năm 2015"
        Me.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(424.9999!, 48.54164!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(95.32104!, 23.00002!)
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = "Hà Nội, "
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(748.0!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.Tong_TongSV_nganh, Me.Tong_TongSV_XS, Me.Tong_TongSV_Gioi, Me.Tong_TongSV_Kha, Me.Tong_TongSV_TBK, Me.Tong_TongSV_TB, Me.Tong_TongSV_Yeu, Me.Tong_TongSV_Kem})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(7, 0, 0, 0, 100.0!)
        Me.XrTableCell6.StylePriority.UsePadding = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = " Tổng cộng"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell6.Weight = 2.5188560180824666R
        '
        'Tong_TongSV_nganh
        '
        Me.Tong_TongSV_nganh.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Tong_TongSV_nganh.Name = "Tong_TongSV_nganh"
        Me.Tong_TongSV_nganh.StylePriority.UseBorders = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TongSV_nganh.Summary = XrSummary2
        Me.Tong_TongSV_nganh.Text = " "
        Me.Tong_TongSV_nganh.Weight = 0.840603665778106R
        '
        'Tong_TongSV_XS
        '
        Me.Tong_TongSV_XS.Name = "Tong_TongSV_XS"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TongSV_XS.Summary = XrSummary3
        Me.Tong_TongSV_XS.Weight = 0.5394369800019128R
        '
        'Tong_TongSV_Gioi
        '
        Me.Tong_TongSV_Gioi.Name = "Tong_TongSV_Gioi"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TongSV_Gioi.Summary = XrSummary4
        Me.Tong_TongSV_Gioi.Weight = 0.5647308375839168R
        '
        'Tong_TongSV_Kha
        '
        Me.Tong_TongSV_Kha.Name = "Tong_TongSV_Kha"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TongSV_Kha.Summary = XrSummary5
        Me.Tong_TongSV_Kha.Weight = 0.5416671660252315R
        '
        'Tong_TongSV_TBK
        '
        Me.Tong_TongSV_TBK.Name = "Tong_TongSV_TBK"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TongSV_TBK.Summary = XrSummary6
        Me.Tong_TongSV_TBK.Weight = 0.6168176082034877R
        '
        'Tong_TongSV_TB
        '
        Me.Tong_TongSV_TB.Name = "Tong_TongSV_TB"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TongSV_TB.Summary = XrSummary7
        Me.Tong_TongSV_TB.Text = " "
        Me.Tong_TongSV_TB.Weight = 0.6625738319226215R
        '
        'Tong_TongSV_Yeu
        '
        Me.Tong_TongSV_Yeu.Name = "Tong_TongSV_Yeu"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TongSV_Yeu.Summary = XrSummary8
        Me.Tong_TongSV_Yeu.Weight = 0.5584081379879771R
        '
        'Tong_TongSV_Kem
        '
        Me.Tong_TongSV_Kem.Name = "Tong_TongSV_Kem"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TongSV_Kem.Summary = XrSummary9
        Me.Tong_TongSV_Kem.Text = " "
        Me.Tong_TongSV_Kem.Weight = 0.6369054492384978R
        '
        'rptGALRARO_ThongKe_KetQuaRenLuyen
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(39, 36, 30, 48)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Thong_tin_bieu_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_bieu_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_he_khoa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_trang_in As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_thoi_gian As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSV_Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSV_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSV_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_nguoi_ky3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TongSV_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TongSV_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TongSV_Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSV_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSV_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSV_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSV_TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TongSV_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TongSV_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TongSV_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TongSV_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TongSV_TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TongSV_Yeu As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
