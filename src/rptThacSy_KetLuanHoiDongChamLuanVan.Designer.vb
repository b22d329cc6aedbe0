Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptThacSy_KetLuanHoiDongChamLuanVan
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
    'It can be modified using the Report Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptThacSy_KetLuanHoiDongChamLuanVan))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine51 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine52 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrRichText1 = New DevExpress.XtraReports.UI.XRRichText
        Me.XrLine49 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine50 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine37 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine38 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine39 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine40 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine41 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine42 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine43 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine44 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine45 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine46 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine47 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine48 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine31 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine32 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine33 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine34 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine35 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine36 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine25 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine26 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine27 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine28 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine29 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine30 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine19 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine20 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine21 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine22 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine23 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine24 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine15 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine16 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine17 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine18 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.Ten_luan_an_VN = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.Tieu_de_ngay_ky = New DevExpress.XtraReports.UI.XRLabel
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine62 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine63 = New DevExpress.XtraReports.UI.XRLine
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel29, Me.XrLabel28, Me.XrLine51, Me.XrLine52, Me.XrLabel27, Me.XrLabel26, Me.XrLabel25, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrRichText1, Me.XrLine49, Me.XrLine50, Me.XrLine37, Me.XrLine38, Me.XrLine39, Me.XrLine40, Me.XrLine41, Me.XrLine42, Me.XrLine43, Me.XrLine44, Me.XrLine45, Me.XrLine46, Me.XrLine47, Me.XrLine48, Me.XrLine31, Me.XrLine32, Me.XrLine33, Me.XrLine34, Me.XrLine35, Me.XrLine36, Me.XrLine25, Me.XrLine26, Me.XrLine27, Me.XrLine28, Me.XrLine29, Me.XrLine30, Me.XrLabel11, Me.XrLine19, Me.XrLine20, Me.XrLine21, Me.XrLine22, Me.XrLine23, Me.XrLine24, Me.XrLine13, Me.XrLine14, Me.XrLine15, Me.XrLine16, Me.XrLine17, Me.XrLine18, Me.XrLabel10, Me.XrLine7, Me.XrLine8, Me.XrLine9, Me.XrLine10, Me.XrLine11, Me.XrLine12, Me.XrLabel9, Me.XrLabel8, Me.XrLine5, Me.XrLine6, Me.XrLine3, Me.XrLine4, Me.XrLine2, Me.XrLine1, Me.XrLabel7, Me.XrLabel6, Me.XrLabel4, Me.Ten_luan_an_VN, Me.XrLabel2, Me.XrLabel1, Me.Tieu_de_ngay_ky, Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.XrLabel3, Me.XrLabel5, Me.XrLine62, Me.XrLine63})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 2742.667!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Dpi = 100.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(387.9998!, 1966.833!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(253.6667!, 23.00012!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "THƯ KÝ HỘI ĐỒNG"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel28
        '
        Me.XrLabel28.Dpi = 100.0!
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(70.66663!, 1966.833!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(272.5!, 23.0!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "CHỦ TỊCH HỘI ĐỒNG"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine51
        '
        Me.XrLine51.Dpi = 100.0!
        Me.XrLine51.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine51.LineWidth = 2
        Me.XrLine51.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1933.667!)
        Me.XrLine51.Name = "XrLine51"
        Me.XrLine51.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine52
        '
        Me.XrLine52.Dpi = 100.0!
        Me.XrLine52.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine52.LineWidth = 2
        Me.XrLine52.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1910.667!)
        Me.XrLine52.Name = "XrLine52"
        Me.XrLine52.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLabel27
        '
        Me.XrLabel27.Dpi = 100.0!
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 1887.667!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(619.0001!, 23.00012!)
        Me.XrLabel27.Text = "3. Đề nghị: ......................................................................................................"
        '
        'XrLabel26
        '
        Me.XrLabel26.Dpi = 100.0!
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(38.66656!, 1864.667!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(670.3335!, 23.0!)
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "          2. Cơ quan chủ quản, Trường Đào tạo Mẫu cùng các cơ quan có liên qua ngh" & _
            "iên cứu, sử dụng những kết quả của luận văn vào thực tiễn giảng dạy."
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel25
        '
        Me.XrLabel25.Dpi = 100.0!
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(38.33325!, 1841.667!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.NullValueText = ".................................................................................................................................."
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(669.3336!, 23.00012!)
        Me.XrLabel25.Text = "[Ho_ten]"
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 100.0!
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(38.66656!, 1818.667!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(669.0001!, 23.00012!)
        Me.XrLabel24.Text = "          1. Trường Đào tạo Mẫu làm thủ tục cấp bằng thạc sĩ c" & _
            "ho học viên:"
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 100.0!
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(88.99995!, 1795.667!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(620.0001!, 23.0!)
        Me.XrLabel23.Text = "Hội đồng chấm luận văn cao học đề nghị:"
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 100.0!
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(38.33325!, 1772.667!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(670.6669!, 23.00012!)
        Me.XrLabel22.Text = "Căn cứ vào kết quả nghiên cứu mà luận văn đã đạt được"
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 100.0!
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 1749.667!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(619.0002!, 23.00012!)
        Me.XrLabel21.Text = "Điểm trung bình của luận văn là: ............ (bằng chữ..................................)"
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 100.0!
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 1726.666!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(619.0002!, 23.00012!)
        Me.XrLabel20.Text = "Điểm ............. có ...............phiếu"
        '
        'XrLabel19
        '
        Me.XrLabel19.Dpi = 100.0!
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 1703.666!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(620.0001!, 23.0!)
        Me.XrLabel19.Text = "Điểm ............. có ...............phiếu"
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 100.0!
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 1679.667!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(620.0001!, 23.0!)
        Me.XrLabel18.Text = "Điểm ............. có ...............phiếu"
        '
        'XrLabel17
        '
        Me.XrLabel17.Dpi = 100.0!
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 1656.667!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(620.3335!, 23.0!)
        Me.XrLabel17.Text = "Điểm ............. có ...............phiếu"
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 100.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(88.99995!, 1633.667!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(618.6667!, 22.99988!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "Kết quả kiểm phiếu như sau:"
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 100.0!
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(89.66664!, 1610.667!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(619.0001!, 23.0!)
        Me.XrLabel15.Text = "Số phiếu không hợp lệ:.....................phiếu"
        '
        'XrLabel14
        '
        Me.XrLabel14.Dpi = 100.0!
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(89.33329!, 1587.667!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(619.6668!, 23.0!)
        Me.XrLabel14.Text = "Số phiếu hợp lệ :...............................phiếu"
        '
        'XrLabel13
        '
        Me.XrLabel13.Dpi = 100.0!
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(89.33329!, 1564.667!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(619.3334!, 23.0!)
        Me.XrLabel13.Text = "Số phiếu thu về :...............................phiếu"
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 100.0!
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(88.66664!, 1541.666!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(619.0001!, 23.0!)
        Me.XrLabel12.Text = "Số phiếu phát ra:...............................phiếu"
        '
        'XrRichText1
        '
        Me.XrRichText1.Dpi = 100.0!
        Me.XrRichText1.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrRichText1.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 1517.667!)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SerializableRtfString = resources.GetString("XrRichText1.SerializableRtfString")
        Me.XrRichText1.SizeF = New System.Drawing.SizeF(620.0001!, 23.0!)
        Me.XrRichText1.StylePriority.UseFont = False
        '
        'XrLine49
        '
        Me.XrLine49.Dpi = 100.0!
        Me.XrLine49.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine49.LineWidth = 2
        Me.XrLine49.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1494.667!)
        Me.XrLine49.Name = "XrLine49"
        Me.XrLine49.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine50
        '
        Me.XrLine50.Dpi = 100.0!
        Me.XrLine50.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine50.LineWidth = 2
        Me.XrLine50.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1471.667!)
        Me.XrLine50.Name = "XrLine50"
        Me.XrLine50.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine37
        '
        Me.XrLine37.Dpi = 100.0!
        Me.XrLine37.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine37.LineWidth = 2
        Me.XrLine37.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1286.667!)
        Me.XrLine37.Name = "XrLine37"
        Me.XrLine37.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine38
        '
        Me.XrLine38.Dpi = 100.0!
        Me.XrLine38.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine38.LineWidth = 2
        Me.XrLine38.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1309.667!)
        Me.XrLine38.Name = "XrLine38"
        Me.XrLine38.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine39
        '
        Me.XrLine39.Dpi = 100.0!
        Me.XrLine39.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine39.LineWidth = 2
        Me.XrLine39.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1240.667!)
        Me.XrLine39.Name = "XrLine39"
        Me.XrLine39.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine40
        '
        Me.XrLine40.Dpi = 100.0!
        Me.XrLine40.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine40.LineWidth = 2
        Me.XrLine40.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1263.667!)
        Me.XrLine40.Name = "XrLine40"
        Me.XrLine40.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine41
        '
        Me.XrLine41.Dpi = 100.0!
        Me.XrLine41.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine41.LineWidth = 2
        Me.XrLine41.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1217.667!)
        Me.XrLine41.Name = "XrLine41"
        Me.XrLine41.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine42
        '
        Me.XrLine42.Dpi = 100.0!
        Me.XrLine42.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine42.LineWidth = 2
        Me.XrLine42.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1194.667!)
        Me.XrLine42.Name = "XrLine42"
        Me.XrLine42.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine43
        '
        Me.XrLine43.Dpi = 100.0!
        Me.XrLine43.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine43.LineWidth = 2
        Me.XrLine43.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1332.667!)
        Me.XrLine43.Name = "XrLine43"
        Me.XrLine43.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine44
        '
        Me.XrLine44.Dpi = 100.0!
        Me.XrLine44.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine44.LineWidth = 2
        Me.XrLine44.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1356.667!)
        Me.XrLine44.Name = "XrLine44"
        Me.XrLine44.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine45
        '
        Me.XrLine45.Dpi = 100.0!
        Me.XrLine45.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine45.LineWidth = 2
        Me.XrLine45.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1402.667!)
        Me.XrLine45.Name = "XrLine45"
        Me.XrLine45.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine46
        '
        Me.XrLine46.Dpi = 100.0!
        Me.XrLine46.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine46.LineWidth = 2
        Me.XrLine46.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1379.667!)
        Me.XrLine46.Name = "XrLine46"
        Me.XrLine46.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine47
        '
        Me.XrLine47.Dpi = 100.0!
        Me.XrLine47.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine47.LineWidth = 2
        Me.XrLine47.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1448.667!)
        Me.XrLine47.Name = "XrLine47"
        Me.XrLine47.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine48
        '
        Me.XrLine48.Dpi = 100.0!
        Me.XrLine48.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine48.LineWidth = 2
        Me.XrLine48.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1425.667!)
        Me.XrLine48.Name = "XrLine48"
        Me.XrLine48.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine31
        '
        Me.XrLine31.Dpi = 100.0!
        Me.XrLine31.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine31.LineWidth = 2
        Me.XrLine31.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1148.667!)
        Me.XrLine31.Name = "XrLine31"
        Me.XrLine31.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine32
        '
        Me.XrLine32.Dpi = 100.0!
        Me.XrLine32.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine32.LineWidth = 2
        Me.XrLine32.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1171.667!)
        Me.XrLine32.Name = "XrLine32"
        Me.XrLine32.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine33
        '
        Me.XrLine33.Dpi = 100.0!
        Me.XrLine33.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine33.LineWidth = 2
        Me.XrLine33.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1102.666!)
        Me.XrLine33.Name = "XrLine33"
        Me.XrLine33.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine34
        '
        Me.XrLine34.Dpi = 100.0!
        Me.XrLine34.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine34.LineWidth = 2
        Me.XrLine34.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1125.667!)
        Me.XrLine34.Name = "XrLine34"
        Me.XrLine34.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine35
        '
        Me.XrLine35.Dpi = 100.0!
        Me.XrLine35.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine35.LineWidth = 2
        Me.XrLine35.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1079.666!)
        Me.XrLine35.Name = "XrLine35"
        Me.XrLine35.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine36
        '
        Me.XrLine36.Dpi = 100.0!
        Me.XrLine36.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine36.LineWidth = 2
        Me.XrLine36.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1055.667!)
        Me.XrLine36.Name = "XrLine36"
        Me.XrLine36.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine25
        '
        Me.XrLine25.Dpi = 100.0!
        Me.XrLine25.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine25.LineWidth = 2
        Me.XrLine25.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 917.6664!)
        Me.XrLine25.Name = "XrLine25"
        Me.XrLine25.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine26
        '
        Me.XrLine26.Dpi = 100.0!
        Me.XrLine26.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine26.LineWidth = 2
        Me.XrLine26.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 940.6664!)
        Me.XrLine26.Name = "XrLine26"
        Me.XrLine26.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine27
        '
        Me.XrLine27.Dpi = 100.0!
        Me.XrLine27.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine27.LineWidth = 2
        Me.XrLine27.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 986.6665!)
        Me.XrLine27.Name = "XrLine27"
        Me.XrLine27.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine28
        '
        Me.XrLine28.Dpi = 100.0!
        Me.XrLine28.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine28.LineWidth = 2
        Me.XrLine28.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 963.6665!)
        Me.XrLine28.Name = "XrLine28"
        Me.XrLine28.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine29
        '
        Me.XrLine29.Dpi = 100.0!
        Me.XrLine29.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine29.LineWidth = 2
        Me.XrLine29.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1032.667!)
        Me.XrLine29.Name = "XrLine29"
        Me.XrLine29.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine30
        '
        Me.XrLine30.Dpi = 100.0!
        Me.XrLine30.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine30.LineWidth = 2
        Me.XrLine30.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 1009.667!)
        Me.XrLine30.Name = "XrLine30"
        Me.XrLine30.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 100.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 894.6664!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(620.0001!, 23.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "5. Những hạn chế, tồn tại và các nội dung yêu cầu học viên chỉnh sửa:"
        '
        'XrLine19
        '
        Me.XrLine19.Dpi = 100.0!
        Me.XrLine19.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine19.LineWidth = 2
        Me.XrLine19.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 847.6666!)
        Me.XrLine19.Name = "XrLine19"
        Me.XrLine19.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine20
        '
        Me.XrLine20.Dpi = 100.0!
        Me.XrLine20.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine20.LineWidth = 2
        Me.XrLine20.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 870.6666!)
        Me.XrLine20.Name = "XrLine20"
        Me.XrLine20.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine21
        '
        Me.XrLine21.Dpi = 100.0!
        Me.XrLine21.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine21.LineWidth = 2
        Me.XrLine21.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 801.6666!)
        Me.XrLine21.Name = "XrLine21"
        Me.XrLine21.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine22
        '
        Me.XrLine22.Dpi = 100.0!
        Me.XrLine22.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine22.LineWidth = 2
        Me.XrLine22.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 824.6665!)
        Me.XrLine22.Name = "XrLine22"
        Me.XrLine22.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine23
        '
        Me.XrLine23.Dpi = 100.0!
        Me.XrLine23.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine23.LineWidth = 2
        Me.XrLine23.LocationFloat = New DevExpress.Utils.PointFloat(37.99998!, 778.6665!)
        Me.XrLine23.Name = "XrLine23"
        Me.XrLine23.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine24
        '
        Me.XrLine24.Dpi = 100.0!
        Me.XrLine24.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine24.LineWidth = 2
        Me.XrLine24.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 755.6666!)
        Me.XrLine24.Name = "XrLine24"
        Me.XrLine24.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine13
        '
        Me.XrLine13.Dpi = 100.0!
        Me.XrLine13.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine13.LineWidth = 2
        Me.XrLine13.LocationFloat = New DevExpress.Utils.PointFloat(38.33313!, 594.6666!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine14
        '
        Me.XrLine14.Dpi = 100.0!
        Me.XrLine14.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine14.LineWidth = 2
        Me.XrLine14.LocationFloat = New DevExpress.Utils.PointFloat(38.33325!, 617.6666!)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine15
        '
        Me.XrLine15.Dpi = 100.0!
        Me.XrLine15.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine15.LineWidth = 2
        Me.XrLine15.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 663.6665!)
        Me.XrLine15.Name = "XrLine15"
        Me.XrLine15.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine16
        '
        Me.XrLine16.Dpi = 100.0!
        Me.XrLine16.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine16.LineWidth = 2
        Me.XrLine16.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 640.6665!)
        Me.XrLine16.Name = "XrLine16"
        Me.XrLine16.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine17
        '
        Me.XrLine17.Dpi = 100.0!
        Me.XrLine17.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine17.LineWidth = 2
        Me.XrLine17.LocationFloat = New DevExpress.Utils.PointFloat(38.33313!, 709.6665!)
        Me.XrLine17.Name = "XrLine17"
        Me.XrLine17.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine18
        '
        Me.XrLine18.Dpi = 100.0!
        Me.XrLine18.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine18.LineWidth = 2
        Me.XrLine18.LocationFloat = New DevExpress.Utils.PointFloat(38.33313!, 686.6665!)
        Me.XrLine18.Name = "XrLine18"
        Me.XrLine18.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 100.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(88.99987!, 732.6666!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(620.0001!, 23.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "4.  Về hình thức, bố cục, văn phong của luận văn:"
        '
        'XrLine7
        '
        Me.XrLine7.Dpi = 100.0!
        Me.XrLine7.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine7.LineWidth = 2
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(38.33313!, 433.6667!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine8
        '
        Me.XrLine8.Dpi = 100.0!
        Me.XrLine8.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine8.LineWidth = 2
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(38.33325!, 456.6667!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine9
        '
        Me.XrLine9.Dpi = 100.0!
        Me.XrLine9.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine9.LineWidth = 2
        Me.XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 502.6666!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine10
        '
        Me.XrLine10.Dpi = 100.0!
        Me.XrLine10.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine10.LineWidth = 2
        Me.XrLine10.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 479.6666!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine11
        '
        Me.XrLine11.Dpi = 100.0!
        Me.XrLine11.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine11.LineWidth = 2
        Me.XrLine11.LocationFloat = New DevExpress.Utils.PointFloat(38.33313!, 548.6666!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine12
        '
        Me.XrLine12.Dpi = 100.0!
        Me.XrLine12.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine12.LineWidth = 2
        Me.XrLine12.LocationFloat = New DevExpress.Utils.PointFloat(38.33313!, 525.6666!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 100.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(88.99987!, 571.6666!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(620.0001!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "3. Ý nghĩa lý luận và thực tiễn của luận văn:"
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 100.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(88.99995!, 410.6667!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(620.0001!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "2. Về phương pháp nghiên cứu đề tài của tác giả:"
        '
        'XrLine5
        '
        Me.XrLine5.Dpi = 100.0!
        Me.XrLine5.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine5.LineWidth = 2
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(38.33325!, 364.6667!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine6
        '
        Me.XrLine6.Dpi = 100.0!
        Me.XrLine6.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine6.LineWidth = 2
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(38.33325!, 387.6667!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 100.0!
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 318.6667!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine4
        '
        Me.XrLine4.Dpi = 100.0!
        Me.XrLine4.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(37.9999!, 341.6667!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(38.33333!, 295.6668!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(38.33325!, 272.6668!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 100.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 249.6668!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(620.3334!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "1. Về tính cấp thiết của luận văn:"
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 226.6667!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(620.3334!, 23.00003!)
        Me.XrLabel6.Text = "Kết luận như sau:"
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(88.6666!, 203.6667!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(620.3334!, 23.00002!)
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Do học viên: [Ho_ten], Lớp: [Ten_lop] Khóa: [Khoa_hoc] thực hiện."
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'Ten_luan_an_VN
        '
        Me.Ten_luan_an_VN.Dpi = 100.0!
        Me.Ten_luan_an_VN.LocationFloat = New DevExpress.Utils.PointFloat(38.9999!, 180.6667!)
        Me.Ten_luan_an_VN.Name = "Ten_luan_an_VN"
        Me.Ten_luan_an_VN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_luan_an_VN.SizeF = New System.Drawing.SizeF(670.0002!, 23.00002!)
        Me.Ten_luan_an_VN.StylePriority.UseTextAlignment = False
        Me.Ten_luan_an_VN.Text = "[Ten_de_tai]"
        Me.Ten_luan_an_VN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(88.33326!, 157.6667!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(620.6669!, 23.00002!)
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Hội đồng sau khi họp đánh giá luận văn với đề tài: "
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(38.33325!, 108.1667!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(670.6667!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "KẾT LUẬN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CỦA HỘI ĐỒNG ĐÁNH GIÁ LUẬN VĂN CAO HỌC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ngay_ky
        '
        Me.Tieu_de_ngay_ky.Dpi = 100.0!
        Me.Tieu_de_ngay_ky.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ky.LocationFloat = New DevExpress.Utils.PointFloat(386.3333!, 62.66668!)
        Me.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ky.SizeF = New System.Drawing.SizeF(321.3334!, 23.0!)
        Me.Tieu_de_ngay_ky.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ky.Text = "Hà Nội, ngày      tháng       năm"
        Me.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(347.6665!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "CƠ QUAN CHỦ QUẢN"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 22.99996!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(347.6665!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "TRƯỜNG ĐÀO TẠO MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(347.6665!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(379.3335!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "CỘNG HOÀ XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(347.6665!, 22.99993!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(379.0002!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine62
        '
        Me.XrLine62.Dpi = 100.0!
        Me.XrLine62.LocationFloat = New DevExpress.Utils.PointFloat(114.9312!, 45.99996!)
        Me.XrLine62.Name = "XrLine62"
        Me.XrLine62.SizeF = New System.Drawing.SizeF(125.0!, 2.0!)
        '
        'XrLine63
        '
        Me.XrLine63.Dpi = 100.0!
        Me.XrLine63.LocationFloat = New DevExpress.Utils.PointFloat(453.0001!, 45.99997!)
        Me.XrLine63.Name = "XrLine63"
        Me.XrLine63.SizeF = New System.Drawing.SizeF(168.3333!, 2.0!)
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
        'rptThacSy_KetLuanHoiDongChamLuanVan
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 78, 78)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine62 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine63 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine51 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine52 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRichText1 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLine49 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine50 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine37 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine38 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine39 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine40 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine41 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine42 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine43 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine44 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine45 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine46 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine47 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine48 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine31 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine32 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine33 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine34 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine35 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine36 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine25 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine26 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine27 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine28 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine29 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine30 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine19 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine20 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine21 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine22 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine23 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine24 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine15 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine16 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine17 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine18 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_luan_an_VN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ky As DevExpress.XtraReports.UI.XRLabel

End Class
End Namespace
