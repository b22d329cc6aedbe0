Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_NCS_GiayMoiHopHoiDongDanhGia_QUABETRO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_NCS_GiayMoiHopHoiDongDanhGia_QUABETRO))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Thong_tin = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ma_chuyen_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chuyen_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Tieu_de_chuc_danh_4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh_3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Ngay_bao_ve = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten_can_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Dia_diem = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki4 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.Thong_tin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 78.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(384.6763!, 46.00005!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(151.4165!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(67.74807!, 48.00006!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(151.4165!, 2.0!)
        '
        'Thong_tin
        '
        Me.Thong_tin.Dpi = 100.0!
        Me.Thong_tin.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Thong_tin.LocationFloat = New DevExpress.Utils.PointFloat(1.310514!, 182.7458!)
        Me.Thong_tin.Name = "Thong_tin"
        Me.Thong_tin.SerializableRtfString = resources.GetString("Thong_tin.SerializableRtfString")
        Me.Thong_tin.SizeF = New System.Drawing.SizeF(649.4755!, 61.33331!)
        Me.Thong_tin.StylePriority.UseFont = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 100.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(61.3105!, 279.9364!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(56.80658!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Mã số:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ma_chuyen_nganh
        '
        Me.Ma_chuyen_nganh.Dpi = 100.0!
        Me.Ma_chuyen_nganh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ma_chuyen_nganh.LocationFloat = New DevExpress.Utils.PointFloat(118.3314!, 279.9364!)
        Me.Ma_chuyen_nganh.Name = "Ma_chuyen_nganh"
        Me.Ma_chuyen_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ma_chuyen_nganh.SizeF = New System.Drawing.SizeF(493.7325!, 23.0!)
        Me.Ma_chuyen_nganh.StylePriority.UseFont = False
        Me.Ma_chuyen_nganh.Text = "8310110"
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(61.09624!, 256.9364!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(57.02084!, 23.00002!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Ngành: "
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.Dpi = 100.0!
        Me.Chuyen_nganh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Chuyen_nganh.LocationFloat = New DevExpress.Utils.PointFloat(118.1171!, 256.9362!)
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        Me.Chuyen_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chuyen_nganh.SizeF = New System.Drawing.SizeF(493.9468!, 23.00003!)
        Me.Chuyen_nganh.StylePriority.UseFont = False
        Me.Chuyen_nganh.Text = "Quản lý kinh tế"
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(287.1341!, 23.00001!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(363.8659!, 23.00002!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(286.7055!, 0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(364.2945!, 23.00002!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HOÀ XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0!, 2.543131E-05!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(286.4029!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "ĐẠI HỌC MINH AN"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0!, 23.00006!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(286.0696!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "TRƯỜNG ĐẠI HỌC MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de
        '
        Me.Tieu_de.Dpi = 100.0!
        Me.Tieu_de.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de.ForeColor = System.Drawing.Color.Black
        Me.Tieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.214277!, 85.16674!)
        Me.Tieu_de.Multiline = True
        Me.Tieu_de.Name = "Tieu_de"
        Me.Tieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de.SizeF = New System.Drawing.SizeF(650.7857!, 25.0!)
        Me.Tieu_de.StylePriority.UseFont = False
        Me.Tieu_de.StylePriority.UseForeColor = False
        Me.Tieu_de.StylePriority.UseTextAlignment = False
        Me.Tieu_de.Text = "GIẤY MỜI"
        Me.Tieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BottomMargin.HeightF = 78.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseFont = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Tieu_de_chuc_danh_4
        '
        Me.Tieu_de_chuc_danh_4.Dpi = 100.0!
        Me.Tieu_de_chuc_danh_4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh_4.LocationFloat = New DevExpress.Utils.PointFloat(349.6192!, 393.8344!)
        Me.Tieu_de_chuc_danh_4.Name = "Tieu_de_chuc_danh_4"
        Me.Tieu_de_chuc_danh_4.NullValueText = "KT. HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh_4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh_4.SizeF = New System.Drawing.SizeF(262.44!, 25.0!)
        Me.Tieu_de_chuc_danh_4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh_4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh_4.Text = "KT. HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh_4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh_3
        '
        Me.Tieu_de_chuc_danh_3.Dpi = 100.0!
        Me.Tieu_de_chuc_danh_3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh_3.LocationFloat = New DevExpress.Utils.PointFloat(349.6192!, 418.8344!)
        Me.Tieu_de_chuc_danh_3.Name = "Tieu_de_chuc_danh_3"
        Me.Tieu_de_chuc_danh_3.NullValueText = "PHÓ HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh_3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh_3.SizeF = New System.Drawing.SizeF(262.4736!, 23.00003!)
        Me.Tieu_de_chuc_danh_3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh_3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh_3.Text = "PHÓ HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh_3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_chuc_danh_3.Visible = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_nguoi_ki4, Me.XrLabel4, Me.Dia_diem, Me.Ngay_bao_ve, Me.XrLabel18, Me.Ngay_ky, Me.Ho_ten_can_bo, Me.XrLabel9, Me.Tieu_de_ten_bo, Me.XrLine1, Me.Tieu_de, Me.XrLabel5, Me.XrLabel3, Me.XrLine2, Me.Tieu_de_ten_truong, Me.Thong_tin, Me.Ma_chuyen_nganh, Me.Chuyen_nganh, Me.XrLabel8, Me.XrLabel6, Me.Tieu_de_chuc_danh_4, Me.Tieu_de_chuc_danh_3})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 535.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Ngay_bao_ve
        '
        Me.Ngay_bao_ve.Dpi = 100.0!
        Me.Ngay_bao_ve.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ngay_bao_ve.LocationFloat = New DevExpress.Utils.PointFloat(61.42957!, 325.9362!)
        Me.Ngay_bao_ve.Multiline = True
        Me.Ngay_bao_ve.Name = "Ngay_bao_ve"
        Me.Ngay_bao_ve.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_bao_ve.SizeF = New System.Drawing.SizeF(550.6632!, 23.00003!)
        Me.Ngay_bao_ve.StylePriority.UseFont = False
        Me.Ngay_bao_ve.Text = "Thời gian họp: ………………ngày …… tháng……năm ...." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 100.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1.310514!, 149.1429!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(649.4755!, 23.00002!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Kính gửi: ………………………………………….."
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Ngay_ky
        '
        Me.Ngay_ky.Dpi = 100.0!
        Me.Ngay_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Ngay_ky.LocationFloat = New DevExpress.Utils.PointFloat(298.3504!, 48.00004!)
        Me.Ngay_ky.Name = "Ngay_ky"
        Me.Ngay_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_ky.SizeF = New System.Drawing.SizeF(352.6496!, 23.00001!)
        Me.Ngay_ky.StylePriority.UseFont = False
        Me.Ngay_ky.StylePriority.UseTextAlignment = False
        Me.Ngay_ky.Text = "Minh An, ngày      tháng 12 năm 2021"
        Me.Ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Ho_ten_can_bo
        '
        Me.Ho_ten_can_bo.Dpi = 100.0!
        Me.Ho_ten_can_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Ho_ten_can_bo.LocationFloat = New DevExpress.Utils.PointFloat(43.42957!, 302.9362!)
        Me.Ho_ten_can_bo.Name = "Ho_ten_can_bo"
        Me.Ho_ten_can_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten_can_bo.SizeF = New System.Drawing.SizeF(607.5704!, 23.0!)
        Me.Ho_ten_can_bo.StylePriority.UseFont = False
        Me.Ho_ten_can_bo.Text = "Trân trọng kính mời …………. dự họp với trách nhiệm:  ……………………………."
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 100.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.ForeColor = System.Drawing.Color.Black
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0003407001!, 110.1667!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(650.7857!, 24.99999!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "HỌP HỘI ĐỒNG ĐÁNH GIÁ LUẬN VĂN THẠC SĨ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Dia_diem
        '
        Me.Dia_diem.Dpi = 100.0!
        Me.Dia_diem.LocationFloat = New DevExpress.Utils.PointFloat(43.42957!, 348.9362!)
        Me.Dia_diem.Name = "Dia_diem"
        Me.Dia_diem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dia_diem.SizeF = New System.Drawing.SizeF(607.3564!, 23.0!)
        Me.Dia_diem.Text = "Địa điểm: Phòng họp, tầng 4 nhà Hiệu bộ, Trường Đại học Mẫu – Đại học Minh An."
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(43.42957!, 371.9362!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel4.Text = "Trân trọng!"
        '
        'Tieu_de_nguoi_ki4
        '
        Me.Tieu_de_nguoi_ki4.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki4.LocationFloat = New DevExpress.Utils.PointFloat(349.5856!, 512.5!)
        Me.Tieu_de_nguoi_ki4.Name = "Tieu_de_nguoi_ki4"
        Me.Tieu_de_nguoi_ki4.NullValueText = "PGS.TS. Nguyễn Văn A"
        Me.Tieu_de_nguoi_ki4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki4.SizeF = New System.Drawing.SizeF(262.4736!, 23.00003!)
        Me.Tieu_de_nguoi_ki4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki4.Text = "PGS.TS. Nguyễn Văn A"
        Me.Tieu_de_nguoi_ki4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_nguoi_ki4.Visible = False
        '
        'rpt_NCS_GiayMoiHopHoiDongDanhGia_QUABETRO
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(98, 78, 78, 78)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.Thong_tin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh_3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_chuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Thong_tin As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents Tieu_de_chuc_danh_4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten_can_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_bao_ve As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Dia_diem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
