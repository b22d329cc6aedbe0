Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBangTotNghiep_CuNhan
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
        Me.Ngay_sinh_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_bang = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Xep_loai_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nam = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_vao_so_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.Xep_loai = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.Ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nam_tot_nghiep_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay = New DevExpress.XtraReports.UI.XRLabel()
        Me.Hinh_thuc = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_bang_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Thang = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nam_tot_nghiep = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_he_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nganh_dao_tao_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_vao_so = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Nam_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Thang_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nganh_dao_tao = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Ngay_sinh_en
        '
        Me.Ngay_sinh_en.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Ngay_sinh_en.LocationFloat = New DevExpress.Utils.PointFloat(187.4164!, 368.0!)
        Me.Ngay_sinh_en.Name = "Ngay_sinh_en"
        Me.Ngay_sinh_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh_en.SizeF = New System.Drawing.SizeF(264.6668!, 25.08335!)
        Me.Ngay_sinh_en.StylePriority.UseFont = False
        Me.Ngay_sinh_en.StylePriority.UseTextAlignment = False
        Me.Ngay_sinh_en.Text = "December, 02, 2012"
        Me.Ngay_sinh_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'So_bang
        '
        Me.So_bang.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.So_bang.LocationFloat = New DevExpress.Utils.PointFloat(651.7084!, 654.2499!)
        Me.So_bang.Name = "So_bang"
        Me.So_bang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_bang.SizeF = New System.Drawing.SizeF(84.00018!, 25.08331!)
        Me.So_bang.StylePriority.UseFont = False
        Me.So_bang.StylePriority.UseTextAlignment = False
        Me.So_bang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.So_bang.Visible = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(2.083349!, 332.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(60.97887!, 25.08328!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Upon:"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel7.Visible = False
        '
        'Xep_loai_en
        '
        Me.Xep_loai_en.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Xep_loai_en.LocationFloat = New DevExpress.Utils.PointFloat(187.42!, 438.5!)
        Me.Xep_loai_en.Name = "Xep_loai_en"
        Me.Xep_loai_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xep_loai_en.SizeF = New System.Drawing.SizeF(264.6668!, 25.08336!)
        Me.Xep_loai_en.StylePriority.UseFont = False
        Me.Xep_loai_en.StylePriority.UseTextAlignment = False
        Me.Xep_loai_en.Text = "Good"
        Me.Xep_loai_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Nam
        '
        Me.Nam.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Nam.LocationFloat = New DevExpress.Utils.PointFloat(984.0!, 519.5!)
        Me.Nam.Name = "Nam"
        Me.Nam.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nam.SizeF = New System.Drawing.SizeF(46.87543!, 25.08328!)
        Me.Nam.StylePriority.UseFont = False
        Me.Nam.StylePriority.UseTextAlignment = False
        Me.Nam.Text = "2015"
        Me.Nam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky4
        '
        Me.Tieu_de_nguoi_ky4.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky4.LocationFloat = New DevExpress.Utils.PointFloat(753.375!, 655.0!)
        Me.Tieu_de_nguoi_ky4.Name = "Tieu_de_nguoi_ky4"
        Me.Tieu_de_nguoi_ky4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky4.SizeF = New System.Drawing.SizeF(292.4166!, 25.08329!)
        Me.Tieu_de_nguoi_ky4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky4.Text = "PGS. TS NGUYỄN VĂN ABC"
        Me.Tieu_de_nguoi_ky4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel21
        '
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(557.1248!, 479.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(177.9167!, 25.08334!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "Hình thức đào tạo:"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel21.Visible = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(2.083429!, 368.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(160.3331!, 25.08334!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Date of birth:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel8.Visible = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.5833943!, 10.00001!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(466.0!, 35.5!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "SOCIALIST REPUBLIC OF VIETNAM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel1.Visible = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(557.1248!, 407.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(177.9167!, 25.08334!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Năm tốt nghiệp:"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel12.Visible = False
        '
        'So_vao_so_en
        '
        Me.So_vao_so_en.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.So_vao_so_en.LocationFloat = New DevExpress.Utils.PointFloat(90.0!, 684.0!)
        Me.So_vao_so_en.Name = "So_vao_so_en"
        Me.So_vao_so_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_vao_so_en.SizeF = New System.Drawing.SizeF(155.0!, 25.08325!)
        Me.So_vao_so_en.StylePriority.UseFont = False
        Me.So_vao_so_en.StylePriority.UseTextAlignment = False
        Me.So_vao_so_en.Text = "B.02-01- 0022"
        Me.So_vao_so_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 70.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Xep_loai
        '
        Me.Xep_loai.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Xep_loai.LocationFloat = New DevExpress.Utils.PointFloat(745.2916!, 440.0!)
        Me.Xep_loai.Name = "Xep_loai"
        Me.Xep_loai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xep_loai.SizeF = New System.Drawing.SizeF(289.8327!, 25.08337!)
        Me.Xep_loai.StylePriority.UseFont = False
        Me.Xep_loai.StylePriority.UseTextAlignment = False
        Me.Xep_loai.Text = "Giỏi"
        Me.Xep_loai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 716.9999!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'Ten
        '
        Me.Ten.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Ten.LocationFloat = New DevExpress.Utils.PointFloat(625.6047!, 333.0!)
        Me.Ten.Name = "Ten"
        Me.Ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten.SizeF = New System.Drawing.SizeF(354.8746!, 25.08331!)
        Me.Ten.StylePriority.UseFont = False
        Me.Ten.StylePriority.UseTextAlignment = False
        Me.Ten.Text = "Bà LE THI HOA"
        Me.Ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel30
        '
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(55.66661!, 680.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(163.9166!, 25.08336!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "Referrence number:"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel30.Visible = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(556.2919!, 10.00001!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(466.9998!, 35.50002!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel2.Visible = False
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(557.1246!, 440.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(177.9167!, 25.08334!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "Xếp loại tốt nghiệp:"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel20.Visible = False
        '
        'Ten_en
        '
        Me.Ten_en.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Ten_en.LocationFloat = New DevExpress.Utils.PointFloat(63.06222!, 332.0!)
        Me.Ten_en.Name = "Ten_en"
        Me.Ten_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_en.SizeF = New System.Drawing.SizeF(352.3334!, 25.08325!)
        Me.Ten_en.StylePriority.UseFont = False
        Me.Ten_en.StylePriority.UseTextAlignment = False
        Me.Ten_en.Text = "Ms. LE THI HOA"
        Me.Ten_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Nam_tot_nghiep_en
        '
        Me.Nam_tot_nghiep_en.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Nam_tot_nghiep_en.LocationFloat = New DevExpress.Utils.PointFloat(187.4165!, 403.0!)
        Me.Nam_tot_nghiep_en.Name = "Nam_tot_nghiep_en"
        Me.Nam_tot_nghiep_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nam_tot_nghiep_en.SizeF = New System.Drawing.SizeF(264.6668!, 25.08336!)
        Me.Nam_tot_nghiep_en.StylePriority.UseFont = False
        Me.Nam_tot_nghiep_en.StylePriority.UseTextAlignment = False
        Me.Nam_tot_nghiep_en.Text = "2015"
        Me.Nam_tot_nghiep_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(2.083206!, 183.9582!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(462.5!, 37.5!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "THE DEGREE OF ASSOCIATE"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel4.Visible = False
        '
        'Ngay
        '
        Me.Ngay.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Ngay.LocationFloat = New DevExpress.Utils.PointFloat(847.0!, 518.0!)
        Me.Ngay.Name = "Ngay"
        Me.Ngay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay.SizeF = New System.Drawing.SizeF(22.33325!, 25.08328!)
        Me.Ngay.StylePriority.UseFont = False
        Me.Ngay.StylePriority.UseTextAlignment = False
        Me.Ngay.Text = "22"
        Me.Ngay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Hinh_thuc
        '
        Me.Hinh_thuc.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Hinh_thuc.LocationFloat = New DevExpress.Utils.PointFloat(745.2916!, 479.0!)
        Me.Hinh_thuc.Name = "Hinh_thuc"
        Me.Hinh_thuc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Hinh_thuc.SizeF = New System.Drawing.SizeF(289.8327!, 25.08334!)
        Me.Hinh_thuc.StylePriority.UseFont = False
        Me.Hinh_thuc.StylePriority.UseTextAlignment = False
        Me.Hinh_thuc.Text = "Chính quy"
        Me.Hinh_thuc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'So_bang_en
        '
        Me.So_bang_en.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.So_bang_en.LocationFloat = New DevExpress.Utils.PointFloat(199.1666!, 654.2499!)
        Me.So_bang_en.Name = "So_bang_en"
        Me.So_bang_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_bang_en.SizeF = New System.Drawing.SizeF(118.1667!, 25.08334!)
        Me.So_bang_en.StylePriority.UseFont = False
        Me.So_bang_en.StylePriority.UseTextAlignment = False
        Me.So_bang_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.So_bang_en.Visible = False
        '
        'XrLabel28
        '
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(559.2916!, 655.0!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(92.41669!, 25.08334!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "Số hiệu:  A "
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel28.Visible = False
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(745.2916!, 369.0!)
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(289.8328!, 25.08334!)
        Me.Ngay_sinh.StylePriority.UseFont = False
        Me.Ngay_sinh.StylePriority.UseTextAlignment = False
        Me.Ngay_sinh.Text = "02/ 03/ 1989"
        Me.Ngay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(2.083206!, 146.4582!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(462.5!, 36.49997!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "confers"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel3.Visible = False
        '
        'Thang
        '
        Me.Thang.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Thang.LocationFloat = New DevExpress.Utils.PointFloat(928.0!, 519.0!)
        Me.Thang.Name = "Thang"
        Me.Thang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Thang.SizeF = New System.Drawing.SizeF(23.62506!, 25.08331!)
        Me.Thang.StylePriority.UseFont = False
        Me.Thang.StylePriority.UseTextAlignment = False
        Me.Thang.Text = "01"
        Me.Thang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.00003!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(466.9999!, 25.08332!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "RECTOR"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(569.5421!, 97.08337!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(466.9998!, 25.08332!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "HỌC VIỆN MẪU"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Nam_tot_nghiep
        '
        Me.Nam_tot_nghiep.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Nam_tot_nghiep.LocationFloat = New DevExpress.Utils.PointFloat(745.2916!, 406.0!)
        Me.Nam_tot_nghiep.Name = "Nam_tot_nghiep"
        Me.Nam_tot_nghiep.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nam_tot_nghiep.SizeF = New System.Drawing.SizeF(264.6668!, 25.08336!)
        Me.Nam_tot_nghiep.StylePriority.UseFont = False
        Me.Nam_tot_nghiep.StylePriority.UseTextAlignment = False
        Me.Nam_tot_nghiep.Text = "2015"
        Me.Nam_tot_nghiep.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(690.0!, 518.0!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(101.7501!, 25.08331!)
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UsePadding = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = "Hà nội"
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 17.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(2.083333!, 403.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(185.3332!, 25.08334!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Year of graduation:"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel9.Visible = False
        '
        'Ten_he_en
        '
        Me.Ten_he_en.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Ten_he_en.LocationFloat = New DevExpress.Utils.PointFloat(187.4165!, 475.0!)
        Me.Ten_he_en.Name = "Ten_he_en"
        Me.Ten_he_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_he_en.SizeF = New System.Drawing.SizeF(264.6668!, 25.08334!)
        Me.Ten_he_en.StylePriority.UseFont = False
        Me.Ten_he_en.StylePriority.UseTextAlignment = False
        Me.Ten_he_en.Text = "Regular"
        Me.Ten_he_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Nganh_dao_tao_en
        '
        Me.Nganh_dao_tao_en.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Nganh_dao_tao_en.LocationFloat = New DevExpress.Utils.PointFloat(93.87468!, 225.0!)
        Me.Nganh_dao_tao_en.Name = "Nganh_dao_tao_en"
        Me.Nganh_dao_tao_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nganh_dao_tao_en.SizeF = New System.Drawing.SizeF(264.6668!, 25.08333!)
        Me.Nganh_dao_tao_en.StylePriority.UseFont = False
        Me.Nganh_dao_tao_en.StylePriority.UseTextAlignment = False
        Me.Nganh_dao_tao_en.Text = "FINANCE - BANKING"
        Me.Nganh_dao_tao_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'So_vao_so
        '
        Me.So_vao_so.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.So_vao_so.LocationFloat = New DevExpress.Utils.PointFloat(726.0!, 684.0!)
        Me.So_vao_so.Name = "So_vao_so"
        Me.So_vao_so.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_vao_so.SizeF = New System.Drawing.SizeF(151.0649!, 25.08331!)
        Me.So_vao_so.StylePriority.UseFont = False
        Me.So_vao_so.StylePriority.UseTextAlignment = False
        Me.So_vao_so.Text = "B01-01- 0022"
        Me.So_vao_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(557.1246!, 369.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(177.9167!, 25.08334!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Ngày sinh:"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel18.Visible = False
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.08337!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(466.9999!, 25.08331!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "SAMPLE ACADEMY"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(55.66661!, 654.2499!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(143.5!, 25.08334!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "Serial number:  A"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel27.Visible = False
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(557.1246!, 331.9999!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(68.48004!, 25.08334!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Cho:"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel17.Visible = False
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(2.083333!, 476.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(185.3332!, 25.08334!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Mode of study:"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel11.Visible = False
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(569.5421!, 72.00003!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(466.9998!, 25.08332!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "HIỆU TRƯỞNG"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Nam_en, Me.Ngay_en, Me.Thang_en, Me.Tieu_de_noi_ky_en, Me.Nam_tot_nghiep, Me.Nam_tot_nghiep_en, Me.Nam, Me.Thang, Me.Ngay, Me.XrPageBreak1, Me.XrLabel15, Me.XrLabel16, Me.XrLabel4, Me.XrLabel1, Me.XrLabel3, Me.Nganh_dao_tao, Me.XrLabel12, Me.Hinh_thuc, Me.Xep_loai, Me.Ngay_sinh, Me.Ten, Me.XrLabel21, Me.XrLabel20, Me.XrLabel18, Me.XrLabel17, Me.Ten_he_en, Me.Xep_loai_en, Me.Nganh_dao_tao_en, Me.Ngay_sinh_en, Me.Ten_en, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel2, Me.XrLabel5, Me.XrLabel6, Me.XrLabel14, Me.XrLabel13, Me.So_bang_en, Me.XrLabel30, Me.XrLabel27, Me.So_vao_so_en, Me.Tieu_de_chuc_danh4, Me.Tieu_de_noi_ky, Me.XrLabel28, Me.XrLabel29, Me.Tieu_de_nguoi_ky4, Me.So_bang, Me.So_vao_so})
        Me.Detail.HeightF = 720.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Nam_en
        '
        Me.Nam_en.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nam_en.LocationFloat = New DevExpress.Utils.PointFloat(124.7214!, 519.0!)
        Me.Nam_en.Name = "Nam_en"
        Me.Nam_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nam_en.SizeF = New System.Drawing.SizeF(37.69513!, 25.08344!)
        Me.Nam_en.StylePriority.UseFont = False
        Me.Nam_en.StylePriority.UseTextAlignment = False
        Me.Nam_en.Text = "2014"
        Me.Nam_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Nam_en.Visible = False
        '
        'Ngay_en
        '
        Me.Ngay_en.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ngay_en.LocationFloat = New DevExpress.Utils.PointFloat(285.4955!, 517.9999!)
        Me.Ngay_en.Name = "Ngay_en"
        Me.Ngay_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_en.SizeF = New System.Drawing.SizeF(22.0!, 25.08337!)
        Me.Ngay_en.StylePriority.UseFont = False
        Me.Ngay_en.StylePriority.UseTextAlignment = False
        Me.Ngay_en.Text = "08"
        Me.Ngay_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Thang_en
        '
        Me.Thang_en.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thang_en.LocationFloat = New DevExpress.Utils.PointFloat(308.5095!, 517.9999!)
        Me.Thang_en.Name = "Thang_en"
        Me.Thang_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Thang_en.SizeF = New System.Drawing.SizeF(143.5737!, 25.08344!)
        Me.Thang_en.StylePriority.UseFont = False
        Me.Thang_en.StylePriority.UseTextAlignment = False
        Me.Thang_en.Text = "September"
        Me.Thang_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Tieu_de_noi_ky_en
        '
        Me.Tieu_de_noi_ky_en.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tieu_de_noi_ky_en.LocationFloat = New DevExpress.Utils.PointFloat(187.7453!, 517.9999!)
        Me.Tieu_de_noi_ky_en.Name = "Tieu_de_noi_ky_en"
        Me.Tieu_de_noi_ky_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky_en.SizeF = New System.Drawing.SizeF(97.75012!, 25.08337!)
        Me.Tieu_de_noi_ky_en.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky_en.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky_en.Text = "Hanoi"
        Me.Tieu_de_noi_ky_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Nganh_dao_tao
        '
        Me.Nganh_dao_tao.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Nganh_dao_tao.LocationFloat = New DevExpress.Utils.PointFloat(658.1256!, 225.0!)
        Me.Nganh_dao_tao.Name = "Nganh_dao_tao"
        Me.Nganh_dao_tao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nganh_dao_tao.SizeF = New System.Drawing.SizeF(289.8327!, 25.08334!)
        Me.Nganh_dao_tao.StylePriority.UseFont = False
        Me.Nganh_dao_tao.StylePriority.UseTextAlignment = False
        Me.Nganh_dao_tao.Text = "TÀI CHÍNH - NGÂN HÀNG"
        Me.Nganh_dao_tao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(2.083333!, 440.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(185.3332!, 25.08334!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Degree classification:"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel10.Visible = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(559.2916!, 146.4582!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(465.4998!, 33.5!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "cấp"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel5.Visible = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(557.7917!, 180.4582!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(465.4998!, 36.49998!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "BẰNG CỬ NHÂN"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel6.Visible = False
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(753.375!, 542.0!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(292.4166!, 25.08329!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel29
        '
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(556.7916!, 684.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(161.9166!, 25.08336!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Số vào sổ cấp bằng:"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel29.Visible = False
        '
        'rptBangTotNghiep_CuNhan
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(33, 43, 70, 17)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Ngay_sinh_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_bang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xep_loai_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nam As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_vao_so_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents Xep_loai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents Ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nam_tot_nghiep_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Hinh_thuc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_bang_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Thang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nam_tot_nghiep As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_he_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nganh_dao_tao_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_vao_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Nganh_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nam_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Thang_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky_en As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
