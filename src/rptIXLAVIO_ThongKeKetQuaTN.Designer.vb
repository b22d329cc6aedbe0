Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptIXLAVIO_ThongKeKetQuaTN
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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nien_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SoSVCuoiKhoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SoSVTN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xs = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyleXS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyleKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeTB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLe = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2222 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_sv_cuoi_khoa_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SoSVCuoiKhoa_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SoSVTN_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xs_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyleXS_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeGioi_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kha_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeKha_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TB_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TyLeTB_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TiLe_gr = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_he = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.count = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1124.831!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.Lop, Me.Nien_khoa, Me.SoSVCuoiKhoa, Me.SoSVTN, Me.xs, Me.TyleXS, Me.Gioi, Me.TyLeGioi, Me.Kha, Me.TyleKha, Me.TB, Me.TyLeTB, Me.Tong, Me.TiLe, Me.Ghi_chu})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseBorders = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell29.Summary = XrSummary1
        Me.XrTableCell29.Weight = 0.39213462835724794R
        '
        'Lop
        '
        Me.Lop.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Lop.Dpi = 100.0!
        Me.Lop.Name = "Lop"
        Me.Lop.StylePriority.UseBorders = False
        Me.Lop.Weight = 2.3041638918936873R
        '
        'Nien_khoa
        '
        Me.Nien_khoa.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Nien_khoa.Dpi = 100.0!
        Me.Nien_khoa.Name = "Nien_khoa"
        Me.Nien_khoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Nien_khoa.StylePriority.UseBorders = False
        Me.Nien_khoa.StylePriority.UsePadding = False
        Me.Nien_khoa.StylePriority.UseTextAlignment = False
        Me.Nien_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Nien_khoa.Weight = 0.9367090973532407R
        '
        'SoSVCuoiKhoa
        '
        Me.SoSVCuoiKhoa.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.SoSVCuoiKhoa.Dpi = 100.0!
        Me.SoSVCuoiKhoa.Name = "SoSVCuoiKhoa"
        Me.SoSVCuoiKhoa.StylePriority.UseBorders = False
        Me.SoSVCuoiKhoa.StylePriority.UseTextAlignment = False
        Me.SoSVCuoiKhoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.SoSVCuoiKhoa.Weight = 0.787599406159768R
        '
        'SoSVTN
        '
        Me.SoSVTN.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.SoSVTN.Dpi = 100.0!
        Me.SoSVTN.Name = "SoSVTN"
        Me.SoSVTN.StylePriority.UseBorders = False
        Me.SoSVTN.Weight = 0.7320095000665127R
        '
        'xs
        '
        Me.xs.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.xs.Dpi = 100.0!
        Me.xs.Name = "xs"
        Me.xs.StylePriority.UseBorders = False
        Me.xs.Weight = 0.5164846605218097R
        '
        'TyleXS
        '
        Me.TyleXS.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.TyleXS.Dpi = 100.0!
        Me.TyleXS.Name = "TyleXS"
        Me.TyleXS.StylePriority.UseBorders = False
        Me.TyleXS.Weight = 0.5164810340563264R
        '
        'Gioi
        '
        Me.Gioi.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Gioi.Dpi = 100.0!
        Me.Gioi.Name = "Gioi"
        Me.Gioi.StylePriority.UseBorders = False
        Me.Gioi.Weight = 0.5164824696229884R
        '
        'TyLeGioi
        '
        Me.TyLeGioi.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.TyLeGioi.Dpi = 100.0!
        Me.TyLeGioi.Name = "TyLeGioi"
        Me.TyLeGioi.StylePriority.UseBorders = False
        Me.TyLeGioi.Weight = 0.5164823931279451R
        '
        'Kha
        '
        Me.Kha.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Kha.Dpi = 100.0!
        Me.Kha.Name = "Kha"
        Me.Kha.StylePriority.UseBorders = False
        Me.Kha.Weight = 0.5164824405783602R
        '
        'TyleKha
        '
        Me.TyleKha.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.TyleKha.Dpi = 100.0!
        Me.TyleKha.Name = "TyleKha"
        Me.TyleKha.StylePriority.UseBorders = False
        Me.TyleKha.Weight = 0.5164825812844454R
        '
        'TB
        '
        Me.TB.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.TB.Dpi = 100.0!
        Me.TB.Name = "TB"
        Me.TB.StylePriority.UseBorders = False
        Me.TB.Weight = 0.5164820597091381R
        '
        'TyLeTB
        '
        Me.TyLeTB.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.TyLeTB.Dpi = 100.0!
        Me.TyLeTB.Name = "TyLeTB"
        Me.TyLeTB.StylePriority.UseBorders = False
        Me.TyLeTB.Weight = 0.516482311195017R
        '
        'Tong
        '
        Me.Tong.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Tong.Dpi = 100.0!
        Me.Tong.Name = "Tong"
        Me.Tong.StylePriority.UseBorders = False
        Me.Tong.Weight = 0.5088837439921317R
        '
        'TiLe
        '
        Me.TiLe.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.TiLe.Dpi = 100.0!
        Me.TiLe.Name = "TiLe"
        Me.TiLe.StylePriority.UseBorders = False
        Me.TiLe.Weight = 0.5088838252638451R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.StylePriority.UseBorders = False
        Me.Ghi_chu.Weight = 1.6799593634646097R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 28.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 17.56568!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLine1, Me.Tieu_de1, Me.XrLabel1, Me.XrLabel2, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 115.0242!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(124.731!, 47.99998!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(172.6011!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(770.4708!, 47.99998!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(172.6011!, 2.0!)
        '
        'Tieu_de1
        '
        Me.Tieu_de1.Dpi = 100.0!
        Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.57406!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(1122.175!, 23.00003!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.Text = "BẢNG TỔNG HỢP KẾT QUẢ XÉT TỐT NGHIỆP ĐẠI HỌC HỆ CHÍNH QUY, KHÓA HỌC 2016 - 2022, 2" & _
    "017 - 2022, "
        Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(637.8055!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(439.1944!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(637.8055!, 23.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(438.89!, 25.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.Tieu_de_ten_truong.Multiline = True
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(438.89!, 25.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "EXAMPLE UNIVERSITY"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(439.1944!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "BỘ Y TẾ"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh2222
        '
        Me.Tieu_de_chuc_danh2222.Dpi = 100.0!
        Me.Tieu_de_chuc_danh2222.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2222.LocationFloat = New DevExpress.Utils.PointFloat(779.5295!, 42.20829!)
        Me.Tieu_de_chuc_danh2222.Name = "Tieu_de_chuc_danh2222"
        Me.Tieu_de_chuc_danh2222.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh2222.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2222.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.Tieu_de_chuc_danh2222.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2222.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2222.Text = "TL. HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh2222.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_chuc_danh3, Me.Tieu_de_nguoi_ki3, Me.Noi_ky, Me.Tieu_de_chuc_danh2222})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 220.0859!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.Dpi = 100.0!
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(778.6712!, 65.20831!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(298.0244!, 23.0!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.Text = "TP. ĐÀO TẠO ĐẠI HỌC"
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki3
        '
        Me.Tieu_de_nguoi_ki3.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki3.LocationFloat = New DevExpress.Utils.PointFloat(778.9754!, 181.2942!)
        Me.Tieu_de_nguoi_ki3.Name = "Tieu_de_nguoi_ki3"
        Me.Tieu_de_nguoi_ki3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki3.SizeF = New System.Drawing.SizeF(298.5787!, 23.0!)
        Me.Tieu_de_nguoi_ki3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki3.Text = "Tieu_de_chuc_danh4"
        Me.Tieu_de_nguoi_ki3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Noi_ky
        '
        Me.Noi_ky.Dpi = 100.0!
        Me.Noi_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(769.1142!, 19.2083!)
        Me.Noi_ky.Name = "Noi_ky"
        Me.Noi_ky.NullValueText = "HIỆU TRƯỞNG"
        Me.Noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Noi_ky.SizeF = New System.Drawing.SizeF(307.8857!, 23.0!)
        Me.Noi_ky.StylePriority.UseFont = False
        Me.Noi_ky.StylePriority.UseTextAlignment = False
        Me.Noi_ky.Text = "Đà Nẵng, ngày 20 tháng 12 năm 2021"
        Me.Noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupFooter1.Dpi = 100.0!
        Me.GroupFooter1.HeightF = 25.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1124.956!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.So_sv_cuoi_khoa_group, Me.SoSVCuoiKhoa_gr, Me.SoSVTN_gr, Me.xs_gr, Me.TyleXS_gr, Me.Gioi_gr, Me.TyLeGioi_gr, Me.Kha_gr, Me.TyLeKha_gr, Me.TB_gr, Me.TyLeTB_gr, Me.Tong_group, Me.TiLe_gr, Me.Ghi_chu_group})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.Text = "Tổng"
        Me.XrTableCell10.Weight = 2.6047630965547004R
        '
        'So_sv_cuoi_khoa_group
        '
        Me.So_sv_cuoi_khoa_group.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.So_sv_cuoi_khoa_group.Dpi = 100.0!
        Me.So_sv_cuoi_khoa_group.Name = "So_sv_cuoi_khoa_group"
        Me.So_sv_cuoi_khoa_group.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.So_sv_cuoi_khoa_group.StylePriority.UseBorders = False
        Me.So_sv_cuoi_khoa_group.StylePriority.UsePadding = False
        Me.So_sv_cuoi_khoa_group.StylePriority.UseTextAlignment = False
        Me.So_sv_cuoi_khoa_group.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.So_sv_cuoi_khoa_group.Weight = 0.90619622646219106R
        '
        'SoSVCuoiKhoa_gr
        '
        Me.SoSVCuoiKhoa_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.SoSVCuoiKhoa_gr.Dpi = 100.0!
        Me.SoSVCuoiKhoa_gr.Name = "SoSVCuoiKhoa_gr"
        Me.SoSVCuoiKhoa_gr.StylePriority.UseBorders = False
        Me.SoSVCuoiKhoa_gr.StylePriority.UseTextAlignment = False
        Me.SoSVCuoiKhoa_gr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.SoSVCuoiKhoa_gr.Weight = 0.75957552530486446R
        '
        'SoSVTN_gr
        '
        Me.SoSVTN_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.SoSVTN_gr.Dpi = 100.0!
        Me.SoSVTN_gr.Name = "SoSVTN_gr"
        Me.SoSVTN_gr.StylePriority.UseBorders = False
        Me.SoSVTN_gr.Weight = 0.70715889815352407R
        '
        'xs_gr
        '
        Me.xs_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xs_gr.Dpi = 100.0!
        Me.xs_gr.Name = "xs_gr"
        Me.xs_gr.StylePriority.UseBorders = False
        Me.xs_gr.Weight = 0.49895023740234479R
        '
        'TyleXS_gr
        '
        Me.TyleXS_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.TyleXS_gr.Dpi = 100.0!
        Me.TyleXS_gr.Name = "TyleXS_gr"
        Me.TyleXS_gr.StylePriority.UseBorders = False
        Me.TyleXS_gr.Weight = 0.49894802827882245R
        '
        'Gioi_gr
        '
        Me.Gioi_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Gioi_gr.Dpi = 100.0!
        Me.Gioi_gr.Name = "Gioi_gr"
        Me.Gioi_gr.StylePriority.UseBorders = False
        Me.Gioi_gr.Weight = 0.49894865654320219R
        '
        'TyLeGioi_gr
        '
        Me.TyLeGioi_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.TyLeGioi_gr.Dpi = 100.0!
        Me.TyLeGioi_gr.Name = "TyLeGioi_gr"
        Me.TyLeGioi_gr.StylePriority.UseBorders = False
        Me.TyLeGioi_gr.Weight = 0.49894865648529809R
        '
        'Kha_gr
        '
        Me.Kha_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Kha_gr.Dpi = 100.0!
        Me.Kha_gr.Name = "Kha_gr"
        Me.Kha_gr.StylePriority.UseBorders = False
        Me.Kha_gr.Weight = 0.49894866107395141R
        '
        'TyLeKha_gr
        '
        Me.TyLeKha_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.TyLeKha_gr.Dpi = 100.0!
        Me.TyLeKha_gr.Name = "TyLeKha_gr"
        Me.TyLeKha_gr.StylePriority.UseBorders = False
        Me.TyLeKha_gr.Weight = 0.49894928683561638R
        '
        'TB_gr
        '
        Me.TB_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.TB_gr.Dpi = 100.0!
        Me.TB_gr.Name = "TB_gr"
        Me.TB_gr.StylePriority.UseBorders = False
        Me.TB_gr.Weight = 0.49894867094886698R
        '
        'TyLeTB_gr
        '
        Me.TyLeTB_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.TyLeTB_gr.Dpi = 100.0!
        Me.TyLeTB_gr.Name = "TyLeTB_gr"
        Me.TyLeTB_gr.StylePriority.UseBorders = False
        Me.TyLeTB_gr.Weight = 0.49894866740523501R
        '
        'Tong_group
        '
        Me.Tong_group.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Tong_group.Dpi = 100.0!
        Me.Tong_group.Name = "Tong_group"
        Me.Tong_group.StylePriority.UseBorders = False
        Me.Tong_group.Weight = 0.49160802701143375R
        '
        'TiLe_gr
        '
        Me.TiLe_gr.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.TiLe_gr.Dpi = 100.0!
        Me.TiLe_gr.Name = "TiLe_gr"
        Me.TiLe_gr.StylePriority.UseBorders = False
        Me.TiLe_gr.Weight = 0.49160802701143375R
        '
        'Ghi_chu_group
        '
        Me.Ghi_chu_group.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ghi_chu_group.Dpi = 100.0!
        Me.Ghi_chu_group.Name = "Ghi_chu_group"
        Me.Ghi_chu_group.StylePriority.UseBorders = False
        Me.Ghi_chu_group.Weight = 1.6242128244250502R
        '
        'Ten_he
        '
        Me.Ten_he.Dpi = 100.0!
        Me.Ten_he.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Ten_he.LocationFloat = New DevExpress.Utils.PointFloat(38.22164!, 0.0!)
        Me.Ten_he.Name = "Ten_he"
        Me.Ten_he.NullValueText = "HIỆU TRƯỞNG"
        Me.Ten_he.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_he.SizeF = New System.Drawing.SizeF(1039.207!, 23.0!)
        Me.Ten_he.StylePriority.UseFont = False
        Me.Ten_he.StylePriority.UseTextAlignment = False
        Me.Ten_he.Text = "1. HỆ CHÍNH QUY"
        Me.Ten_he.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.count, Me.Ten_he})
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 23.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'count
        '
        Me.count.Dpi = 100.0!
        Me.count.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.count.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.count.Name = "count"
        Me.count.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.count.SizeF = New System.Drawing.SizeF(38.09663!, 23.0!)
        Me.count.StylePriority.UseFont = False
        Me.count.StylePriority.UseTextAlignment = False
        Me.count.Text = "I."
        Me.count.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 90.17686!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1124.706!, 90.17686!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell8, Me.XrTableCell11, Me.XrTableCell13, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell7, Me.XrTableCell30})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.3551921915479523R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.RowSpan = 2
        Me.XrTableCell2.Text = "TT"
        Me.XrTableCell2.Weight = 0.5418770003739319R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.RowSpan = 2
        Me.XrTableCell3.Text = "Ngành đào tạo"
        Me.XrTableCell3.Weight = 3.1948885007973313R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.RowSpan = 2
        Me.XrTableCell4.Text = "Khóa học"
        Me.XrTableCell4.Weight = 1.2988148523597252R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.RowSpan = 2
        Me.XrTableCell5.Text = "SL SV cuối khóa"
        Me.XrTableCell5.Weight = 1.0920634325024454R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.RowSpan = 2
        Me.XrTableCell6.Text = "SL đủ ĐK công nhận TN"
        Me.XrTableCell6.Weight = 1.014985067655904R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "Xuất sắc"
        Me.XrTableCell8.Weight = 1.4322799473108077R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Giỏi"
        Me.XrTableCell11.Weight = 1.4322799847415584R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Khá"
        Me.XrTableCell13.Weight = 1.4322799301044138R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "TB"
        Me.XrTableCell15.Weight = 1.4322799847415586R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.RowSpan = 2
        Me.XrTableCell16.Text = "Tổng "
        Me.XrTableCell16.Weight = 0.7056042025238516R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Multiline = True
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.RowSpan = 2
        Me.XrTableCell7.Text = "Tỉ lệ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(%)"
        Me.XrTableCell7.Weight = 0.7056069651476307R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.RowSpan = 2
        Me.XrTableCell30.Text = "Ghi chú"
        Me.XrTableCell30.Weight = 2.32938204585634R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell1, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell31, Me.XrTableCell9, Me.XrTableCell32})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.5715657379309809R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = "XrTableCell17"
        Me.XrTableCell17.Weight = 0.5418770003739319R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "XrTableCell18"
        Me.XrTableCell18.Weight = 3.1948885007973313R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "XrTableCell1"
        Me.XrTableCell1.Weight = 1.2988148523597252R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "XrTableCell19"
        Me.XrTableCell19.Weight = 1.0920634325024454R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "XrTableCell20"
        Me.XrTableCell20.Weight = 1.014985067655904R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "SL"
        Me.XrTableCell21.Weight = 0.7161399703524176R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Multiline = True
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "Tỉ lệ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(%)"
        Me.XrTableCell22.Weight = 0.71613997695839R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = "SL"
        Me.XrTableCell23.Weight = 0.7161399923707792R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Multiline = True
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "Tỉ lệ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(%)"
        Me.XrTableCell24.Weight = 0.7161399923707792R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "SL"
        Me.XrTableCell25.Weight = 0.7161399377336346R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Multiline = True
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "Tỉ lệ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(%)"
        Me.XrTableCell26.Weight = 0.7161399923707792R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Text = "SL"
        Me.XrTableCell27.Weight = 0.7161399923707792R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Multiline = True
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = "Tỉ lệ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(%)"
        Me.XrTableCell28.Weight = 0.7161399923707794R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Dpi = 100.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Text = "XrTableCell31"
        Me.XrTableCell31.Weight = 0.7056042025238516R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Weight = 0.7056042025238516R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Dpi = 100.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Text = "XrTableCell32"
        Me.XrTableCell32.Weight = 2.329384808480119R
        '
        'rptIXLAVIO_ThongKeKetQuaTN
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.GroupHeader1, Me.GroupFooter1, Me.PageHeader})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(22, 15, 28, 18)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nien_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SoSVCuoiKhoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SoSVTN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xs As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyleXS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2222 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TyleKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeTB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_sv_cuoi_khoa_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SoSVCuoiKhoa_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SoSVTN_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xs_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyleXS_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeGioi_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kha_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeKha_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TB_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TyLeTB_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_he As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents count As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TiLe As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TiLe_gr As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
