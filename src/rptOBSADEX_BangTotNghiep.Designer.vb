Imports DevExpress.XtraReports.UI

Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptOBSADEX_BangTotNghiep
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nam = New DevExpress.XtraReports.UI.XRLabel()
        Me.Thang = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_vao_so = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_Hieu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_vao_so_En = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_sinh_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Xep_loai_en = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten_En = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Xep_loai = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_chuc_danh3, Me.Tieu_de_chuc_danh4, Me.Ngay_en, Me.Nam, Me.Thang, Me.Ngay, Me.So_vao_so, Me.So_Hieu, Me.Tieu_de_nguoi_ki4, Me.XrLabel29, Me.XrLabel28, Me.So_vao_so_En, Me.XrLabel30, Me.Ho_ten, Me.Ngay_sinh_en, Me.Xep_loai_en, Me.Ho_ten_En, Me.Ngay_sinh, Me.Xep_loai, Me.XrPageBreak1})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 827.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.Dpi = 100.0!
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(818.5834!, 600.3751!)
        Me.Tieu_de_chuc_danh3.Multiline = True
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(292.4166!, 25.08329!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.Text = "GIÁM ĐỐC"
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Dpi = 100.0!
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(818.5834!, 575.2917!)
        Me.Tieu_de_chuc_danh4.Multiline = True
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(292.4166!, 25.08329!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "GIÁM ĐỐC"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Ngay_en
        '
        Me.Ngay_en.Dpi = 100.0!
        Me.Ngay_en.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Ngay_en.LocationFloat = New DevExpress.Utils.PointFloat(339.3817!, 550.2084!)
        Me.Ngay_en.Name = "Ngay_en"
        Me.Ngay_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_en.SizeF = New System.Drawing.SizeF(196.3265!, 25.08331!)
        Me.Ngay_en.StylePriority.UseFont = False
        Me.Ngay_en.StylePriority.UseTextAlignment = False
        Me.Ngay_en.Text = "12"
        Me.Ngay_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Nam
        '
        Me.Nam.Dpi = 100.0!
        Me.Nam.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Italic)
        Me.Nam.LocationFloat = New DevExpress.Utils.PointFloat(1007.458!, 550.2084!)
        Me.Nam.Name = "Nam"
        Me.Nam.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nam.SizeF = New System.Drawing.SizeF(50.91675!, 25.08331!)
        Me.Nam.StylePriority.UseFont = False
        Me.Nam.StylePriority.UseTextAlignment = False
        Me.Nam.Text = "1998"
        Me.Nam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Thang
        '
        Me.Thang.Dpi = 100.0!
        Me.Thang.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Italic)
        Me.Thang.LocationFloat = New DevExpress.Utils.PointFloat(933.429!, 550.2084!)
        Me.Thang.Name = "Thang"
        Me.Thang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Thang.SizeF = New System.Drawing.SizeF(40.07068!, 25.08331!)
        Me.Thang.StylePriority.UseFont = False
        Me.Thang.StylePriority.UseTextAlignment = False
        Me.Thang.Text = "12"
        Me.Thang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Ngay
        '
        Me.Ngay.Dpi = 100.0!
        Me.Ngay.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Italic)
        Me.Ngay.LocationFloat = New DevExpress.Utils.PointFloat(855.4881!, 550.2084!)
        Me.Ngay.Name = "Ngay"
        Me.Ngay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay.SizeF = New System.Drawing.SizeF(41.6604!, 25.08331!)
        Me.Ngay.StylePriority.UseFont = False
        Me.Ngay.StylePriority.UseTextAlignment = False
        Me.Ngay.Text = "03"
        Me.Ngay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'So_vao_so
        '
        Me.So_vao_so.Dpi = 100.0!
        Me.So_vao_so.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.So_vao_so.LocationFloat = New DevExpress.Utils.PointFloat(826.4881!, 749.4587!)
        Me.So_vao_so.Name = "So_vao_so"
        Me.So_vao_so.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_vao_so.SizeF = New System.Drawing.SizeF(308.2739!, 25.08331!)
        Me.So_vao_so.StylePriority.UseFont = False
        Me.So_vao_so.StylePriority.UseTextAlignment = False
        Me.So_vao_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'So_Hieu
        '
        Me.So_Hieu.Dpi = 100.0!
        Me.So_Hieu.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.So_Hieu.LocationFloat = New DevExpress.Utils.PointFloat(703.4167!, 724.3751!)
        Me.So_Hieu.Name = "So_Hieu"
        Me.So_Hieu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_Hieu.SizeF = New System.Drawing.SizeF(431.3453!, 25.08331!)
        Me.So_Hieu.StylePriority.UseFont = False
        Me.So_Hieu.StylePriority.UseTextAlignment = False
        Me.So_Hieu.Text = "000"
        Me.So_Hieu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.So_Hieu.Visible = False
        '
        'Tieu_de_nguoi_ki4
        '
        Me.Tieu_de_nguoi_ki4.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki4.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki4.LocationFloat = New DevExpress.Utils.PointFloat(818.5834!, 699.2918!)
        Me.Tieu_de_nguoi_ki4.Name = "Tieu_de_nguoi_ki4"
        Me.Tieu_de_nguoi_ki4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki4.SizeF = New System.Drawing.SizeF(292.4166!, 25.08329!)
        Me.Tieu_de_nguoi_ki4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki4.Text = "ThS. Lê Hoàng Phúc"
        Me.Tieu_de_nguoi_ki4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel29
        '
        Me.XrLabel29.Dpi = 100.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(611.0!, 749.4585!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(215.4881!, 25.08337!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Số vào sổ gốc cấp văn bằng:"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel29.Visible = False
        '
        'XrLabel28
        '
        Me.XrLabel28.Dpi = 100.0!
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(611.0!, 724.3751!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(92.41669!, 25.08334!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "Số hiệu: "
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel28.Visible = False
        '
        'So_vao_so_En
        '
        Me.So_vao_so_En.Dpi = 100.0!
        Me.So_vao_so_En.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.So_vao_so_En.LocationFloat = New DevExpress.Utils.PointFloat(202.9523!, 749.4586!)
        Me.So_vao_so_En.Name = "So_vao_so_En"
        Me.So_vao_so_En.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_vao_so_En.SizeF = New System.Drawing.SizeF(361.5477!, 25.08325!)
        Me.So_vao_so_En.StylePriority.UseFont = False
        Me.So_vao_so_En.StylePriority.UseTextAlignment = False
        Me.So_vao_so_En.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel30
        '
        Me.XrLabel30.Dpi = 100.0!
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(38.95233!, 749.4585!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(163.9166!, 25.08336!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "Referrence number:"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel30.Visible = False
        '
        'Ho_ten
        '
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(166.845!, 370.2084!)
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten.SizeF = New System.Drawing.SizeF(354.6965!, 25.08331!)
        Me.Ho_ten.StylePriority.UseFont = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = "Pham Quoc Bao"
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ngay_sinh_en
        '
        Me.Ngay_sinh_en.Dpi = 100.0!
        Me.Ngay_sinh_en.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Italic)
        Me.Ngay_sinh_en.LocationFloat = New DevExpress.Utils.PointFloat(184.7023!, 422.9643!)
        Me.Ngay_sinh_en.Name = "Ngay_sinh_en"
        Me.Ngay_sinh_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh_en.SizeF = New System.Drawing.SizeF(264.6668!, 25.08335!)
        Me.Ngay_sinh_en.StylePriority.UseFont = False
        Me.Ngay_sinh_en.StylePriority.UseTextAlignment = False
        Me.Ngay_sinh_en.Text = "December, 02, 2012"
        Me.Ngay_sinh_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Xep_loai_en
        '
        Me.Xep_loai_en.Dpi = 100.0!
        Me.Xep_loai_en.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Italic)
        Me.Xep_loai_en.LocationFloat = New DevExpress.Utils.PointFloat(207.4166!, 474.869!)
        Me.Xep_loai_en.Name = "Xep_loai_en"
        Me.Xep_loai_en.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xep_loai_en.SizeF = New System.Drawing.SizeF(264.6668!, 25.08336!)
        Me.Xep_loai_en.StylePriority.UseFont = False
        Me.Xep_loai_en.StylePriority.UseTextAlignment = False
        Me.Xep_loai_en.Text = "Good"
        Me.Xep_loai_en.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ho_ten_En
        '
        Me.Ho_ten_En.Dpi = 100.0!
        Me.Ho_ten_En.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Ho_ten_En.LocationFloat = New DevExpress.Utils.PointFloat(702.4167!, 370.2084!)
        Me.Ho_ten_En.Name = "Ho_ten_En"
        Me.Ho_ten_En.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten_En.SizeF = New System.Drawing.SizeF(395.1845!, 25.08331!)
        Me.Ho_ten_En.StylePriority.UseFont = False
        Me.Ho_ten_En.StylePriority.UseTextAlignment = False
        Me.Ho_ten_En.Text = "dfdf"
        Me.Ho_ten_En.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Italic)
        Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(736.4886!, 422.9643!)
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(271.0829!, 25.08335!)
        Me.Ngay_sinh.StylePriority.UseFont = False
        Me.Ngay_sinh.StylePriority.UseTextAlignment = False
        Me.Ngay_sinh.Text = "02/ 03/ 1989"
        Me.Ngay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Xep_loai
        '
        Me.Xep_loai.Dpi = 100.0!
        Me.Xep_loai.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Italic)
        Me.Xep_loai.LocationFloat = New DevExpress.Utils.PointFloat(773.9583!, 474.869!)
        Me.Xep_loai.Name = "Xep_loai"
        Me.Xep_loai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xep_loai.SizeF = New System.Drawing.SizeF(233.6132!, 25.08337!)
        Me.Xep_loai.StylePriority.UseFont = False
        Me.Xep_loai.StylePriority.UseTextAlignment = False
        Me.Xep_loai.Text = "Giỏi"
        Me.Xep_loai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Dpi = 100.0!
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 825.0!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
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
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptOBSADEX_BangTotNghiep
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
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
    Friend WithEvents So_vao_so As XRLabel
    Friend WithEvents So_Hieu As XRLabel
    Friend WithEvents Tieu_de_nguoi_ki4 As XRLabel
    Friend WithEvents XrLabel29 As XRLabel
    Friend WithEvents XrLabel28 As XRLabel
    Friend WithEvents So_vao_so_En As XRLabel
    Friend WithEvents XrLabel30 As XRLabel
    Friend WithEvents Ho_ten As XRLabel
    Friend WithEvents Ngay_sinh_en As XRLabel
    Friend WithEvents Xep_loai_en As XRLabel
    Friend WithEvents Ho_ten_En As XRLabel
    Friend WithEvents Ngay_sinh As XRLabel
    Friend WithEvents Xep_loai As XRLabel
    Friend WithEvents XrPageBreak1 As XRPageBreak
    Friend WithEvents Nam As XRLabel
    Friend WithEvents Thang As XRLabel
    Friend WithEvents Ngay As XRLabel
    Friend WithEvents Ngay_en As XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As XRLabel
End Class
End Namespace
