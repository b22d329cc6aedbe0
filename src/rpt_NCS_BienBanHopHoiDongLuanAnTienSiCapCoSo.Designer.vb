Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_NCS_BienBanHopHoiDongLuanAnTienSiCapCoSo
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Visual Studio Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Visual Studio Designer
    'It can be modified using the Visual Studio Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_NCS_BienBanHopHoiDongLuanAnTienSiCapCoSo))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblHoiDongDanhGia = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMaSo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblChuyenNganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText15 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText14 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText13 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText12 = New DevExpress.XtraReports.UI.XRRichText()
        Me.Tieu_de_nguoi_ky2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTenDeTai = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText11 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText10 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText9 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText8 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText7 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText6 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText5 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText4 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText3 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrRichText2 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rtTenHocVien = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRichText1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.lblHoiDongDanhGia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 0.8333333!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 87.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(403.1509!, 56.00001!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(129.3506!, 2.000008!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(93.46644!, 56.00003!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(87.898!, 2.000004!)
        '
        'lblHoiDongDanhGia
        '
        Me.lblHoiDongDanhGia.Dpi = 100.0!
        Me.lblHoiDongDanhGia.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblHoiDongDanhGia.LocationFloat = New DevExpress.Utils.PointFloat(6.612663!, 284.2503!)
        Me.lblHoiDongDanhGia.Name = "lblHoiDongDanhGia"
        Me.lblHoiDongDanhGia.SerializableRtfString = resources.GetString("lblHoiDongDanhGia.SerializableRtfString")
        Me.lblHoiDongDanhGia.SizeF = New System.Drawing.SizeF(636.6007!, 99.66667!)
        Me.lblHoiDongDanhGia.StylePriority.UseFont = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 100.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(495.4341!, 480.7502!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(63.75012!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Mã số:"
        '
        'lblMaSo
        '
        Me.lblMaSo.Dpi = 100.0!
        Me.lblMaSo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMaSo.LocationFloat = New DevExpress.Utils.PointFloat(559.1841!, 480.7502!)
        Me.lblMaSo.Name = "lblMaSo"
        Me.lblMaSo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMaSo.SizeF = New System.Drawing.SizeF(85.41656!, 23.0!)
        Me.lblMaSo.StylePriority.UseFont = False
        Me.lblMaSo.Text = "8310110"
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(8.333423!, 480.7502!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(130.7326!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Chuyên ngành: "
        '
        'lblChuyenNganh
        '
        Me.lblChuyenNganh.Dpi = 100.0!
        Me.lblChuyenNganh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblChuyenNganh.LocationFloat = New DevExpress.Utils.PointFloat(139.0661!, 480.7502!)
        Me.lblChuyenNganh.Name = "lblChuyenNganh"
        Me.lblChuyenNganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblChuyenNganh.SizeF = New System.Drawing.SizeF(355.368!, 23.0!)
        Me.lblChuyenNganh.StylePriority.UseFont = False
        Me.lblChuyenNganh.Text = "Quản lý kinh tế"
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(12.66658!, 417.2489!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(636.7674!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Chủ tịch Hội đồng công bố Quyết nghị của Hội đồng (có văn bản kèm theo)."
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(299.1807!, 33.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(357.1541!, 23.00002!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(299.1807!, 9.999974!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(357.1541!, 23.00002!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HOÀ XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(1.392072!, 10.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(284.3982!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "ĐƠN VỊ CHỦ QUẢN MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(1.392072!, 33.00003!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(284.3982!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "CƠ SỞ ĐÀO TẠO MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de
        '
        Me.Tieu_de.Dpi = 100.0!
        Me.Tieu_de.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de.ForeColor = System.Drawing.Color.Black
        Me.Tieu_de.LocationFloat = New DevExpress.Utils.PointFloat(1.770566!, 129.9169!)
        Me.Tieu_de.Multiline = True
        Me.Tieu_de.Name = "Tieu_de"
        Me.Tieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de.SizeF = New System.Drawing.SizeF(654.5643!, 51.50014!)
        Me.Tieu_de.StylePriority.UseFont = False
        Me.Tieu_de.StylePriority.UseForeColor = False
        Me.Tieu_de.StylePriority.UseTextAlignment = False
        Me.Tieu_de.Text = "BIÊN BẢN HỌP HỘI ĐỒNG ĐÁNH GIÁ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " LUẬN ÁN TIẾN SỸ C" &
    "ẤP CƠ SỞ"
        Me.Tieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BottomMargin.HeightF = 17.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseFont = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel65, Me.XrLabel64, Me.XrRichText15, Me.XrRichText14, Me.XrRichText13, Me.XrLabel63, Me.XrRichText12, Me.Tieu_de_nguoi_ky2, Me.XrLabel46, Me.XrLabel45, Me.Tieu_de_nguoi_ky1, Me.XrLabel2})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 863.6621!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(176.7777!, 752.5!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(274.4503!, 23.00002!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XÁC NHẬN CỦA ĐƠN VỊ ĐÀO TẠO MẪU"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel65
        '
        Me.XrLabel65.Dpi = 100.0!
        Me.XrLabel65.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(12.5!, 483.2491!)
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel65.SizeF = New System.Drawing.SizeF(636.7674!, 23.0!)
        Me.XrLabel65.StylePriority.UseFont = False
        Me.XrLabel65.StylePriority.UseTextAlignment = False
        Me.XrLabel65.Text = "Buổi họp kết thúc vào hồi       giờ      phút cùng ngày."
        Me.XrLabel65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel64
        '
        Me.XrLabel64.Dpi = 100.0!
        Me.XrLabel64.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(12.66658!, 440.249!)
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(636.7674!, 43.00003!)
        Me.XrLabel64.StylePriority.UseFont = False
        Me.XrLabel64.StylePriority.UseTextAlignment = False
        Me.XrLabel64.Text = "Đồng chí Chủ tịch tuyên bố: Hội đồng chấm luận án của nghiên cứu sinh ……………. hoàn" &
    " thành nhiệm vụ, tự giải thể."
        Me.XrLabel64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrRichText15
        '
        Me.XrRichText15.Dpi = 100.0!
        Me.XrRichText15.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrRichText15.LocationFloat = New DevExpress.Utils.PointFloat(12.33334!, 370.1658!)
        Me.XrRichText15.Name = "XrRichText15"
        Me.XrRichText15.SerializableRtfString = resources.GetString("XrRichText15.SerializableRtfString")
        Me.XrRichText15.SizeF = New System.Drawing.SizeF(636.6005!, 47.08304!)
        Me.XrRichText15.StylePriority.UseFont = False
        '
        'XrRichText14
        '
        Me.XrRichText14.Dpi = 100.0!
        Me.XrRichText14.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrRichText14.LocationFloat = New DevExpress.Utils.PointFloat(12.5!, 302.2494!)
        Me.XrRichText14.Name = "XrRichText14"
        Me.XrRichText14.SerializableRtfString = resources.GetString("XrRichText14.SerializableRtfString")
        Me.XrRichText14.SizeF = New System.Drawing.SizeF(636.6005!, 67.91638!)
        Me.XrRichText14.StylePriority.UseFont = False
        '
        'XrRichText13
        '
        Me.XrRichText13.Dpi = 100.0!
        Me.XrRichText13.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrRichText13.LocationFloat = New DevExpress.Utils.PointFloat(12.5!, 234.333!)
        Me.XrRichText13.Name = "XrRichText13"
        Me.XrRichText13.SerializableRtfString = resources.GetString("XrRichText13.SerializableRtfString")
        Me.XrRichText13.SizeF = New System.Drawing.SizeF(636.6005!, 67.91638!)
        Me.XrRichText13.StylePriority.UseFont = False
        '
        'XrLabel63
        '
        Me.XrLabel63.Dpi = 100.0!
        Me.XrLabel63.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(7.949799!, 0.0!)
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(343.198!, 23.0!)
        Me.XrLabel63.StylePriority.UseFont = False
        Me.XrLabel63.Text = "IX. Nghiên cứu sinh trả lời các câu hỏi:"
        '
        'XrRichText12
        '
        Me.XrRichText12.Dpi = 100.0!
        Me.XrRichText12.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrRichText12.LocationFloat = New DevExpress.Utils.PointFloat(17.44948!, 22.9996!)
        Me.XrRichText12.Name = "XrRichText12"
        Me.XrRichText12.SerializableRtfString = resources.GetString("XrRichText12.SerializableRtfString")
        Me.XrRichText12.SizeF = New System.Drawing.SizeF(636.6007!, 211.3334!)
        Me.XrRichText12.StylePriority.UseFont = False
        '
        'Tieu_de_nguoi_ky2
        '
        Me.Tieu_de_nguoi_ky2.Dpi = 100.0!
        Me.Tieu_de_nguoi_ky2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky2.LocationFloat = New DevExpress.Utils.PointFloat(368.1504!, 625.3333!)
        Me.Tieu_de_nguoi_ky2.Name = "Tieu_de_nguoi_ky2"
        Me.Tieu_de_nguoi_ky2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky2.SizeF = New System.Drawing.SizeF(273.7837!, 23.0!)
        Me.Tieu_de_nguoi_ky2.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky2.Text = "PGS.TS. Nguyễn Văn A"
        Me.Tieu_de_nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_nguoi_ky2.Visible = False
        '
        'XrLabel46
        '
        Me.XrLabel46.Dpi = 100.0!
        Me.XrLabel46.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(368.1504!, 535.8336!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(274.4503!, 23.00002!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        Me.XrLabel46.Text = "CHỦ TỊCH HỘI ĐỒNG"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel45
        '
        Me.XrLabel45.Dpi = 100.0!
        Me.XrLabel45.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(22.27047!, 535.8336!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(274.4503!, 23.00002!)
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "THƯ KÝ HỘI ĐỒNG"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky1
        '
        Me.Tieu_de_nguoi_ky1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ky1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky1.LocationFloat = New DevExpress.Utils.PointFloat(22.27047!, 630.3333!)
        Me.Tieu_de_nguoi_ky1.Name = "Tieu_de_nguoi_ky1"
        Me.Tieu_de_nguoi_ky1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky1.SizeF = New System.Drawing.SizeF(273.7837!, 23.0!)
        Me.Tieu_de_nguoi_ky1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky1.Text = "TS. Trần Thị B"
        Me.Tieu_de_nguoi_ky1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_nguoi_ky1.Visible = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel10, Me.XrLabel12, Me.XrLabel4, Me.lblTenDeTai, Me.XrRichText11, Me.XrLabel62, Me.XrRichText10, Me.XrRichText9, Me.XrLabel61, Me.XrLabel60, Me.XrRichText8, Me.XrRichText7, Me.XrLabel59, Me.XrRichText6, Me.XrLabel58, Me.XrRichText5, Me.XrRichText4, Me.XrLabel57, Me.XrRichText3, Me.XrRichText2, Me.XrLabel56, Me.XrLabel55, Me.XrLabel54, Me.XrLabel53, Me.XrLabel52, Me.XrLabel51, Me.XrLabel50, Me.XrLabel49, Me.XrLabel48, Me.XrLabel47, Me.XrLabel11, Me.rtTenHocVien, Me.XrLabel9, Me.XrRichText1, Me.XrLabel7, Me.Tieu_de_ten_bo, Me.XrLine1, Me.Tieu_de, Me.XrLabel8, Me.lblMaSo, Me.XrLabel6, Me.lblChuyenNganh, Me.XrLabel5, Me.XrLabel3, Me.XrLine2, Me.Tieu_de_ten_truong, Me.lblHoiDongDanhGia})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 1832.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTenDeTai
        '
        Me.lblTenDeTai.Dpi = 100.0!
        Me.lblTenDeTai.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTenDeTai.LocationFloat = New DevExpress.Utils.PointFloat(89.01194!, 243.4169!)
        Me.lblTenDeTai.Name = "lblTenDeTai"
        Me.lblTenDeTai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTenDeTai.SizeF = New System.Drawing.SizeF(567.4896!, 23.0!)
        Me.lblTenDeTai.StylePriority.UseFont = False
        Me.lblTenDeTai.Text = "Quản lý nhà nước về công nghệ thông tin trên địa bàn tỉnh Phú Thọ"
        '
        'XrRichText11
        '
        Me.XrRichText11.Dpi = 100.0!
        Me.XrRichText11.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrRichText11.LocationFloat = New DevExpress.Utils.PointFloat(12.66658!, 1611.167!)
        Me.XrRichText11.Name = "XrRichText11"
        Me.XrRichText11.SerializableRtfString = resources.GetString("XrRichText11.SerializableRtfString")
        Me.XrRichText11.SizeF = New System.Drawing.SizeF(636.6007!, 211.3334!)
        Me.XrRichText11.StylePriority.UseFont = False
        '
        'XrLabel62
        '
        Me.XrLabel62.Dpi = 100.0!
        Me.XrLabel62.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel62.LocationFloat = New DevExpress.Utils.PointFloat(1.392072!, 1588.167!)
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel62.SizeF = New System.Drawing.SizeF(343.198!, 23.0!)
        Me.XrLabel62.StylePriority.UseFont = False
        Me.XrLabel62.Text = "VIII. Hội đồng và những người tham dự hỏi:"
        '
        'XrRichText10
        '
        Me.XrRichText10.Dpi = 100.0!
        Me.XrRichText10.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrRichText10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1520.25!)
        Me.XrRichText10.Name = "XrRichText10"
        Me.XrRichText10.SerializableRtfString = resources.GetString("XrRichText10.SerializableRtfString")
        Me.XrRichText10.SizeF = New System.Drawing.SizeF(636.6005!, 67.91638!)
        Me.XrRichText10.StylePriority.UseFont = False
        '
        'XrRichText9
        '
        Me.XrRichText9.Dpi = 100.0!
        Me.XrRichText9.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrRichText9.LocationFloat = New DevExpress.Utils.PointFloat(9.333344!, 1294.75!)
        Me.XrRichText9.Name = "XrRichText9"
        Me.XrRichText9.SerializableRtfString = resources.GetString("XrRichText9.SerializableRtfString")
        Me.XrRichText9.SizeF = New System.Drawing.SizeF(636.6007!, 225.5!)
        Me.XrRichText9.StylePriority.UseFont = False
        '
        'XrLabel61
        '
        Me.XrLabel61.Dpi = 100.0!
        Me.XrLabel61.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1271.75!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(245.7326!, 23.0!)
        Me.XrLabel61.StylePriority.UseFont = False
        Me.XrLabel61.Text = "VI. Các phản biện đọc nhận xét:"
        '
        'XrLabel60
        '
        Me.XrLabel60.Dpi = 100.0!
        Me.XrLabel60.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(1.392072!, 1248.75!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(649.434!, 23.0!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.Text = "Tác giả đã trình bày thành công nội dung luận án theo đúng Quy chế đào tạo Sau đạ" &
    "i học. "
        '
        'XrRichText8
        '
        Me.XrRichText8.Dpi = 100.0!
        Me.XrRichText8.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrRichText8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1141.667!)
        Me.XrRichText8.Name = "XrRichText8"
        Me.XrRichText8.SerializableRtfString = resources.GetString("XrRichText8.SerializableRtfString")
        Me.XrRichText8.SizeF = New System.Drawing.SizeF(636.6006!, 107.083!)
        Me.XrRichText8.StylePriority.UseFont = False
        '
        'XrRichText7
        '
        Me.XrRichText7.Dpi = 100.0!
        Me.XrRichText7.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrRichText7.LocationFloat = New DevExpress.Utils.PointFloat(10.27921!, 1069.501!)
        Me.XrRichText7.Name = "XrRichText7"
        Me.XrRichText7.SerializableRtfString = resources.GetString("XrRichText7.SerializableRtfString")
        Me.XrRichText7.SizeF = New System.Drawing.SizeF(636.6007!, 72.16669!)
        Me.XrRichText7.StylePriority.UseFont = False
        '
        'XrLabel59
        '
        Me.XrLabel59.Dpi = 100.0!
        Me.XrLabel59.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1046.501!)
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(177.6976!, 23.0!)
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.Text = "Học viên trả lời:"
        '
        'XrRichText6
        '
        Me.XrRichText6.Dpi = 100.0!
        Me.XrRichText6.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrRichText6.LocationFloat = New DevExpress.Utils.PointFloat(9.333241!, 974.3339!)
        Me.XrRichText6.Name = "XrRichText6"
        Me.XrRichText6.SerializableRtfString = resources.GetString("XrRichText6.SerializableRtfString")
        Me.XrRichText6.SizeF = New System.Drawing.SizeF(636.6007!, 72.16669!)
        Me.XrRichText6.StylePriority.UseFont = False
        '
        'XrLabel58
        '
        Me.XrLabel58.Dpi = 100.0!
        Me.XrLabel58.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 951.3339!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(177.6976!, 23.0!)
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.Text = "Những vấn đề thắc mắc:"
        '
        'XrRichText5
        '
        Me.XrRichText5.Dpi = 100.0!
        Me.XrRichText5.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrRichText5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 868.4175!)
        Me.XrRichText5.Name = "XrRichText5"
        Me.XrRichText5.SerializableRtfString = resources.GetString("XrRichText5.SerializableRtfString")
        Me.XrRichText5.SizeF = New System.Drawing.SizeF(636.6006!, 82.91638!)
        Me.XrRichText5.StylePriority.UseFont = False
        '
        'XrRichText4
        '
        Me.XrRichText4.Dpi = 100.0!
        Me.XrRichText4.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrRichText4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 786.2508!)
        Me.XrRichText4.Name = "XrRichText4"
        Me.XrRichText4.SerializableRtfString = resources.GetString("XrRichText4.SerializableRtfString")
        Me.XrRichText4.SizeF = New System.Drawing.SizeF(636.6006!, 82.16669!)
        Me.XrRichText4.StylePriority.UseFont = False
        '
        'XrLabel57
        '
        Me.XrLabel57.Dpi = 100.0!
        Me.XrLabel57.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(3.333626!, 760.4169!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(638.2672!, 23.66663!)
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.Text = "Căn cứ vào Quy chế đào tạo Sau đại học, Hội đồng có đủ điều kiện làm việc."
        '
        'XrRichText3
        '
        Me.XrRichText3.Dpi = 100.0!
        Me.XrRichText3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrRichText3.LocationFloat = New DevExpress.Utils.PointFloat(5.333481!, 711.5836!)
        Me.XrRichText3.Name = "XrRichText3"
        Me.XrRichText3.SerializableRtfString = resources.GetString("XrRichText3.SerializableRtfString")
        Me.XrRichText3.SizeF = New System.Drawing.SizeF(636.6006!, 48.83337!)
        Me.XrRichText3.StylePriority.UseFont = False
        '
        'XrRichText2
        '
        Me.XrRichText2.Dpi = 100.0!
        Me.XrRichText2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrRichText2.LocationFloat = New DevExpress.Utils.PointFloat(5.666809!, 639.4168!)
        Me.XrRichText2.Name = "XrRichText2"
        Me.XrRichText2.SerializableRtfString = resources.GetString("XrRichText2.SerializableRtfString")
        Me.XrRichText2.SizeF = New System.Drawing.SizeF(636.6007!, 72.16669!)
        Me.XrRichText2.StylePriority.UseFont = False
        '
        'XrLabel56
        '
        Me.XrLabel56.Dpi = 100.0!
        Me.XrLabel56.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(5.666809!, 595.7502!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(638.2672!, 43.66663!)
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.Text = "Ngoài ra còn có lãnh đạo các  đơn vị, các nghiên cứu sinh cùng khoá và các cán bộ" &
    " giáo viên Học viện" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'XrLabel55
        '
        Me.XrLabel55.Dpi = 100.0!
        Me.XrLabel55.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(150.5311!, 572.7502!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(33.79361!, 22.99997!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.Text = "6"
        '
        'XrLabel54
        '
        Me.XrLabel54.Dpi = 100.0!
        Me.XrLabel54.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(6.000137!, 572.7502!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(144.5311!, 23.00003!)
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.Text = "Khách mời gồm có:"
        '
        'XrLabel53
        '
        Me.XrLabel53.Dpi = 100.0!
        Me.XrLabel53.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(128.2679!, 549.7502!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(33.79361!, 22.99997!)
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.Text = "6"
        '
        'XrLabel52
        '
        Me.XrLabel52.Dpi = 100.0!
        Me.XrLabel52.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(6.666794!, 549.7502!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(121.601!, 23.0!)
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.Text = "Thành viên vắng:"
        '
        'XrLabel51
        '
        Me.XrLabel51.Dpi = 100.0!
        Me.XrLabel51.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(449.8947!, 526.7503!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(44.87262!, 23.0!)
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.Text = "người"
        '
        'XrLabel50
        '
        Me.XrLabel50.Dpi = 100.0!
        Me.XrLabel50.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(416.1011!, 526.7503!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(33.79361!, 22.99997!)
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.Text = "6"
        '
        'XrLabel49
        '
        Me.XrLabel49.Dpi = 100.0!
        Me.XrLabel49.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(7.000109!, 526.7503!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(409.101!, 23.0!)
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.Text = "Tổng số thành viên Hội đồng gồm 07 người, số UV có mặt:"
        '
        'XrLabel48
        '
        Me.XrLabel48.Dpi = 100.0!
        Me.XrLabel48.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(547.0811!, 503.7502!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(97.51965!, 23.0!)
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.Text = "thực hiện"
        '
        'XrLabel47
        '
        Me.XrLabel47.Dpi = 100.0!
        Me.XrLabel47.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(449.5615!, 503.7502!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(97.51965!, 23.0!)
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.Text = "2020 - 2022"
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 100.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(396.3288!, 503.7502!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(53.2326!, 23.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "Khóa:"
        '
        'rtTenHocVien
        '
        Me.rtTenHocVien.Dpi = 100.0!
        Me.rtTenHocVien.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.rtTenHocVien.LocationFloat = New DevExpress.Utils.PointFloat(190.9661!, 220.4169!)
        Me.rtTenHocVien.Name = "rtTenHocVien"
        Me.rtTenHocVien.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.rtTenHocVien.SizeF = New System.Drawing.SizeF(207.9679!, 23.0!)
        Me.rtTenHocVien.StylePriority.UseFont = False
        Me.rtTenHocVien.Text = "Mã số:"
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 100.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(6.445974!, 220.4169!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(184.5202!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "Của nghiên cứu sinh"
        '
        'XrRichText1
        '
        Me.XrRichText1.Dpi = 100.0!
        Me.XrRichText1.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrRichText1.LocationFloat = New DevExpress.Utils.PointFloat(6.000137!, 406.9169!)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SerializableRtfString = resources.GetString("XrRichText1.SerializableRtfString")
        Me.XrRichText1.SizeF = New System.Drawing.SizeF(636.6007!, 72.16669!)
        Me.XrRichText1.StylePriority.UseFont = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 100.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(5.666809!, 243.4169!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(83.34513!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Về đề tài:"
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(299.014!, 81.00004!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(357.3208!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Hà Nội, Ngày 17 tháng 1 năm 2022"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 100.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(488.1689!, 220.4169!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(49.69711!, 23.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Khóa"
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 100.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(537.866!, 220.4169!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(116.1842!, 23.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "Mã số:"
        '
        'rpt_NCS_BienBanHopHoiDongLuanAnTienSiCapCoSo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportFooter, Me.ReportHeader})
        Me.Margins = New System.Drawing.Printing.Margins(116, 48, 87, 17)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.lblHoiDongDanhGia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Tieu_de_nguoi_ky1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblChuyenNganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMaSo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHoiDongDanhGia As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents Tieu_de_nguoi_ky2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRichText1 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents rtTenHocVien As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRichText2 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText3 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRichText4 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText5 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRichText6 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText7 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText8 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRichText9 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText10 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRichText11 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRichText12 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText13 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText14 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText15 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLabel64 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTenDeTai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel65 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
