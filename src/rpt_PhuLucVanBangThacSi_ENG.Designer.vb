Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_PhuLucVanBangThacSi_ENG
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
    Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
    Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ten_tieng_anh = New DevExpress.XtraReports.UI.XRTableCell()
    Me.So_tin_chi = New DevExpress.XtraReports.UI.XRTableCell()
    Me.TBCMH_Lan1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.DiemSo_Lan1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.DiemChu_Lan1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.TBCMH_CaoNhat = New DevExpress.XtraReports.UI.XRTableCell()
    Me.DiemSo_CaoNhat = New DevExpress.XtraReports.UI.XRTableCell()
    Me.DiemChu_CaoNhat = New DevExpress.XtraReports.UI.XRTableCell()
    Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
    Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
    Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
    Me.So_tin_chi_tl = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
    Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ten_de_tai = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
    Me.TBCHT10 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
    Me.So_hieu = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
    Me.TBCHT4 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de_nguoi_ky3 = New DevExpress.XtraReports.UI.XRLabel()
    Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
    Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ngon_ngu_dao_tao = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ma_nganh = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ten_nganh = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
    Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
    Me.Tieu_de = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Nien_khoa = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ngay_nhap_hoc = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Loai_hinh_dao_tao = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ma_sv = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
    Me.Detail.Dpi = 100.0!
    Me.Detail.HeightF = 20.0!
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'XrTable2
    '
    Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable2.Dpi = 100.0!
    Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.0!)
    Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.XrTable2.Name = "XrTable2"
    Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
    Me.XrTable2.SizeF = New System.Drawing.SizeF(797.86!, 20.0!)
    Me.XrTable2.StylePriority.UseBorders = False
    Me.XrTable2.StylePriority.UseFont = False
    Me.XrTable2.StylePriority.UseTextAlignment = False
    Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTableRow4
    '
    Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.Ten_tieng_anh, Me.So_tin_chi, Me.TBCMH_Lan1, Me.DiemSo_Lan1, Me.DiemChu_Lan1, Me.TBCMH_CaoNhat, Me.DiemSo_CaoNhat, Me.DiemChu_CaoNhat})
    Me.XrTableRow4.Dpi = 100.0!
    Me.XrTableRow4.Name = "XrTableRow4"
    Me.XrTableRow4.Weight = 1.0R
    '
    'XrTableCell24
    '
    Me.XrTableCell24.Dpi = 100.0!
    Me.XrTableCell24.Name = "XrTableCell24"
    XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
    XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.XrTableCell24.Summary = XrSummary3
    Me.XrTableCell24.Text = "XrTableCell8"
    Me.XrTableCell24.Weight = 0.27077631488055109R
    '
    'Ten_tieng_anh
    '
    Me.Ten_tieng_anh.Dpi = 100.0!
    Me.Ten_tieng_anh.Name = "Ten_tieng_anh"
    Me.Ten_tieng_anh.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
    Me.Ten_tieng_anh.StylePriority.UsePadding = False
    Me.Ten_tieng_anh.StylePriority.UseTextAlignment = False
    Me.Ten_tieng_anh.Text = "XrTableCell9"
    Me.Ten_tieng_anh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.Ten_tieng_anh.Weight = 3.4893835602014422R
    '
    'So_tin_chi
    '
    Me.So_tin_chi.Dpi = 100.0!
    Me.So_tin_chi.Name = "So_tin_chi"
    Me.So_tin_chi.Text = "XrTableCell10"
    Me.So_tin_chi.Weight = 0.43400479108595436R
    '
    'TBCMH_Lan1
    '
    Me.TBCMH_Lan1.Dpi = 100.0!
    Me.TBCMH_Lan1.Name = "TBCMH_Lan1"
    Me.TBCMH_Lan1.Text = "Hệ 10"
    Me.TBCMH_Lan1.Weight = 0.5285134656812948R
    '
    'DiemSo_Lan1
    '
    Me.DiemSo_Lan1.Dpi = 100.0!
    Me.DiemSo_Lan1.Name = "DiemSo_Lan1"
    Me.DiemSo_Lan1.Text = "Hệ 4"
    Me.DiemSo_Lan1.Weight = 0.5285134656812948R
    '
    'DiemChu_Lan1
    '
    Me.DiemChu_Lan1.Dpi = 100.0!
    Me.DiemChu_Lan1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
    Me.DiemChu_Lan1.Name = "DiemChu_Lan1"
    Me.DiemChu_Lan1.StylePriority.UseFont = False
    Me.DiemChu_Lan1.Text = "XrTableCell12"
    Me.DiemChu_Lan1.Weight = 0.3970824401818308R
    '
    'TBCMH_CaoNhat
    '
    Me.TBCMH_CaoNhat.Dpi = 100.0!
    Me.TBCMH_CaoNhat.Name = "TBCMH_CaoNhat"
    Me.TBCMH_CaoNhat.Text = "Hệ 10"
    Me.TBCMH_CaoNhat.Weight = 0.47960267766061881R
    '
    'DiemSo_CaoNhat
    '
    Me.DiemSo_CaoNhat.Dpi = 100.0!
    Me.DiemSo_CaoNhat.Name = "DiemSo_CaoNhat"
    Me.DiemSo_CaoNhat.Text = "Hệ 4"
    Me.DiemSo_CaoNhat.Weight = 0.47960267766061881R
    '
    'DiemChu_CaoNhat
    '
    Me.DiemChu_CaoNhat.Dpi = 100.0!
    Me.DiemChu_CaoNhat.Name = "DiemChu_CaoNhat"
    Me.DiemChu_CaoNhat.Text = "XrTableCell14"
    Me.DiemChu_CaoNhat.Weight = 0.39252060696639424R
    '
    'TopMargin
    '
    Me.TopMargin.Dpi = 100.0!
    Me.TopMargin.HeightF = 25.0!
    Me.TopMargin.Name = "TopMargin"
    Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'BottomMargin
    '
    Me.BottomMargin.Dpi = 100.0!
    Me.BottomMargin.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.BottomMargin.HeightF = 9.277852!
    Me.BottomMargin.Name = "BottomMargin"
    Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.BottomMargin.StylePriority.UseFont = False
    Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel16, Me.So_tin_chi_tl, Me.XrLabel14, Me.XrSubreport1, Me.Tieu_de_chuc_danh3, Me.Tieu_de_chuc_danh4, Me.Tieu_de_noi_ky, Me.Ten_de_tai, Me.XrLabel31, Me.TBCHT10, Me.XrLabel29, Me.So_hieu, Me.XrLabel25, Me.XrLabel22, Me.TBCHT4, Me.Tieu_de_nguoi_ky3})
    Me.ReportFooter.Dpi = 100.0!
    Me.ReportFooter.HeightF = 291.2778!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'XrLabel16
    '
    Me.XrLabel16.Dpi = 100.0!
    Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 10.0!)
    Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(30.86308!, 196.5!)
    Me.XrLabel16.Name = "XrLabel16"
    Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel16.SizeF = New System.Drawing.SizeF(478.246!, 22.99998!)
    Me.XrLabel16.StylePriority.UseFont = False
    Me.XrLabel16.Text = "Grade Point Average Accumulation (not including English point):"
    '
    'So_tin_chi_tl
    '
    Me.So_tin_chi_tl.Dpi = 100.0!
    Me.So_tin_chi_tl.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
    Me.So_tin_chi_tl.LocationFloat = New DevExpress.Utils.PointFloat(235.8027!, 173.5!)
    Me.So_tin_chi_tl.Name = "So_tin_chi_tl"
    Me.So_tin_chi_tl.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.So_tin_chi_tl.SizeF = New System.Drawing.SizeF(58.99994!, 23.0!)
    Me.So_tin_chi_tl.StylePriority.UseFont = False
    Me.So_tin_chi_tl.Text = "9.5"
    '
    'XrLabel14
    '
    Me.XrLabel14.Dpi = 100.0!
    Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 10.0!)
    Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(30.86308!, 173.5!)
    Me.XrLabel14.Name = "XrLabel14"
    Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel14.SizeF = New System.Drawing.SizeF(204.9395!, 23.0!)
    Me.XrLabel14.StylePriority.UseFont = False
    Me.XrLabel14.Text = "Total credit:"
    '
    'XrSubreport1
    '
    Me.XrSubreport1.Dpi = 100.0!
    Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(30.86308!, 23.00004!)
    Me.XrSubreport1.Name = "XrSubreport1"
    Me.XrSubreport1.SizeF = New System.Drawing.SizeF(400.0!, 148.1666!)
    '
    'Tieu_de_chuc_danh3
    '
    Me.Tieu_de_chuc_danh3.Dpi = 100.0!
    Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(478.1904!, 69.00016!)
    Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
    Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(319.8096!, 23.00003!)
    Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
    Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
    Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Tieu_de_chuc_danh4
    '
    Me.Tieu_de_chuc_danh4.Dpi = 100.0!
    Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(478.1904!, 45.99999!)
    Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
    Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(319.8096!, 23.00002!)
    Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
    Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
    Me.Tieu_de_chuc_danh4.Text = "RECTOR"
    Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Tieu_de_noi_ky
    '
    Me.Tieu_de_noi_ky.Dpi = 100.0!
    Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic)
    Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(477.8571!, 23.0!)
    Me.Tieu_de_noi_ky.Multiline = True
    Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
    Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(319.8096!, 23.00001!)
    Me.Tieu_de_noi_ky.StylePriority.UseFont = False
    Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
    Me.Tieu_de_noi_ky.Text = "RalnoZa, January 6th, 2023"
    Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Ten_de_tai
    '
    Me.Ten_de_tai.Dpi = 100.0!
    Me.Ten_de_tai.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Ten_de_tai.LocationFloat = New DevExpress.Utils.PointFloat(153.5576!, 0.0!)
    Me.Ten_de_tai.Multiline = True
    Me.Ten_de_tai.Name = "Ten_de_tai"
    Me.Ten_de_tai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ten_de_tai.SizeF = New System.Drawing.SizeF(643.5258!, 23.0!)
    Me.Ten_de_tai.StylePriority.UseFont = False
    '
    'XrLabel31
    '
    Me.XrLabel31.Dpi = 100.0!
    Me.XrLabel31.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.XrLabel31.Name = "XrLabel31"
    Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel31.SizeF = New System.Drawing.SizeF(142.8354!, 23.0!)
    Me.XrLabel31.StylePriority.UseFont = False
    Me.XrLabel31.Text = "Title of master thesis:"
    '
    'TBCHT10
    '
    Me.TBCHT10.Dpi = 100.0!
    Me.TBCHT10.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
    Me.TBCHT10.LocationFloat = New DevExpress.Utils.PointFloat(126.7039!, 219.5!)
    Me.TBCHT10.Name = "TBCHT10"
    Me.TBCHT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.TBCHT10.SizeF = New System.Drawing.SizeF(59.19438!, 23.0!)
    Me.TBCHT10.StylePriority.UseFont = False
    Me.TBCHT10.Text = "130"
    '
    'XrLabel29
    '
    Me.XrLabel29.Dpi = 100.0!
    Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 10.0!)
    Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(30.86308!, 219.5!)
    Me.XrLabel29.Name = "XrLabel29"
    Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel29.SizeF = New System.Drawing.SizeF(95.19444!, 23.0!)
    Me.XrLabel29.StylePriority.UseFont = False
    Me.XrLabel29.Text = "- 10-point scale:"
    '
    'So_hieu
    '
    Me.So_hieu.Dpi = 100.0!
    Me.So_hieu.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
    Me.So_hieu.LocationFloat = New DevExpress.Utils.PointFloat(165.4919!, 265.5001!)
    Me.So_hieu.Name = "So_hieu"
    Me.So_hieu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.So_hieu.SizeF = New System.Drawing.SizeF(292.2194!, 23.0!)
    Me.So_hieu.StylePriority.UseFont = False
    '
    'XrLabel25
    '
    Me.XrLabel25.Dpi = 100.0!
    Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 10.0!)
    Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(30.86308!, 265.5001!)
    Me.XrLabel25.Multiline = True
    Me.XrLabel25.Name = "XrLabel25"
    Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel25.SizeF = New System.Drawing.SizeF(134.6288!, 23.0!)
    Me.XrLabel25.StylePriority.UseFont = False
    Me.XrLabel25.Text = "Reference number:"
    '
    'XrLabel22
    '
    Me.XrLabel22.Dpi = 100.0!
    Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 10.0!)
    Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(30.86308!, 242.5!)
    Me.XrLabel22.Name = "XrLabel22"
    Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel22.SizeF = New System.Drawing.SizeF(95.19444!, 23.0!)
    Me.XrLabel22.StylePriority.UseFont = False
    Me.XrLabel22.Text = "- 4-point scale:"
    '
    'TBCHT4
    '
    Me.TBCHT4.Dpi = 100.0!
    Me.TBCHT4.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
    Me.TBCHT4.LocationFloat = New DevExpress.Utils.PointFloat(126.8984!, 242.5!)
    Me.TBCHT4.Name = "TBCHT4"
    Me.TBCHT4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.TBCHT4.SizeF = New System.Drawing.SizeF(58.99994!, 23.0!)
    Me.TBCHT4.StylePriority.UseFont = False
    Me.TBCHT4.Text = "9.5"
    '
    'Tieu_de_nguoi_ky3
    '
    Me.Tieu_de_nguoi_ky3.Dpi = 100.0!
    Me.Tieu_de_nguoi_ky3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de_nguoi_ky3.LocationFloat = New DevExpress.Utils.PointFloat(477.8571!, 148.1666!)
    Me.Tieu_de_nguoi_ky3.Name = "Tieu_de_nguoi_ky3"
    Me.Tieu_de_nguoi_ky3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_nguoi_ky3.SizeF = New System.Drawing.SizeF(319.8096!, 23.00005!)
    Me.Tieu_de_nguoi_ky3.StylePriority.UseFont = False
    Me.Tieu_de_nguoi_ky3.StylePriority.UseTextAlignment = False
    Me.Tieu_de_nguoi_ky3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'ReportHeader
    '
    Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrLabel9, Me.Ngon_ngu_dao_tao, Me.XrLabel6, Me.Ma_nganh, Me.Ten_nganh, Me.XrLabel8, Me.XrLabel2, Me.Gioi_tinh, Me.XrLine2, Me.XrLine1, Me.Tieu_de, Me.XrLabel4, Me.XrLabel3, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo, Me.Tieu_de1, Me.XrLabel1, Me.Ho_ten, Me.Ngay_sinh, Me.XrLabel5, Me.XrLabel10, Me.Nien_khoa, Me.Ngay_nhap_hoc, Me.XrLabel11, Me.Loai_hinh_dao_tao, Me.XrLabel17, Me.Ma_sv, Me.XrLabel13})
    Me.ReportHeader.Dpi = 100.0!
    Me.ReportHeader.HeightF = 268.9722!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'XrTable1
    '
    Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable1.Dpi = 100.0!
    Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
    Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 228.9722!)
    Me.XrTable1.Name = "XrTable1"
    Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
    Me.XrTable1.SizeF = New System.Drawing.SizeF(797.86!, 40.0!)
    Me.XrTable1.StylePriority.UseBorders = False
    Me.XrTable1.StylePriority.UseFont = False
    Me.XrTable1.StylePriority.UseTextAlignment = False
    Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTableRow1
    '
    Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7})
    Me.XrTableRow1.Dpi = 100.0!
    Me.XrTableRow1.Name = "XrTableRow1"
    Me.XrTableRow1.Weight = 1.0R
    '
    'XrTableCell1
    '
    Me.XrTableCell1.Dpi = 100.0!
    Me.XrTableCell1.Name = "XrTableCell1"
    Me.XrTableCell1.RowSpan = 2
    Me.XrTableCell1.Text = "No."
    Me.XrTableCell1.Weight = 0.27077631488055109R
    '
    'XrTableCell2
    '
    Me.XrTableCell2.Dpi = 100.0!
    Me.XrTableCell2.Name = "XrTableCell2"
    Me.XrTableCell2.RowSpan = 2
    Me.XrTableCell2.Text = "Subjects"
    Me.XrTableCell2.Weight = 3.4893835602014422R
    '
    'XrTableCell3
    '
    Me.XrTableCell3.Dpi = 100.0!
    Me.XrTableCell3.Name = "XrTableCell3"
    Me.XrTableCell3.RowSpan = 2
    Me.XrTableCell3.Text = "Credits"
    Me.XrTableCell3.Weight = 0.43400479108595436R
    '
    'XrTableCell4
    '
    Me.XrTableCell4.Dpi = 100.0!
    Me.XrTableCell4.Name = "XrTableCell4"
    Me.XrTableCell4.Text = "First time"
    Me.XrTableCell4.Weight = 1.0570269313625895R
    '
    'XrTableCell5
    '
    Me.XrTableCell5.Dpi = 100.0!
    Me.XrTableCell5.Name = "XrTableCell5"
    Me.XrTableCell5.RowSpan = 2
    Me.XrTableCell5.Text = "Point in word"
    Me.XrTableCell5.Weight = 0.3970824401818308R
    '
    'XrTableCell6
    '
    Me.XrTableCell6.Dpi = 100.0!
    Me.XrTableCell6.Name = "XrTableCell6"
    Me.XrTableCell6.Text = "Second time"
    Me.XrTableCell6.Weight = 0.95920535532123764R
    '
    'XrTableCell7
    '
    Me.XrTableCell7.Dpi = 100.0!
    Me.XrTableCell7.Name = "XrTableCell7"
    Me.XrTableCell7.RowSpan = 2
    Me.XrTableCell7.Text = "Point in word"
    Me.XrTableCell7.Weight = 0.39252060696639424R
    '
    'XrTableRow2
    '
    Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell15, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell16, Me.XrTableCell13, Me.XrTableCell14})
    Me.XrTableRow2.Dpi = 100.0!
    Me.XrTableRow2.Font = New System.Drawing.Font("Times New Roman", 9.0!)
    Me.XrTableRow2.Name = "XrTableRow2"
    Me.XrTableRow2.StylePriority.UseFont = False
    Me.XrTableRow2.Weight = 1.0R
    '
    'XrTableCell8
    '
    Me.XrTableCell8.Dpi = 100.0!
    Me.XrTableCell8.Name = "XrTableCell8"
    Me.XrTableCell8.Text = "XrTableCell8"
    Me.XrTableCell8.Weight = 0.27077631488055109R
    '
    'XrTableCell9
    '
    Me.XrTableCell9.Dpi = 100.0!
    Me.XrTableCell9.Name = "XrTableCell9"
    Me.XrTableCell9.Text = "XrTableCell9"
    Me.XrTableCell9.Weight = 3.4893835602014422R
    '
    'XrTableCell10
    '
    Me.XrTableCell10.Dpi = 100.0!
    Me.XrTableCell10.Name = "XrTableCell10"
    Me.XrTableCell10.Text = "XrTableCell10"
    Me.XrTableCell10.Weight = 0.43400479108595436R
    '
    'XrTableCell15
    '
    Me.XrTableCell15.Dpi = 100.0!
    Me.XrTableCell15.Name = "XrTableCell15"
    Me.XrTableCell15.Text = "Scale 10"
    Me.XrTableCell15.Weight = 0.5285134656812948R
    '
    'XrTableCell11
    '
    Me.XrTableCell11.Dpi = 100.0!
    Me.XrTableCell11.Name = "XrTableCell11"
    Me.XrTableCell11.Text = "Scale 4"
    Me.XrTableCell11.Weight = 0.5285134656812948R
    '
    'XrTableCell12
    '
    Me.XrTableCell12.Dpi = 100.0!
    Me.XrTableCell12.Name = "XrTableCell12"
    Me.XrTableCell12.Text = "XrTableCell12"
    Me.XrTableCell12.Weight = 0.3970824401818308R
    '
    'XrTableCell16
    '
    Me.XrTableCell16.Dpi = 100.0!
    Me.XrTableCell16.Name = "XrTableCell16"
    Me.XrTableCell16.Text = "Scale 10"
    Me.XrTableCell16.Weight = 0.47960267766061881R
    '
    'XrTableCell13
    '
    Me.XrTableCell13.Dpi = 100.0!
    Me.XrTableCell13.Name = "XrTableCell13"
    Me.XrTableCell13.Text = "Scale 4"
    Me.XrTableCell13.Weight = 0.47960267766061881R
    '
    'XrTableCell14
    '
    Me.XrTableCell14.Dpi = 100.0!
    Me.XrTableCell14.Name = "XrTableCell14"
    Me.XrTableCell14.Text = "XrTableCell14"
    Me.XrTableCell14.Weight = 0.39252060696639424R
    '
    'XrLabel9
    '
    Me.XrLabel9.Dpi = 100.0!
    Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(427.8052!, 177.9166!)
    Me.XrLabel9.Name = "XrLabel9"
    Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel9.SizeF = New System.Drawing.SizeF(125.9408!, 23.0!)
    Me.XrLabel9.StylePriority.UseFont = False
    Me.XrLabel9.Text = "Training language:"
    '
    'Ngon_ngu_dao_tao
    '
    Me.Ngon_ngu_dao_tao.Dpi = 100.0!
    Me.Ngon_ngu_dao_tao.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Ngon_ngu_dao_tao.ForeColor = System.Drawing.Color.Black
    Me.Ngon_ngu_dao_tao.LocationFloat = New DevExpress.Utils.PointFloat(553.746!, 177.9166!)
    Me.Ngon_ngu_dao_tao.Name = "Ngon_ngu_dao_tao"
    Me.Ngon_ngu_dao_tao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ngon_ngu_dao_tao.SizeF = New System.Drawing.SizeF(230.4484!, 23.0!)
    Me.Ngon_ngu_dao_tao.StylePriority.UseFont = False
    Me.Ngon_ngu_dao_tao.StylePriority.UseForeColor = False
    Me.Ngon_ngu_dao_tao.Text = "Vietnamese"
    '
    'XrLabel6
    '
    Me.XrLabel6.Dpi = 100.0!
    Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(7.029915!, 200.9166!)
    Me.XrLabel6.Name = "XrLabel6"
    Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel6.SizeF = New System.Drawing.SizeF(111.3906!, 23.0!)
    Me.XrLabel6.StylePriority.UseFont = False
    Me.XrLabel6.Text = "Major code:"
    '
    'Ma_nganh
    '
    Me.Ma_nganh.Dpi = 100.0!
    Me.Ma_nganh.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Ma_nganh.ForeColor = System.Drawing.Color.Black
    Me.Ma_nganh.LocationFloat = New DevExpress.Utils.PointFloat(122.0021!, 200.9166!)
    Me.Ma_nganh.Name = "Ma_nganh"
    Me.Ma_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ma_nganh.SizeF = New System.Drawing.SizeF(250.1951!, 23.0!)
    Me.Ma_nganh.StylePriority.UseFont = False
    Me.Ma_nganh.StylePriority.UseForeColor = False
    Me.Ma_nganh.Text = "Nữ"
    '
    'Ten_nganh
    '
    Me.Ten_nganh.Dpi = 100.0!
    Me.Ten_nganh.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Ten_nganh.ForeColor = System.Drawing.Color.Black
    Me.Ten_nganh.LocationFloat = New DevExpress.Utils.PointFloat(122.1965!, 177.9166!)
    Me.Ten_nganh.Name = "Ten_nganh"
    Me.Ten_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ten_nganh.SizeF = New System.Drawing.SizeF(247.6138!, 23.0!)
    Me.Ten_nganh.StylePriority.UseFont = False
    Me.Ten_nganh.StylePriority.UseForeColor = False
    Me.Ten_nganh.Text = "Nữ"
    '
    'XrLabel8
    '
    Me.XrLabel8.Dpi = 100.0!
    Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(7.224359!, 177.9166!)
    Me.XrLabel8.Name = "XrLabel8"
    Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel8.SizeF = New System.Drawing.SizeF(111.1961!, 23.0!)
    Me.XrLabel8.StylePriority.UseFont = False
    Me.XrLabel8.Text = "Major:"
    '
    'XrLabel2
    '
    Me.XrLabel2.Dpi = 100.0!
    Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(7.224359!, 154.9166!)
    Me.XrLabel2.Name = "XrLabel2"
    Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel2.SizeF = New System.Drawing.SizeF(111.1961!, 23.0!)
    Me.XrLabel2.StylePriority.UseFont = False
    Me.XrLabel2.Text = "Gender:"
    '
    'Gioi_tinh
    '
    Me.Gioi_tinh.Dpi = 100.0!
    Me.Gioi_tinh.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Gioi_tinh.ForeColor = System.Drawing.Color.Black
    Me.Gioi_tinh.LocationFloat = New DevExpress.Utils.PointFloat(123.0025!, 154.9166!)
    Me.Gioi_tinh.Name = "Gioi_tinh"
    Me.Gioi_tinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Gioi_tinh.SizeF = New System.Drawing.SizeF(247.2249!, 23.0!)
    Me.Gioi_tinh.StylePriority.UseFont = False
    Me.Gioi_tinh.StylePriority.UseForeColor = False
    Me.Gioi_tinh.Text = "Nữ"
    '
    'XrLine2
    '
    Me.XrLine2.Dpi = 100.0!
    Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(532.2715!, 46.00001!)
    Me.XrLine2.Name = "XrLine2"
    Me.XrLine2.SizeF = New System.Drawing.SizeF(183.3636!, 2.0!)
    '
    'XrLine1
    '
    Me.XrLine1.Dpi = 100.0!
    Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(84.50008!, 46.00001!)
    Me.XrLine1.Name = "XrLine1"
    Me.XrLine1.SizeF = New System.Drawing.SizeF(184.1971!, 2.0!)
    '
    'Tieu_de
    '
    Me.Tieu_de.Dpi = 100.0!
    Me.Tieu_de.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de.ForeColor = System.Drawing.Color.Black
    Me.Tieu_de.LocationFloat = New DevExpress.Utils.PointFloat(68.16694!, 48.49998!)
    Me.Tieu_de.Name = "Tieu_de"
    Me.Tieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de.SizeF = New System.Drawing.SizeF(650.0!, 31.33334!)
    Me.Tieu_de.StylePriority.UseFont = False
    Me.Tieu_de.StylePriority.UseForeColor = False
    Me.Tieu_de.StylePriority.UseTextAlignment = False
    Me.Tieu_de.Text = "MASTER'S DIPLOMA SUPPLEMENT"
    Me.Tieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrLabel4
    '
    Me.XrLabel4.Dpi = 100.0!
    Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(450.0833!, 22.99999!)
    Me.XrLabel4.Name = "XrLabel4"
    Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel4.SizeF = New System.Drawing.SizeF(347.9167!, 23.0!)
    Me.XrLabel4.StylePriority.UseFont = False
    Me.XrLabel4.StylePriority.UseTextAlignment = False
    Me.XrLabel4.Text = "Independence - Freedom - Happiness"
    Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrLabel3
    '
    Me.XrLabel3.Dpi = 100.0!
    Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(450.0833!, 0.0!)
    Me.XrLabel3.Name = "XrLabel3"
    Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel3.SizeF = New System.Drawing.SizeF(347.9167!, 23.0!)
    Me.XrLabel3.StylePriority.UseFont = False
    Me.XrLabel3.StylePriority.UseTextAlignment = False
    Me.XrLabel3.Text = "SOCIALIST REPUBLIC OF VIETNAM"
    Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Tieu_de_ten_truong
    '
    Me.Tieu_de_ten_truong.Dpi = 100.0!
    Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
    Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
    Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(347.9167!, 23.0!)
    Me.Tieu_de_ten_truong.StylePriority.UseFont = False
    Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
    Me.Tieu_de_ten_truong.Text = "UNIVERSITY OF SCIENCES"
    Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Tieu_de_ten_bo
    '
    Me.Tieu_de_ten_bo.Dpi = 100.0!
    Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 5.00679E-06!)
    Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
    Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(347.9167!, 23.0!)
    Me.Tieu_de_ten_bo.StylePriority.UseFont = False
    Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
    Me.Tieu_de_ten_bo.Text = "RALNOZA UNIVERSITY"
    Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Tieu_de1
    '
    Me.Tieu_de1.Dpi = 100.0!
    Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 79.83332!)
    Me.Tieu_de1.Name = "Tieu_de1"
    Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de1.SizeF = New System.Drawing.SizeF(797.6667!, 24.08327!)
    Me.Tieu_de1.StylePriority.UseFont = False
    Me.Tieu_de1.StylePriority.UseTextAlignment = False
    Me.Tieu_de1.Text = "RESEARCH MASTER'S PROGRAM"
    Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrLabel1
    '
    Me.XrLabel1.Dpi = 100.0!
    Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(7.224359!, 108.9166!)
    Me.XrLabel1.Name = "XrLabel1"
    Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel1.SizeF = New System.Drawing.SizeF(111.1961!, 23.0!)
    Me.XrLabel1.StylePriority.UseFont = False
    Me.XrLabel1.Text = "Fullname:"
    '
    'Ho_ten
    '
    Me.Ho_ten.Dpi = 100.0!
    Me.Ho_ten.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Ho_ten.ForeColor = System.Drawing.Color.Black
    Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(122.0021!, 108.9166!)
    Me.Ho_ten.Name = "Ho_ten"
    Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ho_ten.SizeF = New System.Drawing.SizeF(247.2804!, 23.0!)
    Me.Ho_ten.StylePriority.UseFont = False
    Me.Ho_ten.StylePriority.UseForeColor = False
    Me.Ho_ten.Text = "TRẦN VĂN BÌNH"
    '
    'Ngay_sinh
    '
    Me.Ngay_sinh.Dpi = 100.0!
    Me.Ngay_sinh.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Ngay_sinh.ForeColor = System.Drawing.Color.Black
    Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(122.0021!, 131.9166!)
    Me.Ngay_sinh.Name = "Ngay_sinh"
    Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(247.6138!, 23.0!)
    Me.Ngay_sinh.StylePriority.UseFont = False
    Me.Ngay_sinh.StylePriority.UseForeColor = False
    Me.Ngay_sinh.Text = "12/12/1990"
    '
    'XrLabel5
    '
    Me.XrLabel5.Dpi = 100.0!
    Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(7.224359!, 131.9166!)
    Me.XrLabel5.Name = "XrLabel5"
    Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel5.SizeF = New System.Drawing.SizeF(111.1961!, 22.99998!)
    Me.XrLabel5.StylePriority.UseFont = False
    Me.XrLabel5.Text = "Date of birth:"
    '
    'XrLabel10
    '
    Me.XrLabel10.Dpi = 100.0!
    Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(427.4163!, 200.9166!)
    Me.XrLabel10.Name = "XrLabel10"
    Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel10.SizeF = New System.Drawing.SizeF(126.3297!, 22.99997!)
    Me.XrLabel10.StylePriority.UseFont = False
    Me.XrLabel10.Text = "Training time:"
    '
    'Nien_khoa
    '
    Me.Nien_khoa.Dpi = 100.0!
    Me.Nien_khoa.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Nien_khoa.ForeColor = System.Drawing.Color.Black
    Me.Nien_khoa.LocationFloat = New DevExpress.Utils.PointFloat(553.746!, 200.9166!)
    Me.Nien_khoa.Name = "Nien_khoa"
    Me.Nien_khoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Nien_khoa.SizeF = New System.Drawing.SizeF(238.9829!, 22.99997!)
    Me.Nien_khoa.StylePriority.UseFont = False
    Me.Nien_khoa.StylePriority.UseForeColor = False
    Me.Nien_khoa.Text = "2016 - 2020"
    '
    'Ngay_nhap_hoc
    '
    Me.Ngay_nhap_hoc.Dpi = 100.0!
    Me.Ngay_nhap_hoc.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Ngay_nhap_hoc.ForeColor = System.Drawing.Color.Black
    Me.Ngay_nhap_hoc.LocationFloat = New DevExpress.Utils.PointFloat(553.746!, 108.9166!)
    Me.Ngay_nhap_hoc.Name = "Ngay_nhap_hoc"
    Me.Ngay_nhap_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ngay_nhap_hoc.SizeF = New System.Drawing.SizeF(230.9238!, 22.99998!)
    Me.Ngay_nhap_hoc.StylePriority.UseFont = False
    Me.Ngay_nhap_hoc.StylePriority.UseForeColor = False
    Me.Ngay_nhap_hoc.Text = "23/09/2019"
    '
    'XrLabel11
    '
    Me.XrLabel11.Dpi = 100.0!
    Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(428.3886!, 108.9166!)
    Me.XrLabel11.Name = "XrLabel11"
    Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel11.SizeF = New System.Drawing.SizeF(125.3574!, 22.99998!)
    Me.XrLabel11.StylePriority.UseFont = False
    Me.XrLabel11.Text = "Date of admission:"
    '
    'Loai_hinh_dao_tao
    '
    Me.Loai_hinh_dao_tao.Dpi = 100.0!
    Me.Loai_hinh_dao_tao.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Loai_hinh_dao_tao.ForeColor = System.Drawing.Color.Black
    Me.Loai_hinh_dao_tao.LocationFloat = New DevExpress.Utils.PointFloat(553.746!, 154.9166!)
    Me.Loai_hinh_dao_tao.Name = "Loai_hinh_dao_tao"
    Me.Loai_hinh_dao_tao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Loai_hinh_dao_tao.SizeF = New System.Drawing.SizeF(230.4484!, 23.0!)
    Me.Loai_hinh_dao_tao.StylePriority.UseFont = False
    Me.Loai_hinh_dao_tao.StylePriority.UseForeColor = False
    Me.Loai_hinh_dao_tao.Text = "Full-time"
    '
    'XrLabel17
    '
    Me.XrLabel17.Dpi = 100.0!
    Me.XrLabel17.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(427.8052!, 154.9166!)
    Me.XrLabel17.Name = "XrLabel17"
    Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel17.SizeF = New System.Drawing.SizeF(125.9408!, 23.0!)
    Me.XrLabel17.StylePriority.UseFont = False
    Me.XrLabel17.Text = "Training form:"
    '
    'Ma_sv
    '
    Me.Ma_sv.Dpi = 100.0!
    Me.Ma_sv.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
    Me.Ma_sv.ForeColor = System.Drawing.Color.Black
    Me.Ma_sv.LocationFloat = New DevExpress.Utils.PointFloat(553.746!, 131.9166!)
    Me.Ma_sv.Name = "Ma_sv"
    Me.Ma_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ma_sv.SizeF = New System.Drawing.SizeF(229.9236!, 23.0!)
    Me.Ma_sv.StylePriority.UseFont = False
    Me.Ma_sv.StylePriority.UseForeColor = False
    Me.Ma_sv.Text = "00X0000000"
    '
    'XrLabel13
    '
    Me.XrLabel13.Dpi = 100.0!
    Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 11.0!)
    Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(428.1942!, 131.9166!)
    Me.XrLabel13.Name = "XrLabel13"
    Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel13.SizeF = New System.Drawing.SizeF(125.5518!, 23.0!)
    Me.XrLabel13.StylePriority.UseFont = False
    Me.XrLabel13.Text = "Trainee ID:"
    '
    'rpt_PhuLucVanBangThacSi_ENG
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportFooter, Me.ReportHeader})
    Me.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Margins = New System.Drawing.Printing.Margins(37, 15, 25, 9)
    Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
    Me.Version = "16.1"
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TBCHT4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_hieu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TBCHT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_de_tai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Tieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nien_khoa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_nhap_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Loai_hinh_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngon_ngu_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_tieng_anh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_tin_chi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH_Lan1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemSo_Lan1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemChu_Lan1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemSo_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemChu_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_tin_chi_tl As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
