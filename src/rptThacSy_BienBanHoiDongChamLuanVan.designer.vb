Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptThacSy_BienBanHoiDongChamLuanVan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptThacSy_BienBanHoiDongChamLuanVan))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLine63 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine62 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine52 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine53 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine54 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine55 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine56 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine57 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine58 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine59 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine60 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine61 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine51 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine43 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine44 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine45 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine46 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine47 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine48 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine49 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine50 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine35 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine36 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine37 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine38 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine39 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine40 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine41 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine42 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine34 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine33 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine25 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine26 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine27 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine28 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine29 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine30 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine31 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine32 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine22 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine23 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine24 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine18 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine19 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine20 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine21 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine15 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine16 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine17 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_de_tai = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_qd = New DevExpress.XtraReports.UI.XRLabel()
        Me.Thoi_gian_bao_ve = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrSubreport1, Me.XrLine63, Me.XrLine62, Me.XrPageBreak1, Me.XrLabel38, Me.XrLabel43, Me.XrLabel42, Me.XrLabel41, Me.XrLabel40, Me.XrLabel39, Me.XrLabel37, Me.XrLine52, Me.XrLine53, Me.XrLine54, Me.XrLine55, Me.XrLine56, Me.XrLine57, Me.XrLine58, Me.XrLine59, Me.XrLine60, Me.XrLine61, Me.XrLine51, Me.XrLabel36, Me.XrLine43, Me.XrLine44, Me.XrLine45, Me.XrLine46, Me.XrLine47, Me.XrLine48, Me.XrLine49, Me.XrLine50, Me.XrLine35, Me.XrLine36, Me.XrLine37, Me.XrLine38, Me.XrLine39, Me.XrLine40, Me.XrLine41, Me.XrLine42, Me.XrLine34, Me.XrLabel35, Me.XrLine33, Me.XrLabel34, Me.XrLine25, Me.XrLine26, Me.XrLine27, Me.XrLine28, Me.XrLine29, Me.XrLine30, Me.XrLine31, Me.XrLine32, Me.XrLabel33, Me.XrLabel32, Me.XrLine22, Me.XrLine23, Me.XrLine24, Me.XrLine18, Me.XrLine19, Me.XrLine20, Me.XrLine21, Me.XrLine14, Me.XrLine15, Me.XrLine16, Me.XrLine17, Me.XrLine10, Me.XrLine11, Me.XrLine12, Me.XrLine13, Me.XrLine9, Me.XrLabel31, Me.XrLabel30, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrLabel26, Me.XrLabel25, Me.XrLine5, Me.XrLabel24, Me.XrLine6, Me.XrLine7, Me.XrLine8, Me.XrLine4, Me.XrLine3, Me.XrLine2, Me.XrLine1, Me.XrLabel23, Me.XrLabel12, Me.XrLabel11, Me.Ten_de_tai, Me.XrLabel9, Me.So_qd, Me.Thoi_gian_bao_ve, Me.XrLabel6, Me.XrLabel4, Me.XrLabel5, Me.XrLabel3, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 2252.941!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrSubreport1
        '
        Me.XrSubreport1.Dpi = 100.0!
        Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(49.15685!, 280.3333!)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.SizeF = New System.Drawing.SizeF(670.1767!, 23.0!)
        '
        'XrLine63
        '
        Me.XrLine63.Dpi = 100.0!
        Me.XrLine63.LocationFloat = New DevExpress.Utils.PointFloat(473.9999!, 46.00001!)
        Me.XrLine63.Name = "XrLine63"
        Me.XrLine63.SizeF = New System.Drawing.SizeF(168.3333!, 2.0!)
        '
        'XrLine62
        '
        Me.XrLine62.Dpi = 100.0!
        Me.XrLine62.LocationFloat = New DevExpress.Utils.PointFloat(125.1665!, 46.00001!)
        Me.XrLine62.Name = "XrLine62"
        Me.XrLine62.SizeF = New System.Drawing.SizeF(125.0!, 2.0!)
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Dpi = 100.0!
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2163.804!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'XrLabel38
        '
        Me.XrLabel38.Dpi = 100.0!
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(46.82327!, 2021.164!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(670.1766!, 22.99976!)
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = resources.GetString("XrLabel38.Text")
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel43
        '
        Me.XrLabel43.Dpi = 100.0!
        Me.XrLabel43.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(425.8333!, 2128.049!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(291.3235!, 22.99976!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        Me.XrLabel43.Text = "THƯ KÝ HỘI ĐỒNG"
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel42
        '
        Me.XrLabel42.Dpi = 100.0!
        Me.XrLabel42.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(46.82327!, 2128.049!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(301.9608!, 22.99976!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.Text = "CHỦ TỊCH HỘI ĐỒNG"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel41
        '
        Me.XrLabel41.Dpi = 100.0!
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(46.82327!, 2090.164!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(670.1766!, 23.0!)
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        Me.XrLabel41.Text = "          Biên bản này đã được các thành viên Hội đồng nhất trí thông qua."
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel40
        '
        Me.XrLabel40.Dpi = 100.0!
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(46.98014!, 2067.164!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(670.0197!, 23.0!)
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "          7. Thư ký Hội đồng công bố kết luận của Hội đồng chấm Luận văn Thạc sĩ.  Buổi họp của Hội đồng chấm Luận văn Cao học kết thúc hồi.........giờ......cùng ngày."
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel39
        '
        Me.XrLabel39.Dpi = 100.0!
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(46.82327!, 2044.164!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(670.1766!, 23.0!)
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = resources.GetString("XrLabel39.Text")
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel37
        '
        Me.XrLabel37.Dpi = 100.0!
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(46.66653!, 1997.165!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(670.4903!, 23.0!)
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "          Chủ tịch hội đồng mời Người hướng dẫn khoa học của Luận văn đọc nhận xét về quá trình thực hiện Luận văn của Học viên (có văn bản kèm theo)."
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLine52
        '
        Me.XrLine52.Dpi = 100.0!
        Me.XrLine52.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine52.LineWidth = 2
        Me.XrLine52.LocationFloat = New DevExpress.Utils.PointFloat(46.99988!, 1765.165!)
        Me.XrLine52.Name = "XrLine52"
        Me.XrLine52.SizeF = New System.Drawing.SizeF(670.3335!, 22.99994!)
        '
        'XrLine53
        '
        Me.XrLine53.Dpi = 100.0!
        Me.XrLine53.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine53.LineWidth = 2
        Me.XrLine53.LocationFloat = New DevExpress.Utils.PointFloat(46.99988!, 1788.165!)
        Me.XrLine53.Name = "XrLine53"
        Me.XrLine53.SizeF = New System.Drawing.SizeF(670.3335!, 23.0!)
        '
        'XrLine54
        '
        Me.XrLine54.Dpi = 100.0!
        Me.XrLine54.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine54.LineWidth = 2
        Me.XrLine54.LocationFloat = New DevExpress.Utils.PointFloat(46.99988!, 1812.165!)
        Me.XrLine54.Name = "XrLine54"
        Me.XrLine54.SizeF = New System.Drawing.SizeF(670.6669!, 22.99994!)
        '
        'XrLine55
        '
        Me.XrLine55.Dpi = 100.0!
        Me.XrLine55.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine55.LineWidth = 2
        Me.XrLine55.LocationFloat = New DevExpress.Utils.PointFloat(46.99988!, 1835.165!)
        Me.XrLine55.Name = "XrLine55"
        Me.XrLine55.SizeF = New System.Drawing.SizeF(670.6669!, 23.0!)
        '
        'XrLine56
        '
        Me.XrLine56.Dpi = 100.0!
        Me.XrLine56.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine56.LineWidth = 2
        Me.XrLine56.LocationFloat = New DevExpress.Utils.PointFloat(46.99988!, 1858.165!)
        Me.XrLine56.Name = "XrLine56"
        Me.XrLine56.SizeF = New System.Drawing.SizeF(670.3336!, 23.0!)
        '
        'XrLine57
        '
        Me.XrLine57.Dpi = 100.0!
        Me.XrLine57.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine57.LineWidth = 2
        Me.XrLine57.LocationFloat = New DevExpress.Utils.PointFloat(46.99988!, 1881.165!)
        Me.XrLine57.Name = "XrLine57"
        Me.XrLine57.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine58
        '
        Me.XrLine58.Dpi = 100.0!
        Me.XrLine58.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine58.LineWidth = 2
        Me.XrLine58.LocationFloat = New DevExpress.Utils.PointFloat(46.99988!, 1905.164!)
        Me.XrLine58.Name = "XrLine58"
        Me.XrLine58.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine59
        '
        Me.XrLine59.Dpi = 100.0!
        Me.XrLine59.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine59.LineWidth = 2
        Me.XrLine59.LocationFloat = New DevExpress.Utils.PointFloat(46.99988!, 1928.165!)
        Me.XrLine59.Name = "XrLine59"
        Me.XrLine59.SizeF = New System.Drawing.SizeF(670.6668!, 23.0!)
        '
        'XrLine60
        '
        Me.XrLine60.Dpi = 100.0!
        Me.XrLine60.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine60.LineWidth = 2
        Me.XrLine60.LocationFloat = New DevExpress.Utils.PointFloat(46.66642!, 1951.165!)
        Me.XrLine60.Name = "XrLine60"
        Me.XrLine60.SizeF = New System.Drawing.SizeF(670.3335!, 22.99994!)
        '
        'XrLine61
        '
        Me.XrLine61.Dpi = 100.0!
        Me.XrLine61.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine61.LineWidth = 2
        Me.XrLine61.LocationFloat = New DevExpress.Utils.PointFloat(46.66642!, 1974.165!)
        Me.XrLine61.Name = "XrLine61"
        Me.XrLine61.SizeF = New System.Drawing.SizeF(670.3335!, 23.0!)
        '
        'XrLine51
        '
        Me.XrLine51.Dpi = 100.0!
        Me.XrLine51.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine51.LineWidth = 2
        Me.XrLine51.LocationFloat = New DevExpress.Utils.PointFloat(512.9115!, 1742.165!)
        Me.XrLine51.Name = "XrLine51"
        Me.XrLine51.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 10, 0, 100.0!)
        Me.XrLine51.SizeF = New System.Drawing.SizeF(204.0884!, 22.99988!)
        Me.XrLine51.StylePriority.UsePadding = False
        '
        'XrLabel36
        '
        Me.XrLabel36.Dpi = 100.0!
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(46.82327!, 1742.165!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(466.0882!, 23.0!)
        Me.XrLabel36.Text = "          Đánh giá của Hội đồng về phần trả lời của Học viên:" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'XrLine43
        '
        Me.XrLine43.Dpi = 100.0!
        Me.XrLine43.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine43.LineWidth = 2
        Me.XrLine43.LocationFloat = New DevExpress.Utils.PointFloat(46.66654!, 1557.165!)
        Me.XrLine43.Name = "XrLine43"
        Me.XrLine43.SizeF = New System.Drawing.SizeF(670.3335!, 22.99994!)
        '
        'XrLine44
        '
        Me.XrLine44.Dpi = 100.0!
        Me.XrLine44.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine44.LineWidth = 2
        Me.XrLine44.LocationFloat = New DevExpress.Utils.PointFloat(46.66654!, 1580.165!)
        Me.XrLine44.Name = "XrLine44"
        Me.XrLine44.SizeF = New System.Drawing.SizeF(670.3335!, 23.0!)
        '
        'XrLine45
        '
        Me.XrLine45.Dpi = 100.0!
        Me.XrLine45.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine45.LineWidth = 2
        Me.XrLine45.LocationFloat = New DevExpress.Utils.PointFloat(46.66654!, 1603.165!)
        Me.XrLine45.Name = "XrLine45"
        Me.XrLine45.SizeF = New System.Drawing.SizeF(670.6669!, 22.99994!)
        '
        'XrLine46
        '
        Me.XrLine46.Dpi = 100.0!
        Me.XrLine46.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine46.LineWidth = 2
        Me.XrLine46.LocationFloat = New DevExpress.Utils.PointFloat(46.66654!, 1626.165!)
        Me.XrLine46.Name = "XrLine46"
        Me.XrLine46.SizeF = New System.Drawing.SizeF(670.6669!, 23.0!)
        '
        'XrLine47
        '
        Me.XrLine47.Dpi = 100.0!
        Me.XrLine47.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine47.LineWidth = 2
        Me.XrLine47.LocationFloat = New DevExpress.Utils.PointFloat(46.66654!, 1649.165!)
        Me.XrLine47.Name = "XrLine47"
        Me.XrLine47.SizeF = New System.Drawing.SizeF(670.3336!, 23.0!)
        '
        'XrLine48
        '
        Me.XrLine48.Dpi = 100.0!
        Me.XrLine48.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine48.LineWidth = 2
        Me.XrLine48.LocationFloat = New DevExpress.Utils.PointFloat(46.66654!, 1672.165!)
        Me.XrLine48.Name = "XrLine48"
        Me.XrLine48.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine49
        '
        Me.XrLine49.Dpi = 100.0!
        Me.XrLine49.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine49.LineWidth = 2
        Me.XrLine49.LocationFloat = New DevExpress.Utils.PointFloat(46.66654!, 1696.165!)
        Me.XrLine49.Name = "XrLine49"
        Me.XrLine49.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine50
        '
        Me.XrLine50.Dpi = 100.0!
        Me.XrLine50.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine50.LineWidth = 2
        Me.XrLine50.LocationFloat = New DevExpress.Utils.PointFloat(46.66654!, 1719.165!)
        Me.XrLine50.Name = "XrLine50"
        Me.XrLine50.SizeF = New System.Drawing.SizeF(670.6668!, 23.0!)
        '
        'XrLine35
        '
        Me.XrLine35.Dpi = 100.0!
        Me.XrLine35.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine35.LineWidth = 2
        Me.XrLine35.LocationFloat = New DevExpress.Utils.PointFloat(47.0!, 1371.166!)
        Me.XrLine35.Name = "XrLine35"
        Me.XrLine35.SizeF = New System.Drawing.SizeF(670.3335!, 22.99994!)
        '
        'XrLine36
        '
        Me.XrLine36.Dpi = 100.0!
        Me.XrLine36.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine36.LineWidth = 2
        Me.XrLine36.LocationFloat = New DevExpress.Utils.PointFloat(47.0!, 1394.166!)
        Me.XrLine36.Name = "XrLine36"
        Me.XrLine36.SizeF = New System.Drawing.SizeF(670.3335!, 23.0!)
        '
        'XrLine37
        '
        Me.XrLine37.Dpi = 100.0!
        Me.XrLine37.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine37.LineWidth = 2
        Me.XrLine37.LocationFloat = New DevExpress.Utils.PointFloat(47.0!, 1418.165!)
        Me.XrLine37.Name = "XrLine37"
        Me.XrLine37.SizeF = New System.Drawing.SizeF(670.6669!, 22.99994!)
        '
        'XrLine38
        '
        Me.XrLine38.Dpi = 100.0!
        Me.XrLine38.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine38.LineWidth = 2
        Me.XrLine38.LocationFloat = New DevExpress.Utils.PointFloat(47.0!, 1441.165!)
        Me.XrLine38.Name = "XrLine38"
        Me.XrLine38.SizeF = New System.Drawing.SizeF(670.6669!, 23.0!)
        '
        'XrLine39
        '
        Me.XrLine39.Dpi = 100.0!
        Me.XrLine39.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine39.LineWidth = 2
        Me.XrLine39.LocationFloat = New DevExpress.Utils.PointFloat(47.0!, 1464.166!)
        Me.XrLine39.Name = "XrLine39"
        Me.XrLine39.SizeF = New System.Drawing.SizeF(670.3336!, 23.0!)
        '
        'XrLine40
        '
        Me.XrLine40.Dpi = 100.0!
        Me.XrLine40.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine40.LineWidth = 2
        Me.XrLine40.LocationFloat = New DevExpress.Utils.PointFloat(47.0!, 1487.166!)
        Me.XrLine40.Name = "XrLine40"
        Me.XrLine40.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine41
        '
        Me.XrLine41.Dpi = 100.0!
        Me.XrLine41.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine41.LineWidth = 2
        Me.XrLine41.LocationFloat = New DevExpress.Utils.PointFloat(47.0!, 1511.165!)
        Me.XrLine41.Name = "XrLine41"
        Me.XrLine41.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine42
        '
        Me.XrLine42.Dpi = 100.0!
        Me.XrLine42.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine42.LineWidth = 2
        Me.XrLine42.LocationFloat = New DevExpress.Utils.PointFloat(47.0!, 1534.165!)
        Me.XrLine42.Name = "XrLine42"
        Me.XrLine42.SizeF = New System.Drawing.SizeF(670.6668!, 23.0!)
        '
        'XrLine34
        '
        Me.XrLine34.Dpi = 100.0!
        Me.XrLine34.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine34.LineWidth = 2
        Me.XrLine34.LocationFloat = New DevExpress.Utils.PointFloat(319.1664!, 1348.166!)
        Me.XrLine34.Name = "XrLine34"
        Me.XrLine34.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 10, 0, 100.0!)
        Me.XrLine34.SizeF = New System.Drawing.SizeF(398.5004!, 22.99988!)
        Me.XrLine34.StylePriority.UsePadding = False
        '
        'XrLabel35
        '
        Me.XrLabel35.Dpi = 100.0!
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(48.0!, 1348.166!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(270.8331!, 23.0!)
        Me.XrLabel35.Text = "          Học viên trả lời các câu hỏi:"
        '
        'XrLine33
        '
        Me.XrLine33.Dpi = 100.0!
        Me.XrLine33.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine33.LineWidth = 2
        Me.XrLine33.LocationFloat = New DevExpress.Utils.PointFloat(143.9929!, 1140.166!)
        Me.XrLine33.Name = "XrLine33"
        Me.XrLine33.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 10, 0, 100.0!)
        Me.XrLine33.SizeF = New System.Drawing.SizeF(574.337!, 22.99988!)
        Me.XrLine33.StylePriority.UsePadding = False
        '
        'XrLabel34
        '
        Me.XrLabel34.Dpi = 100.0!
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(46.66654!, 1140.166!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(97.0!, 23.0!)
        Me.XrLabel34.Text = "câu hỏi sau:"
        '
        'XrLine25
        '
        Me.XrLine25.Dpi = 100.0!
        Me.XrLine25.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine25.LineWidth = 2
        Me.XrLine25.LocationFloat = New DevExpress.Utils.PointFloat(47.66668!, 1163.166!)
        Me.XrLine25.Name = "XrLine25"
        Me.XrLine25.SizeF = New System.Drawing.SizeF(670.3335!, 22.99994!)
        '
        'XrLine26
        '
        Me.XrLine26.Dpi = 100.0!
        Me.XrLine26.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine26.LineWidth = 2
        Me.XrLine26.LocationFloat = New DevExpress.Utils.PointFloat(47.66668!, 1186.166!)
        Me.XrLine26.Name = "XrLine26"
        Me.XrLine26.SizeF = New System.Drawing.SizeF(670.3335!, 23.0!)
        '
        'XrLine27
        '
        Me.XrLine27.Dpi = 100.0!
        Me.XrLine27.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine27.LineWidth = 2
        Me.XrLine27.LocationFloat = New DevExpress.Utils.PointFloat(47.66668!, 1209.166!)
        Me.XrLine27.Name = "XrLine27"
        Me.XrLine27.SizeF = New System.Drawing.SizeF(670.6669!, 22.99994!)
        '
        'XrLine28
        '
        Me.XrLine28.Dpi = 100.0!
        Me.XrLine28.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine28.LineWidth = 2
        Me.XrLine28.LocationFloat = New DevExpress.Utils.PointFloat(47.66668!, 1232.166!)
        Me.XrLine28.Name = "XrLine28"
        Me.XrLine28.SizeF = New System.Drawing.SizeF(670.6669!, 23.0!)
        '
        'XrLine29
        '
        Me.XrLine29.Dpi = 100.0!
        Me.XrLine29.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine29.LineWidth = 2
        Me.XrLine29.LocationFloat = New DevExpress.Utils.PointFloat(47.66668!, 1255.166!)
        Me.XrLine29.Name = "XrLine29"
        Me.XrLine29.SizeF = New System.Drawing.SizeF(670.3336!, 23.0!)
        '
        'XrLine30
        '
        Me.XrLine30.Dpi = 100.0!
        Me.XrLine30.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine30.LineWidth = 2
        Me.XrLine30.LocationFloat = New DevExpress.Utils.PointFloat(47.66668!, 1278.166!)
        Me.XrLine30.Name = "XrLine30"
        Me.XrLine30.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine31
        '
        Me.XrLine31.Dpi = 100.0!
        Me.XrLine31.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine31.LineWidth = 2
        Me.XrLine31.LocationFloat = New DevExpress.Utils.PointFloat(47.66668!, 1302.165!)
        Me.XrLine31.Name = "XrLine31"
        Me.XrLine31.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine32
        '
        Me.XrLine32.Dpi = 100.0!
        Me.XrLine32.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine32.LineWidth = 2
        Me.XrLine32.LocationFloat = New DevExpress.Utils.PointFloat(47.66668!, 1325.166!)
        Me.XrLine32.Name = "XrLine32"
        Me.XrLine32.SizeF = New System.Drawing.SizeF(670.6668!, 23.0!)
        '
        'XrLabel33
        '
        Me.XrLabel33.Dpi = 100.0!
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(47.66658!, 1117.166!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(670.6633!, 23.0!)
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "          Sau khi tổng hợp các câu hỏi, Chủ tịch hội đồng yêu cầu Học viên trả lời các "
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 100.0!
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(47.33319!, 1094.166!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(671.3337!, 23.0!)
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = resources.GetString("XrLabel32.Text")
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLine22
        '
        Me.XrLine22.Dpi = 100.0!
        Me.XrLine22.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine22.LineWidth = 2
        Me.XrLine22.LocationFloat = New DevExpress.Utils.PointFloat(47.66658!, 1071.166!)
        Me.XrLine22.Name = "XrLine22"
        Me.XrLine22.SizeF = New System.Drawing.SizeF(671.667!, 23.0!)
        '
        'XrLine23
        '
        Me.XrLine23.Dpi = 100.0!
        Me.XrLine23.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine23.LineWidth = 2
        Me.XrLine23.LocationFloat = New DevExpress.Utils.PointFloat(47.66658!, 1048.166!)
        Me.XrLine23.Name = "XrLine23"
        Me.XrLine23.SizeF = New System.Drawing.SizeF(671.3336!, 23.0!)
        '
        'XrLine24
        '
        Me.XrLine24.Dpi = 100.0!
        Me.XrLine24.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine24.LineWidth = 2
        Me.XrLine24.LocationFloat = New DevExpress.Utils.PointFloat(47.66658!, 1025.166!)
        Me.XrLine24.Name = "XrLine24"
        Me.XrLine24.SizeF = New System.Drawing.SizeF(671.3336!, 23.0!)
        '
        'XrLine18
        '
        Me.XrLine18.Dpi = 100.0!
        Me.XrLine18.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine18.LineWidth = 2
        Me.XrLine18.LocationFloat = New DevExpress.Utils.PointFloat(47.33325!, 979.1658!)
        Me.XrLine18.Name = "XrLine18"
        Me.XrLine18.SizeF = New System.Drawing.SizeF(672.6672!, 23.0!)
        '
        'XrLine19
        '
        Me.XrLine19.Dpi = 100.0!
        Me.XrLine19.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine19.LineWidth = 2
        Me.XrLine19.LocationFloat = New DevExpress.Utils.PointFloat(47.66668!, 955.8328!)
        Me.XrLine19.Name = "XrLine19"
        Me.XrLine19.SizeF = New System.Drawing.SizeF(671.0!, 23.0!)
        '
        'XrLine20
        '
        Me.XrLine20.Dpi = 100.0!
        Me.XrLine20.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine20.LineWidth = 2
        Me.XrLine20.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 932.8328!)
        Me.XrLine20.Name = "XrLine20"
        Me.XrLine20.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine21
        '
        Me.XrLine21.Dpi = 100.0!
        Me.XrLine21.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine21.LineWidth = 2
        Me.XrLine21.LocationFloat = New DevExpress.Utils.PointFloat(47.66658!, 1002.166!)
        Me.XrLine21.Name = "XrLine21"
        Me.XrLine21.SizeF = New System.Drawing.SizeF(671.667!, 23.0!)
        '
        'XrLine14
        '
        Me.XrLine14.Dpi = 100.0!
        Me.XrLine14.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine14.LineWidth = 2
        Me.XrLine14.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 886.8324!)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine15
        '
        Me.XrLine15.Dpi = 100.0!
        Me.XrLine15.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine15.LineWidth = 2
        Me.XrLine15.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 863.8326!)
        Me.XrLine15.Name = "XrLine15"
        Me.XrLine15.SizeF = New System.Drawing.SizeF(671.0003!, 22.99994!)
        '
        'XrLine16
        '
        Me.XrLine16.Dpi = 100.0!
        Me.XrLine16.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine16.LineWidth = 2
        Me.XrLine16.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 840.8326!)
        Me.XrLine16.Name = "XrLine16"
        Me.XrLine16.SizeF = New System.Drawing.SizeF(670.3336!, 23.0!)
        '
        'XrLine17
        '
        Me.XrLine17.Dpi = 100.0!
        Me.XrLine17.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine17.LineWidth = 2
        Me.XrLine17.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 909.8324!)
        Me.XrLine17.Name = "XrLine17"
        Me.XrLine17.SizeF = New System.Drawing.SizeF(670.6668!, 23.0!)
        '
        'XrLine10
        '
        Me.XrLine10.Dpi = 100.0!
        Me.XrLine10.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine10.LineWidth = 2
        Me.XrLine10.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 794.8326!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(670.6669!, 22.99994!)
        '
        'XrLine11
        '
        Me.XrLine11.Dpi = 100.0!
        Me.XrLine11.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine11.LineWidth = 2
        Me.XrLine11.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 771.8328!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(670.3335!, 23.0!)
        '
        'XrLine12
        '
        Me.XrLine12.Dpi = 100.0!
        Me.XrLine12.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine12.LineWidth = 2
        Me.XrLine12.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 748.8329!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(670.3335!, 22.99994!)
        '
        'XrLine13
        '
        Me.XrLine13.Dpi = 100.0!
        Me.XrLine13.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine13.LineWidth = 2
        Me.XrLine13.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 817.8326!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(670.6669!, 23.0!)
        '
        'XrLine9
        '
        Me.XrLine9.Dpi = 100.0!
        Me.XrLine9.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine9.LineWidth = 2
        Me.XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(47.99995!, 679.8329!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(671.3337!, 23.0!)
        '
        'XrLabel31
        '
        Me.XrLabel31.Dpi = 100.0!
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 725.8329!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(670.6668!, 23.0!)
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "          6. Các phản biện nhận xét, đánh giá đối với Luận văn (có văn bản kèm theo):" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel30
        '
        Me.XrLabel30.Dpi = 100.0!
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(48.0!, 702.8329!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(671.0001!, 22.99994!)
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "          5. Học viên: …………………………… trình bày tóm tắt nội dung Luận văn"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel29
        '
        Me.XrLabel29.Dpi = 100.0!
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(47.99995!, 622.6663!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(670.6667!, 57.16663!)
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "          4. Các thành viên Hội đồng và những người tham dự nêu ý kiến thắc mắc về lý lịch khoa học, quá trình đào tạo của Học viên:..............................................................."
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel28
        '
        Me.XrLabel28.Dpi = 100.0!
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 599.6664!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(669.6667!, 22.99994!)
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "          3. …………………………….., Thư ký Hội đồng công bố lí lịch khoa học và các điều kiện khác liên quan đến thủ tục bảo vệ Luận văn của Học viên."
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel27
        '
        Me.XrLabel27.Dpi = 100.0!
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 576.6664!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(669.6667!, 22.99994!)
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "          2. ……………………………., Chủ tịch Hội đồng công bố Danh sách các thành viên có mặt, các điều kiện chuẩn bị cho Hội đồng làm việc, công bố điều kiện để bảo vệ luận văn."
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel26
        '
        Me.XrLabel26.Dpi = 100.0!
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 553.6665!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(669.6667!, 22.99994!)
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "          1. ……………………………, đại diện Cơ sở đào tạo tuyên bố lý do, đọc Quyết định thành lập Hội đồng chấm Luận văn cao học của Giám đốc Trường Đào tạo Mẫu"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel25
        '
        Me.XrLabel25.Dpi = 100.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 517.3331!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(669.6669!, 23.0!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "NỘI DUNG"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine5
        '
        Me.XrLine5.Dpi = 100.0!
        Me.XrLine5.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine5.LineWidth = 2
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 492.3331!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(670.0001!, 23.0!)
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 100.0!
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(48.33333!, 400.3332!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(670.3334!, 23.00003!)
        Me.XrLabel24.Text = "Khách mời tham dự buổi bảo vệ:"
        '
        'XrLine6
        '
        Me.XrLine6.Dpi = 100.0!
        Me.XrLine6.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine6.LineWidth = 2
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(48.99998!, 423.3332!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(669.6667!, 22.99997!)
        '
        'XrLine7
        '
        Me.XrLine7.Dpi = 100.0!
        Me.XrLine7.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine7.LineWidth = 2
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(48.99998!, 446.3332!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(669.6667!, 22.99997!)
        '
        'XrLine8
        '
        Me.XrLine8.Dpi = 100.0!
        Me.XrLine8.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine8.LineWidth = 2
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(48.99998!, 469.3331!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(670.0001!, 23.0!)
        '
        'XrLine4
        '
        Me.XrLine4.Dpi = 100.0!
        Me.XrLine4.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 377.3332!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(670.0001!, 23.0!)
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 100.0!
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 354.3332!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(669.6667!, 22.99997!)
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 331.3333!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(669.6667!, 22.99997!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(225.8333!, 308.3332!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 10, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(492.8336!, 23.0!)
        Me.XrLine1.StylePriority.UsePadding = False
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 100.0!
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(48.66666!, 308.3333!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(177.1666!, 23.0!)
        Me.XrLabel23.Text = "Thành viên vắng mặt:"
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 100.0!
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 254.3333!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(670.0001!, 23.0!)
        Me.XrLabel12.Text = "Thành viên của Hội đồng gồm có:"
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 100.0!
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 231.3333!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(670.0001!, 23.0!)
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "do học viên: [Ho_ten], khoá [Khoa_hoc] thực hiện."
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'Ten_de_tai
        '
        Me.Ten_de_tai.Dpi = 100.0!
        Me.Ten_de_tai.LocationFloat = New DevExpress.Utils.PointFloat(49.49018!, 208.3333!)
        Me.Ten_de_tai.Multiline = True
        Me.Ten_de_tai.Name = "Ten_de_tai"
        Me.Ten_de_tai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_de_tai.SizeF = New System.Drawing.SizeF(669.8434!, 23.00002!)
        Me.Ten_de_tai.StylePriority.UseTextAlignment = False
        Me.Ten_de_tai.Text = "[Ten_de_tai]"
        Me.Ten_de_tai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 100.0!
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 185.3333!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(670.0001!, 23.0!)
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Trường Đào tạo Mẫu, đã tiến hành họp chấm luận văn, với đề tài:"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'So_qd
        '
        Me.So_qd.Dpi = 100.0!
        Me.So_qd.LocationFloat = New DevExpress.Utils.PointFloat(48.99999!, 162.3333!)
        Me.So_qd.Name = "So_qd"
        Me.So_qd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_qd.SizeF = New System.Drawing.SizeF(669.6669!, 23.0!)
        Me.So_qd.StylePriority.UseTextAlignment = False
        Me.So_qd.Text = resources.GetString("So_qd.Text")
        Me.So_qd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'Thoi_gian_bao_ve
        '
        Me.Thoi_gian_bao_ve.Dpi = 100.0!
        Me.Thoi_gian_bao_ve.LocationFloat = New DevExpress.Utils.PointFloat(98.16673!, 139.3333!)
        Me.Thoi_gian_bao_ve.Name = "Thoi_gian_bao_ve"
        Me.Thoi_gian_bao_ve.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Thoi_gian_bao_ve.SizeF = New System.Drawing.SizeF(620.5001!, 23.0!)
        Me.Thoi_gian_bao_ve.StylePriority.UseTextAlignment = False
        Me.Thoi_gian_bao_ve.Text = "Hôm nay, ngày     tháng    năm 20       , vào hồi........giờ........ phút…......"
        Me.Thoi_gian_bao_ve.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(49.33332!, 99.00002!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(669.3334!, 23.00001!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "HỌP HỘI ĐỒNG CHẤM LUẬN VĂN THẠC SĨ"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(49.33332!, 76.00001!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(669.6667!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "BIÊN BẢN"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(368.6665!, 23.00001!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(379.0002!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(368.6665!, 0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(379.3335!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "CỘNG HOÀ XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.3333282!, 23.00001!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(368.3332!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "TRƯỜNG ĐÀO TẠO MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.3333282!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(368.3332!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "CƠ QUAN CHỦ QUẢN MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 78.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 78.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptThacSy_BienBanHoiDongChamLuanVan
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Margins = New System.Drawing.Printing.Margins(42, 37, 78, 78)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents So_qd As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Thoi_gian_bao_ve As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_de_tai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine52 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine53 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine54 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine55 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine56 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine57 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine58 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine59 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine60 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine61 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine51 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine43 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine44 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine45 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine46 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine47 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine48 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine49 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine50 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine35 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine36 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine37 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine38 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine39 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine40 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine41 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine42 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine34 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine33 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine25 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine26 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine27 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine28 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine29 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine30 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine31 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine32 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine22 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine23 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine24 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine18 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine19 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine20 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine21 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine15 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine16 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine17 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents XrLine63 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine62 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
End Class
End Namespace
