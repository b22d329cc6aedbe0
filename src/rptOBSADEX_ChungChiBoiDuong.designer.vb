Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class rptOBSADEX_ChungChiBoiDuong
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Co_quan_cong_tac = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chuyen_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tu_ngay = New DevExpress.XtraReports.UI.XRLabel()
        Me.Den_ngay = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ki = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_hieu = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_vao_so = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.XrLabel3, Me.Ho_ten, Me.Ngay_sinh, Me.XrLabel4, Me.Co_quan_cong_tac, Me.XrLabel7, Me.XrLabel11, Me.Chuyen_nganh, Me.Tu_ngay, Me.Den_ngay, Me.Tieu_de_ngay_ki, Me.Tieu_de_chuc_danh4, Me.Tieu_de_nguoi_ki4, Me.So_hieu, Me.So_vao_so, Me.XrLabel20, Me.XrLabel23, Me.XrPageBreak1})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 582.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Dpi = 100.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 204.8913!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(118.0!, 157.0!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(329.1732!, 199.8912!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(159.6727!, 23.0!)
        Me.XrLabel3.Text = "Chứng nhận: Ông (Bà)"
        '
        'Ho_ten
        '
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(488.8459!, 199.8912!)
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten.SizeF = New System.Drawing.SizeF(305.4873!, 22.99995!)
        Me.Ho_ten.Text = "TRẦN QUỐC BẢO"
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(424.9926!, 228.8913!)
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(282.7731!, 22.99994!)
        Me.Ngay_sinh.Text = "03/12/1998"
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(329.8505!, 228.8912!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(95.14203!, 23.0!)
        Me.XrLabel4.Text = "Sinh ngày:"
        '
        'Co_quan_cong_tac
        '
        Me.Co_quan_cong_tac.Dpi = 100.0!
        Me.Co_quan_cong_tac.LocationFloat = New DevExpress.Utils.PointFloat(445.919!, 256.2245!)
        Me.Co_quan_cong_tac.Name = "Co_quan_cong_tac"
        Me.Co_quan_cong_tac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Co_quan_cong_tac.SizeF = New System.Drawing.SizeF(348.4142!, 22.99995!)
        Me.Co_quan_cong_tac.Text = "Toà án nhân dân quận Đống Đa, thanh phố  Hà Nội"
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 100.0!
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(328.8505!, 256.2245!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(117.0685!, 22.99999!)
        Me.XrLabel7.Text = "Đơn vị công tác:"
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 100.0!
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(328.3398!, 285.2245!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(194.8544!, 22.99999!)
        Me.XrLabel11.Text = "Đã hoàn thành chương trình"
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.Dpi = 100.0!
        Me.Chuyen_nganh.LocationFloat = New DevExpress.Utils.PointFloat(523.1942!, 285.2245!)
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        Me.Chuyen_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chuyen_nganh.SizeF = New System.Drawing.SizeF(271.139!, 22.99994!)
        Me.Chuyen_nganh.Text = "[LOAI_CHUNG_CHI]"
        '
        'Tu_ngay
        '
        Me.Tu_ngay.Dpi = 100.0!
        Me.Tu_ngay.LocationFloat = New DevExpress.Utils.PointFloat(328.934!, 314.2245!)
        Me.Tu_ngay.Name = "Tu_ngay"
        Me.Tu_ngay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tu_ngay.SizeF = New System.Drawing.SizeF(389.3773!, 23.0!)
        Me.Tu_ngay.Text = "Từ ngày 24 tháng 10 năm 2023"
        '
        'Den_ngay
        '
        Me.Den_ngay.Dpi = 100.0!
        Me.Den_ngay.LocationFloat = New DevExpress.Utils.PointFloat(329.0172!, 343.6948!)
        Me.Den_ngay.Name = "Den_ngay"
        Me.Den_ngay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Den_ngay.SizeF = New System.Drawing.SizeF(389.3773!, 23.0!)
        Me.Den_ngay.Text = "Đến ngày 24 tháng 10 năm 2023"
        '
        'Tieu_de_ngay_ki
        '
        Me.Tieu_de_ngay_ki.Dpi = 100.0!
        Me.Tieu_de_ngay_ki.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ki.LocationFloat = New DevExpress.Utils.PointFloat(466.2705!, 406.8488!)
        Me.Tieu_de_ngay_ki.Name = "Tieu_de_ngay_ki"
        Me.Tieu_de_ngay_ki.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ki.SizeF = New System.Drawing.SizeF(327.8961!, 22.99997!)
        Me.Tieu_de_ngay_ki.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ki.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ki.Text = "Hà Nội, ngày 25 tháng 01 năm 2024"
        Me.Tieu_de_ngay_ki.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Dpi = 100.0!
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(465.9847!, 431.8488!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(328.1819!, 23.0!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "GIÁM ĐỐC"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki4
        '
        Me.Tieu_de_nguoi_ki4.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki4.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki4.LocationFloat = New DevExpress.Utils.PointFloat(465.9846!, 539.9448!)
        Me.Tieu_de_nguoi_ki4.Name = "Tieu_de_nguoi_ki4"
        Me.Tieu_de_nguoi_ki4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki4.SizeF = New System.Drawing.SizeF(328.1819!, 23.0!)
        Me.Tieu_de_nguoi_ki4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki4.Text = "PSG.TS. Lê Hoàng Nam"
        Me.Tieu_de_nguoi_ki4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'So_hieu
        '
        Me.So_hieu.Dpi = 100.0!
        Me.So_hieu.LocationFloat = New DevExpress.Utils.PointFloat(153.7211!, 507.8334!)
        Me.So_hieu.Name = "So_hieu"
        Me.So_hieu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_hieu.SizeF = New System.Drawing.SizeF(176.5544!, 22.99994!)
        Me.So_hieu.Text = "Số hiệu:"
        '
        'So_vao_so
        '
        Me.So_vao_so.Dpi = 100.0!
        Me.So_vao_so.LocationFloat = New DevExpress.Utils.PointFloat(169.8505!, 530.8334!)
        Me.So_vao_so.Name = "So_vao_so"
        Me.So_vao_so.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_vao_so.SizeF = New System.Drawing.SizeF(160.4249!, 22.99994!)
        Me.So_vao_so.Text = "Số hiệu:"
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 100.0!
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(84.33334!, 507.8334!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(69.38771!, 22.99994!)
        Me.XrLabel20.Text = "Số hiệu:"
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 100.0!
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(84.16667!, 530.8334!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(85.68384!, 22.99994!)
        Me.XrLabel23.Text = "Số vào sổ:"
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Dpi = 100.0!
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 580.0!)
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
        'rptOBSADEX_ChungChiBoiDuong
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(26, 6, 0, 0)
        Me.PageHeight = 583
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A5
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Co_quan_cong_tac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tu_ngay As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Den_ngay As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ki As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_hieu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_vao_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
End Class
End Namespace
