Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_NCS_BienBanHopHoiDongXetDuyet_QUABETRO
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

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_NCS_BienBanHopHoiDongXetDuyet_QUABETRO))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblChuyenNganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrRichText1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.rtHoiDongDanhGia = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrCheckBox3 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCheckBox2 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox1 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl_tieu_de_chuc_danh2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKetLuanHoiDong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDiaDiem = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNgayHopHoiDong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSoQuyetDinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTenDeTai = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHoTenHocVien = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNoiKy = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTieu_de2 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtHoiDongDanhGia, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(434.4811!, 46.00006!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(151.4165!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(87.48647!, 46.00006!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(151.4165!, 2.0!)
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 247.7698!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(60.28342!, 23.00003!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Ngành:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblChuyenNganh
        '
        Me.lblChuyenNganh.Dpi = 100.0!
        Me.lblChuyenNganh.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.lblChuyenNganh.LocationFloat = New DevExpress.Utils.PointFloat(61.27899!, 247.7697!)
        Me.lblChuyenNganh.Name = "lblChuyenNganh"
        Me.lblChuyenNganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblChuyenNganh.SizeF = New System.Drawing.SizeF(640.6995!, 23.00006!)
        Me.lblChuyenNganh.StylePriority.UseFont = False
        Me.lblChuyenNganh.Text = "Quản lý kinh tế"
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(316.9627!, 23.00003!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(384.1617!, 23.00002!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(317.9626!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(384.0374!, 23.00002!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HOÀ XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.543131E-05!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(317.9626!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "CƠ QUAN CHỦ QUẢN"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00006!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(316.9627!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "HỌC VIỆN SAO MAI"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de
        '
        Me.Tieu_de.Dpi = 100.0!
        Me.Tieu_de.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de.ForeColor = System.Drawing.Color.Black
        Me.Tieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 104.603!)
        Me.Tieu_de.Multiline = True
        Me.Tieu_de.Name = "Tieu_de"
        Me.Tieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de.SizeF = New System.Drawing.SizeF(701.12!, 25.0!)
        Me.Tieu_de.StylePriority.UseFont = False
        Me.Tieu_de.StylePriority.UseForeColor = False
        Me.Tieu_de.StylePriority.UseTextAlignment = False
        Me.Tieu_de.Text = "BIÊN BẢN HỌP HỘI ĐỒNG XÉT DUYỆT"
        Me.Tieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BottomMargin.HeightF = 39.74323!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseFont = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrRichText1
        '
        Me.XrRichText1.Dpi = 100.0!
        Me.XrRichText1.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrRichText1.LocationFloat = New DevExpress.Utils.PointFloat(0.3290473!, 609.3334!)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SerializableRtfString = resources.GetString("XrRichText1.SerializableRtfString")
        Me.XrRichText1.SizeF = New System.Drawing.SizeF(699.5535!, 67.99994!)
        Me.XrRichText1.StylePriority.UseFont = False
        '
        'rtHoiDongDanhGia
        '
        Me.rtHoiDongDanhGia.Dpi = 100.0!
        Me.rtHoiDongDanhGia.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.rtHoiDongDanhGia.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 534.6667!)
        Me.rtHoiDongDanhGia.Name = "rtHoiDongDanhGia"
        Me.rtHoiDongDanhGia.SerializableRtfString = resources.GetString("rtHoiDongDanhGia.SerializableRtfString")
        Me.rtHoiDongDanhGia.SizeF = New System.Drawing.SizeF(699.887!, 60.49994!)
        Me.rtHoiDongDanhGia.StylePriority.UseFont = False
        '
        'XrCheckBox3
        '
        Me.XrCheckBox3.Dpi = 100.0!
        Me.XrCheckBox3.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrCheckBox3.LocationFloat = New DevExpress.Utils.PointFloat(398.5044!, 499.1667!)
        Me.XrCheckBox3.Name = "XrCheckBox3"
        Me.XrCheckBox3.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrCheckBox3.SizeF = New System.Drawing.SizeF(24.16672!, 22.99997!)
        Me.XrCheckBox3.StylePriority.UseFont = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.3290473!, 499.1667!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(398.1754!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "7.2. Đề tài không trùng lặp với các đề tài đã thực hiện:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrCheckBox2
        '
        Me.XrCheckBox2.Dpi = 100.0!
        Me.XrCheckBox2.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrCheckBox2.LocationFloat = New DevExpress.Utils.PointFloat(451.8379!, 462.5!)
        Me.XrCheckBox2.Name = "XrCheckBox2"
        Me.XrCheckBox2.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrCheckBox2.SizeF = New System.Drawing.SizeF(72.5!, 23.0!)
        Me.XrCheckBox2.StylePriority.UseFont = False
        Me.XrCheckBox2.Text = "Không"
        '
        'XrCheckBox1
        '
        Me.XrCheckBox1.Dpi = 100.0!
        Me.XrCheckBox1.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrCheckBox1.LocationFloat = New DevExpress.Utils.PointFloat(359.9839!, 462.5!)
        Me.XrCheckBox1.Name = "XrCheckBox1"
        Me.XrCheckBox1.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrCheckBox1.SizeF = New System.Drawing.SizeF(50.00003!, 23.0!)
        Me.XrCheckBox1.StylePriority.UseFont = False
        Me.XrCheckBox1.Text = "Có"
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.3290473!, 462.5!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(359.6548!, 23.00003!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "7.1. Sự phù hợp của tên đề tài với chuyên ngành:"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Tieu_de_nguoi_ky2
        '
        Me.Tieu_de_nguoi_ky2.Dpi = 100.0!
        Me.Tieu_de_nguoi_ky2.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky2.LocationFloat = New DevExpress.Utils.PointFloat(442.3964!, 800.607!)
        Me.Tieu_de_nguoi_ky2.Name = "Tieu_de_nguoi_ky2"
        Me.Tieu_de_nguoi_ky2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky2.SizeF = New System.Drawing.SizeF(247.9086!, 23.00003!)
        Me.Tieu_de_nguoi_ky2.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky2.Text = "PGS.TS. Trần Thị Mai"
        Me.Tieu_de_nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_nguoi_ky2.Visible = False
        '
        'lbl_tieu_de_chuc_danh2
        '
        Me.lbl_tieu_de_chuc_danh2.Dpi = 100.0!
        Me.lbl_tieu_de_chuc_danh2.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_tieu_de_chuc_danh2.LocationFloat = New DevExpress.Utils.PointFloat(442.7634!, 696.9412!)
        Me.lbl_tieu_de_chuc_danh2.Name = "lbl_tieu_de_chuc_danh2"
        Me.lbl_tieu_de_chuc_danh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl_tieu_de_chuc_danh2.SizeF = New System.Drawing.SizeF(247.58!, 25.0!)
        Me.lbl_tieu_de_chuc_danh2.StylePriority.UseFont = False
        Me.lbl_tieu_de_chuc_danh2.StylePriority.UseTextAlignment = False
        Me.lbl_tieu_de_chuc_danh2.Text = "CHỦ TỊCH HỘI ĐỒNG"
        Me.lbl_tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.lblKetLuanHoiDong, Me.XrLabel30, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrLabel26, Me.lblDiaDiem, Me.lblNgayHopHoiDong, Me.XrLabel23, Me.XrLabel22, Me.lblSoQuyetDinh, Me.lblTenDeTai, Me.XrLabel18, Me.lblHoTenHocVien, Me.lblNoiKy, Me.txtTieu_de2, Me.Tieu_de_ten_bo, Me.XrLine1, Me.Tieu_de, Me.XrLabel5, Me.XrLabel3, Me.XrLine2, Me.Tieu_de_ten_truong, Me.lblChuyenNganh, Me.XrLabel6, Me.XrLabel1, Me.XrCheckBox1, Me.XrCheckBox2, Me.XrLabel2, Me.XrCheckBox3, Me.rtHoiDongDanhGia, Me.XrRichText1, Me.lbl_tieu_de_chuc_danh2, Me.Tieu_de_nguoi_ky2})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 853.9991!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 696.9412!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(262.44!, 25.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XÁC NHẬN CỦA KHOA"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKetLuanHoiDong
        '
        Me.lblKetLuanHoiDong.Dpi = 100.0!
        Me.lblKetLuanHoiDong.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.lblKetLuanHoiDong.LocationFloat = New DevExpress.Utils.PointFloat(194.0652!, 428.2699!)
        Me.lblKetLuanHoiDong.Name = "lblKetLuanHoiDong"
        Me.lblKetLuanHoiDong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKetLuanHoiDong.SizeF = New System.Drawing.SizeF(507.2467!, 23.00003!)
        Me.lblKetLuanHoiDong.StylePriority.UseFont = False
        Me.lblKetLuanHoiDong.StylePriority.UseTextAlignment = False
        Me.lblKetLuanHoiDong.Text = "............"
        Me.lblKetLuanHoiDong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel30
        '
        Me.XrLabel30.Dpi = 100.0!
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 428.2699!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(193.4028!, 23.00003!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "7. Kết luận của Hội đồng:"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Dpi = 100.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(522.0439!, 390.2699!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(124.1482!, 23.00003!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Vắng mặt:......."
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.Dpi = 100.0!
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(385.9427!, 390.2699!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(115.8951!, 23.00003!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "Có mặt:........."
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel27
        '
        Me.XrLabel27.Dpi = 100.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(258.2949!, 390.2699!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(115.7622!, 23.00003!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "Tổng số:......."
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.Dpi = 100.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 390.2699!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(219.2361!, 23.00003!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "6. Thành viên của Hội đồng:"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblDiaDiem
        '
        Me.lblDiaDiem.Dpi = 100.0!
        Me.lblDiaDiem.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.lblDiaDiem.LocationFloat = New DevExpress.Utils.PointFloat(293.3917!, 355.6031!)
        Me.lblDiaDiem.Name = "lblDiaDiem"
        Me.lblDiaDiem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDiaDiem.SizeF = New System.Drawing.SizeF(407.8585!, 23.00003!)
        Me.lblDiaDiem.StylePriority.UseFont = False
        Me.lblDiaDiem.StylePriority.UseTextAlignment = False
        Me.lblDiaDiem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNgayHopHoiDong
        '
        Me.lblNgayHopHoiDong.Dpi = 100.0!
        Me.lblNgayHopHoiDong.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.lblNgayHopHoiDong.LocationFloat = New DevExpress.Utils.PointFloat(177.0651!, 321.7698!)
        Me.lblNgayHopHoiDong.Name = "lblNgayHopHoiDong"
        Me.lblNgayHopHoiDong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNgayHopHoiDong.SizeF = New System.Drawing.SizeF(523.1509!, 23.00003!)
        Me.lblNgayHopHoiDong.StylePriority.UseFont = False
        Me.lblNgayHopHoiDong.StylePriority.UseTextAlignment = False
        Me.lblNgayHopHoiDong.Text = "........................"
        Me.lblNgayHopHoiDong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 100.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 355.6031!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(293.3917!, 23.00003!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "5. Địa điểm: Học viện Sao Mai"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 100.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(1.656681!, 321.7698!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(175.4085!, 23.00003!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "4. Ngày họp Hội đồng:"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblSoQuyetDinh
        '
        Me.lblSoQuyetDinh.Dpi = 100.0!
        Me.lblSoQuyetDinh.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.lblSoQuyetDinh.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 285.7698!)
        Me.lblSoQuyetDinh.Name = "lblSoQuyetDinh"
        Me.lblSoQuyetDinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSoQuyetDinh.SizeF = New System.Drawing.SizeF(700.2546!, 23.00003!)
        Me.lblSoQuyetDinh.StylePriority.UseFont = False
        Me.lblSoQuyetDinh.StylePriority.UseTextAlignment = False
        Me.lblSoQuyetDinh.Text = "3. Quyết định thành lập Hội đồng: Số:      /QĐ-HVSM ngày       tháng      năm 2020"
        Me.lblSoQuyetDinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTenDeTai
        '
        Me.lblTenDeTai.Dpi = 100.0!
        Me.lblTenDeTai.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.lblTenDeTai.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 211.4364!)
        Me.lblTenDeTai.Name = "lblTenDeTai"
        Me.lblTenDeTai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTenDeTai.SizeF = New System.Drawing.SizeF(699.887!, 23.00002!)
        Me.lblTenDeTai.StylePriority.UseFont = False
        Me.lblTenDeTai.Text = "2. Tên đề tài luận văn đăng ký: Quản lý kinh tế"
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 100.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.3290473!, 176.4364!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(146.4026!, 23.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "1. Họ tên học viên:"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblHoTenHocVien
        '
        Me.lblHoTenHocVien.Dpi = 100.0!
        Me.lblHoTenHocVien.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.lblHoTenHocVien.LocationFloat = New DevExpress.Utils.PointFloat(146.7317!, 176.4364!)
        Me.lblHoTenHocVien.Name = "lblHoTenHocVien"
        Me.lblHoTenHocVien.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHoTenHocVien.SizeF = New System.Drawing.SizeF(554.3883!, 23.00003!)
        Me.lblHoTenHocVien.StylePriority.UseFont = False
        Me.lblHoTenHocVien.Text = "Quản lý kinh tế"
        '
        'lblNoiKy
        '
        Me.lblNoiKy.Dpi = 100.0!
        Me.lblNoiKy.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.lblNoiKy.LocationFloat = New DevExpress.Utils.PointFloat(317.9627!, 68.83339!)
        Me.lblNoiKy.Name = "lblNoiKy"
        Me.lblNoiKy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNoiKy.SizeF = New System.Drawing.SizeF(382.312!, 23.00001!)
        Me.lblNoiKy.StylePriority.UseFont = False
        Me.lblNoiKy.StylePriority.UseTextAlignment = False
        Me.lblNoiKy.Text = "Sao Mai, ngày    tháng 8 năm 2020"
        Me.lblNoiKy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTieu_de2
        '
        Me.txtTieu_de2.Dpi = 100.0!
        Me.txtTieu_de2.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.txtTieu_de2.ForeColor = System.Drawing.Color.Black
        Me.txtTieu_de2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 133.4363!)
        Me.txtTieu_de2.Multiline = True
        Me.txtTieu_de2.Name = "txtTieu_de2"
        Me.txtTieu_de2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTieu_de2.SizeF = New System.Drawing.SizeF(702.0!, 25.0!)
        Me.txtTieu_de2.StylePriority.UseFont = False
        Me.txtTieu_de2.StylePriority.UseForeColor = False
        Me.txtTieu_de2.StylePriority.UseTextAlignment = False
        Me.txtTieu_de2.Text = "ĐỀ CƯƠNG ĐỀ TÀI LUẬN VĂN THẠC SĨ KHÓA......."
        Me.txtTieu_de2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'rpt_NCS_BienBanHopHoiDongXetDuyet_QUABETRO
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(80, 45, 78, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtHoiDongDanhGia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblChuyenNganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl_tieu_de_chuc_danh2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtTieu_de2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNoiKy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHoTenHocVien As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTenDeTai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSoQuyetDinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDiaDiem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNgayHopHoiDong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKetLuanHoiDong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrCheckBox2 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox1 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox3 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rtHoiDongDanhGia As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText1 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
