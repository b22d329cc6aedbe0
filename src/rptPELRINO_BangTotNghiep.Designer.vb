Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPELRINO_BangTotNghiep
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Xep_hang = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ki = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ki_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_nganh_EN = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.So_vao_so = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_vao_so_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_sinh_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chuyen_nganh_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Xep_hang_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.f_phai1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chuyen_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Xep_hang, Me.Ngay_sinh, Me.Ho_ten, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.Tieu_de_ngay_ki, Me.Tieu_de_ngay_ki_en, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.Ten_nganh_EN, Me.Ten_nganh, Me.XrPageBreak1, Me.So_vao_so, Me.So_vao_so_en, Me.Ho_ten_en, Me.Ngay_sinh_en, Me.Chuyen_nganh_en, Me.Xep_hang_en, Me.f_phai1, Me.Chuyen_nganh, Me.Tieu_de_nguoi_ki4})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 686.2281!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Xep_hang
        '
        Me.Xep_hang.Dpi = 100.0!
        Me.Xep_hang.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Xep_hang.LocationFloat = New DevExpress.Utils.PointFloat(799.7936!, 381.0262!)
        Me.Xep_hang.Name = "Xep_hang"
        Me.Xep_hang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xep_hang.SizeF = New System.Drawing.SizeF(204.2062!, 25.0!)
        Me.Xep_hang.StylePriority.UseFont = False
        Me.Xep_hang.StylePriority.UseTextAlignment = False
        Me.Xep_hang.Text = "Good"
        Me.Xep_hang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.CanShrink = True
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(681.8941!, 342.0001!)
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(322.1058!, 25.0!)
        Me.Ngay_sinh.StylePriority.UseFont = False
        Me.Ngay_sinh.StylePriority.UseTextAlignment = False
        Me.Ngay_sinh.Text = "December, 02, 2012"
        Me.Ngay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ho_ten
        '
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(640.2997!, 303.6458!)
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 0, 0, 100.0!)
        Me.Ho_ten.SizeF = New System.Drawing.SizeF(363.7001!, 33.49997!)
        Me.Ho_ten.StylePriority.UseFont = False
        Me.Ho_ten.StylePriority.UsePadding = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = "Bà TRẦN THỊ MAI"
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 100.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(583.2291!, 303.6458!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(56.25455!, 33.49997!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UsePadding = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Cho:"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.CanShrink = True
        Me.XrLabel12.Dpi = 100.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(582.2611!, 342.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(99.633!, 25.00003!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Ngày sinh:"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Dpi = 100.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(581.5755!, 381.0262!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(176.4368!, 25.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Hạnh tốt nghiệp:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Tieu_de_ngay_ki
        '
        Me.Tieu_de_ngay_ki.Dpi = 100.0!
        Me.Tieu_de_ngay_ki.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ki.LocationFloat = New DevExpress.Utils.PointFloat(666.7664!, 419.1569!)
        Me.Tieu_de_ngay_ki.Name = "Tieu_de_ngay_ki"
        Me.Tieu_de_ngay_ki.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ki.SizeF = New System.Drawing.SizeF(327.2336!, 27.99997!)
        Me.Tieu_de_ngay_ki.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ki.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ki.Text = "Thai Nguyen, July 18th, 2023"
        Me.Tieu_de_ngay_ki.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ngay_ki_en
        '
        Me.Tieu_de_ngay_ki_en.Dpi = 100.0!
        Me.Tieu_de_ngay_ki_en.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ki_en.LocationFloat = New DevExpress.Utils.PointFloat(135.7288!, 419.1569!)
        Me.Tieu_de_ngay_ki_en.Name = "Tieu_de_ngay_ki_en"
        Me.Tieu_de_ngay_ki_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ki_en.SizeF = New System.Drawing.SizeF(259.2536!, 27.99997!)
        Me.Tieu_de_ngay_ki_en.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ki_en.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ki_en.Text = "Thai Nguyen, July 18th, 2023"
        Me.Tieu_de_ngay_ki_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(6.346422!, 381.0262!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(176.4368!, 25.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Degree classification:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.CanShrink = True
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(7.537045!, 342.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(77.7562!, 25.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Born on:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(8.000001!, 303.6458!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(56.25455!, 33.49997!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Upon: "
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ten_nganh_EN
        '
        Me.Ten_nganh_EN.Dpi = 100.0!
        Me.Ten_nganh_EN.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Ten_nganh_EN.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 231.0!)
        Me.Ten_nganh_EN.Name = "Ten_nganh_EN"
        Me.Ten_nganh_EN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_nganh_EN.SizeF = New System.Drawing.SizeF(469.7928!, 24.99998!)
        Me.Ten_nganh_EN.StylePriority.UseFont = False
        Me.Ten_nganh_EN.StylePriority.UseTextAlignment = False
        Me.Ten_nganh_EN.Text = "ANIMAL SCIENCE"
        Me.Ten_nganh_EN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Ten_nganh
        '
        Me.Ten_nganh.Dpi = 100.0!
        Me.Ten_nganh.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Ten_nganh.LocationFloat = New DevExpress.Utils.PointFloat(552.738!, 231.0!)
        Me.Ten_nganh.Name = "Ten_nganh"
        Me.Ten_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_nganh.SizeF = New System.Drawing.SizeF(451.2617!, 24.99998!)
        Me.Ten_nganh.StylePriority.UseFont = False
        Me.Ten_nganh.StylePriority.UseTextAlignment = False
        Me.Ten_nganh.Text = "CHĂN NUÔI"
        Me.Ten_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Dpi = 100.0!
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 684.2281!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'So_vao_so
        '
        Me.So_vao_so.Dpi = 100.0!
        Me.So_vao_so.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.So_vao_so.LocationFloat = New DevExpress.Utils.PointFloat(783.4918!, 658.1448!)
        Me.So_vao_so.Name = "So_vao_so"
        Me.So_vao_so.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_vao_so.SizeF = New System.Drawing.SizeF(181.0417!, 25.08331!)
        Me.So_vao_so.StylePriority.UseFont = False
        Me.So_vao_so.StylePriority.UseTextAlignment = False
        Me.So_vao_so.Text = "444/b233- 14"
        Me.So_vao_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'So_vao_so_en
        '
        Me.So_vao_so_en.Dpi = 100.0!
        Me.So_vao_so_en.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.So_vao_so_en.LocationFloat = New DevExpress.Utils.PointFloat(147.7287!, 658.1448!)
        Me.So_vao_so_en.Name = "So_vao_so_en"
        Me.So_vao_so_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_vao_so_en.SizeF = New System.Drawing.SizeF(168.5416!, 25.08331!)
        Me.So_vao_so_en.StylePriority.UseFont = False
        Me.So_vao_so_en.StylePriority.UseTextAlignment = False
        Me.So_vao_so_en.Text = "444/b233- 14"
        Me.So_vao_so_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Ho_ten_en
        '
        Me.Ho_ten_en.Dpi = 100.0!
        Me.Ho_ten_en.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Ho_ten_en.LocationFloat = New DevExpress.Utils.PointFloat(64.64329!, 303.6458!)
        Me.Ho_ten_en.Name = "Ho_ten_en"
        Me.Ho_ten_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 0, 0, 100.0!)
        Me.Ho_ten_en.SizeF = New System.Drawing.SizeF(374.5417!, 33.49997!)
        Me.Ho_ten_en.StylePriority.UseFont = False
        Me.Ho_ten_en.StylePriority.UsePadding = False
        Me.Ho_ten_en.StylePriority.UseTextAlignment = False
        Me.Ho_ten_en.Text = "MS. TRAN THI MAI"
        Me.Ho_ten_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ngay_sinh_en
        '
        Me.Ngay_sinh_en.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_sinh_en.CanShrink = True
        Me.Ngay_sinh_en.Dpi = 100.0!
        Me.Ngay_sinh_en.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Ngay_sinh_en.LocationFloat = New DevExpress.Utils.PointFloat(106.2376!, 342.0!)
        Me.Ngay_sinh_en.Name = "Ngay_sinh_en"
        Me.Ngay_sinh_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh_en.SizeF = New System.Drawing.SizeF(351.5!, 25.0!)
        Me.Ngay_sinh_en.StylePriority.UseBackColor = False
        Me.Ngay_sinh_en.StylePriority.UseFont = False
        Me.Ngay_sinh_en.StylePriority.UseTextAlignment = False
        Me.Ngay_sinh_en.Text = "December, 02, 2012"
        Me.Ngay_sinh_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Chuyen_nganh_en
        '
        Me.Chuyen_nganh_en.BorderWidth = 1.0!
        Me.Chuyen_nganh_en.Dpi = 100.0!
        Me.Chuyen_nganh_en.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Chuyen_nganh_en.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 256.0!)
        Me.Chuyen_nganh_en.Name = "Chuyen_nganh_en"
        Me.Chuyen_nganh_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chuyen_nganh_en.SizeF = New System.Drawing.SizeF(469.7928!, 25.0!)
        Me.Chuyen_nganh_en.StylePriority.UseBorderWidth = False
        Me.Chuyen_nganh_en.StylePriority.UseFont = False
        Me.Chuyen_nganh_en.StylePriority.UseTextAlignment = False
        Me.Chuyen_nganh_en.Text = "Major: Animal science and Veterinary medicine"
        Me.Chuyen_nganh_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Xep_hang_en
        '
        Me.Xep_hang_en.Dpi = 100.0!
        Me.Xep_hang_en.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Xep_hang_en.LocationFloat = New DevExpress.Utils.PointFloat(223.7098!, 381.0262!)
        Me.Xep_hang_en.Name = "Xep_hang_en"
        Me.Xep_hang_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xep_hang_en.SizeF = New System.Drawing.SizeF(272.705!, 25.0!)
        Me.Xep_hang_en.StylePriority.UseFont = False
        Me.Xep_hang_en.StylePriority.UseTextAlignment = False
        Me.Xep_hang_en.Text = "Good"
        Me.Xep_hang_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'f_phai1
        '
        Me.f_phai1.Dpi = 100.0!
        Me.f_phai1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.f_phai1.LocationFloat = New DevExpress.Utils.PointFloat(759.4725!, 453.7581!)
        Me.f_phai1.Name = "f_phai1"
        Me.f_phai1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.f_phai1.SizeF = New System.Drawing.SizeF(146.2293!, 30.29169!)
        Me.f_phai1.StylePriority.UseFont = False
        Me.f_phai1.StylePriority.UseTextAlignment = False
        Me.f_phai1.Text = "HIỆU TRƯỞNG"
        Me.f_phai1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.Dpi = 100.0!
        Me.Chuyen_nganh.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Chuyen_nganh.LocationFloat = New DevExpress.Utils.PointFloat(552.7381!, 256.0!)
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        Me.Chuyen_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chuyen_nganh.SizeF = New System.Drawing.SizeF(451.2616!, 25.0!)
        Me.Chuyen_nganh.StylePriority.UseFont = False
        Me.Chuyen_nganh.StylePriority.UseTextAlignment = False
        Me.Chuyen_nganh.Text = "Chuyên ngành: Chăn nuôi thú y "
        Me.Chuyen_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ki4
        '
        Me.Tieu_de_nguoi_ki4.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki4.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Tieu_de_nguoi_ki4.LocationFloat = New DevExpress.Utils.PointFloat(702.2364!, 579.5449!)
        Me.Tieu_de_nguoi_ki4.Name = "Tieu_de_nguoi_ki4"
        Me.Tieu_de_nguoi_ki4.NullValueText = "TS. Lê Văn Minh"
        Me.Tieu_de_nguoi_ki4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki4.SizeF = New System.Drawing.SizeF(266.2568!, 30.29169!)
        Me.Tieu_de_nguoi_ki4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki4.Text = "TS. Lê Văn Minh"
        Me.Tieu_de_nguoi_ki4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 100.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptPELRINO_BangTotNghiep
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 65, 100, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Xep_hang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ki As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ki_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_nganh_EN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents So_vao_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_vao_so_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xep_hang_en As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents f_phai1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki4 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
