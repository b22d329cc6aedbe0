Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptDanhSachDuKienXetThoiHoc
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_TCHT_Ky_Truoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCHT_Ky_Truoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_TCHT_Ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCHT_Ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_TC_No = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_tin_chi_dk_ky_sau = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCHT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_TCTL = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCTL = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDieu_kien = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtTieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTCDK_ky_truoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTBCHT_ky_truoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTCDK_ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTBCHT_ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hSo_tin_chi_dk = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblSo_tin_chi_dk = New DevExpress.XtraReports.UI.XRLabel()
        Me.f_So_tin_chi_dk = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTBCHT_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblhTCDK_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTBCHT_ky_truoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblhTCDK_ky_truoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fhTBCHT_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.fhTCDK_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.fTBCHT_ky_truoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.fTCDK_ky_truoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1140.333!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.Ma_sv, Me.Ho_ten, Me.Ten_lop, Me.So_TCHT_Ky_Truoc, Me.TBCHT_Ky_Truoc, Me.So_TCHT_Ky, Me.TBCHT_Ky, Me.So_TC_No, Me.So_tin_chi_dk_ky_sau, Me.TBCHT, Me.So_TCTL, Me.TBCTL, Me.XrTableCell28, Me.Ghi_chu})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell16.Summary = XrSummary1
        Me.XrTableCell16.Weight = 0.36273084807064881R
        '
        'Ma_sv
        '
        Me.Ma_sv.Dpi = 100.0!
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Text = "Mã sinh viên"
        Me.Ma_sv.Weight = 1.6372691519293512R
        '
        'Ho_ten
        '
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Text = "Họ tên"
        Me.Ho_ten.Weight = 1.8840217875782665R
        '
        'Ten_lop
        '
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Text = "Lớp"
        Me.Ten_lop.Weight = 1.7452972075021274R
        '
        'So_TCHT_Ky_Truoc
        '
        Me.So_TCHT_Ky_Truoc.Dpi = 100.0!
        Me.So_TCHT_Ky_Truoc.Name = "So_TCHT_Ky_Truoc"
        Me.So_TCHT_Ky_Truoc.Text = "Số TCĐK 1/20-21"
        Me.So_TCHT_Ky_Truoc.Weight = 0.77577581711453095R
        '
        'TBCHT_Ky_Truoc
        '
        Me.TBCHT_Ky_Truoc.Dpi = 100.0!
        Me.TBCHT_Ky_Truoc.Name = "TBCHT_Ky_Truoc"
        Me.TBCHT_Ky_Truoc.Text = "Số TBC 1/20-21"
        Me.TBCHT_Ky_Truoc.Weight = 0.79686446052138838R
        '
        'So_TCHT_Ky
        '
        Me.So_TCHT_Ky.Dpi = 100.0!
        Me.So_TCHT_Ky.Name = "So_TCHT_Ky"
        Me.So_TCHT_Ky.Text = "Số TCĐK 2/20-21"
        Me.So_TCHT_Ky.Weight = 0.81002972029118867R
        '
        'TBCHT_Ky
        '
        Me.TBCHT_Ky.Dpi = 100.0!
        Me.TBCHT_Ky.Name = "TBCHT_Ky"
        Me.TBCHT_Ky.Text = "Số TBC 2/20-21"
        Me.TBCHT_Ky.Weight = 0.60596962551437197R
        '
        'So_TC_No
        '
        Me.So_TC_No.Dpi = 100.0!
        Me.So_TC_No.Name = "So_TC_No"
        Me.So_TC_No.Text = "Số TC nợ"
        Me.So_TC_No.Weight = 0.51504947410607848R
        '
        'So_tin_chi_dk_ky_sau
        '
        Me.So_tin_chi_dk_ky_sau.Dpi = 100.0!
        Me.So_tin_chi_dk_ky_sau.Name = "So_tin_chi_dk_ky_sau"
        Me.So_tin_chi_dk_ky_sau.Text = "So_tin_chi_dk_ky_sau"
        Me.So_tin_chi_dk_ky_sau.Weight = 0.73420468553809884R
        '
        'TBCHT
        '
        Me.TBCHT.Dpi = 100.0!
        Me.TBCHT.Name = "TBCHT"
        Me.TBCHT.Text = "Điểm TBCTK"
        Me.TBCHT.Weight = 0.73420468553809884R
        '
        'So_TCTL
        '
        Me.So_TCTL.Dpi = 100.0!
        Me.So_TCTL.Name = "So_TCTL"
        Me.So_TCTL.Text = "Số TCTLTK"
        Me.So_TCTL.Weight = 0.61889932190442042R
        '
        'TBCTL
        '
        Me.TBCTL.Dpi = 100.0!
        Me.TBCTL.Name = "TBCTL"
        Me.TBCTL.Text = "Điểm TBCTLTK"
        Me.TBCTL.Weight = 0.67118830818868948R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = "Buộc thôi học"
        Me.XrTableCell28.Weight = 0.94308933384712923R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.Weight = 1.3381295303765002R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 25.18518!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 44.19291!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLabel6, Me.lblDieu_kien, Me.XrLabel1, Me.XrLabel2, Me.XrLine1, Me.XrLabel3, Me.XrLabel4, Me.XrLine2, Me.txtTieu_de, Me.XrTable1})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 218.1667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(28.79632!, 119.1666!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(132.123!, 23.00002!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "1. Điều kiện:"
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(28.99077!, 142.1667!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(131.9286!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Buộc thôi học:"
        '
        'lblDieu_kien
        '
        Me.lblDieu_kien.Dpi = 100.0!
        Me.lblDieu_kien.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lblDieu_kien.LocationFloat = New DevExpress.Utils.PointFloat(160.9194!, 142.6667!)
        Me.lblDieu_kien.Multiline = True
        Me.lblDieu_kien.Name = "lblDieu_kien"
        Me.lblDieu_kien.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDieu_kien.SizeF = New System.Drawing.SizeF(691.873!, 22.99998!)
        Me.lblDieu_kien.StylePriority.UseFont = False
        Me.lblDieu_kien.Text = "Điểm TBC học kì 2 năm học 2020-2021 dưới 0.8"
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(452.9332!, 23.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CƠ QUAN CHỦ QUẢN"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00001!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(452.9332!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "CƠ SỞ ĐÀO TẠO MẪU"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.00002!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(120, 120, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(453.1277!, 2.000004!)
        Me.XrLine1.StylePriority.UsePadding = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(644.8367!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(387.6364!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(644.8367!, 23.00001!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(387.6364!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(644.6422!, 46.00002!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(120, 120, 0, 0, 100.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(387.8308!, 2.000004!)
        Me.XrLine2.StylePriority.UsePadding = False
        '
        'txtTieu_de
        '
        Me.txtTieu_de.Dpi = 100.0!
        Me.txtTieu_de.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 66.99998!)
        Me.txtTieu_de.Multiline = True
        Me.txtTieu_de.Name = "txtTieu_de"
        Me.txtTieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTieu_de.SizeF = New System.Drawing.SizeF(1140.527!, 52.16666!)
        Me.txtTieu_de.StylePriority.UseFont = False
        Me.txtTieu_de.StylePriority.UseTextAlignment = False
        Me.txtTieu_de.Text = "DANH SÁCH DỰ KIẾN XÉT THÔI HỌC SINH VIÊN K18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HỌC KỲ " &
    "II NĂM HỌC 2020-2021"
        Me.txtTieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.All), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 165.6667!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1140.333!, 52.5!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.hTCDK_ky_truoc, Me.hTBCHT_ky_truoc, Me.hTCDK_ky, Me.hTBCHT_ky, Me.XrTableCell9, Me.hSo_tin_chi_dk, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell15, Me.XrTableCell12, Me.XrTableCell14})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.36273084807064881R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Mã sinh viên"
        Me.XrTableCell2.Weight = 1.6372691519293512R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Họ tên"
        Me.XrTableCell3.Weight = 1.8840217875782665R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Lớp"
        Me.XrTableCell4.Weight = 1.7452972075021274R
        '
        'hTCDK_ky_truoc
        '
        Me.hTCDK_ky_truoc.Dpi = 100.0!
        Me.hTCDK_ky_truoc.Name = "hTCDK_ky_truoc"
        Me.hTCDK_ky_truoc.Text = "Số TCĐK 1/20-21"
        Me.hTCDK_ky_truoc.Weight = 0.77577581711453095R
        '
        'hTBCHT_ky_truoc
        '
        Me.hTBCHT_ky_truoc.Dpi = 100.0!
        Me.hTBCHT_ky_truoc.Name = "hTBCHT_ky_truoc"
        Me.hTBCHT_ky_truoc.Text = "Điểm TBC 1/20-21"
        Me.hTBCHT_ky_truoc.Weight = 0.79686446052138838R
        '
        'hTCDK_ky
        '
        Me.hTCDK_ky.Dpi = 100.0!
        Me.hTCDK_ky.Name = "hTCDK_ky"
        Me.hTCDK_ky.Text = "Số TCĐK 2/20-21"
        Me.hTCDK_ky.Weight = 0.81002972029118867R
        '
        'hTBCHT_ky
        '
        Me.hTBCHT_ky.Dpi = 100.0!
        Me.hTBCHT_ky.Name = "hTBCHT_ky"
        Me.hTBCHT_ky.Text = "Điểm TBC 2/20-21"
        Me.hTBCHT_ky.Weight = 0.60596962551437197R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Số TC nợ"
        Me.XrTableCell9.Weight = 0.51504947410607848R
        '
        'hSo_tin_chi_dk
        '
        Me.hSo_tin_chi_dk.Dpi = 100.0!
        Me.hSo_tin_chi_dk.Name = "hSo_tin_chi_dk"
        Me.hSo_tin_chi_dk.Text = "Số TCĐK 1/22-23"
        Me.hSo_tin_chi_dk.Weight = 0.73420516603980398R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Điểm TBCTK"
        Me.XrTableCell10.Weight = 0.73420516603980398R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Số TCTLTK"
        Me.XrTableCell11.Weight = 0.61890075311268805R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "Điểm TBCTLTK"
        Me.XrTableCell15.Weight = 0.67118519456602338R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Mức xử lý"
        Me.XrTableCell12.Weight = 0.94308925942510809R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "Ghi chú"
        Me.XrTableCell14.Weight = 1.3381303262095092R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSo_tin_chi_dk, Me.f_So_tin_chi_dk, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.lblTBCHT_ky, Me.lblhTCDK_ky, Me.lblTBCHT_ky_truoc, Me.lblhTCDK_ky_truoc, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.fhTBCHT_ky, Me.fhTCDK_ky, Me.fTBCHT_ky_truoc, Me.fTCDK_ky_truoc, Me.XrLabel9})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 193.8361!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblSo_tin_chi_dk
        '
        Me.lblSo_tin_chi_dk.Dpi = 100.0!
        Me.lblSo_tin_chi_dk.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lblSo_tin_chi_dk.LocationFloat = New DevExpress.Utils.PointFloat(160.9194!, 91.99998!)
        Me.lblSo_tin_chi_dk.Name = "lblSo_tin_chi_dk"
        Me.lblSo_tin_chi_dk.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSo_tin_chi_dk.SizeF = New System.Drawing.SizeF(151.3934!, 23.0!)
        Me.lblSo_tin_chi_dk.StylePriority.UseFont = False
        '
        'f_So_tin_chi_dk
        '
        Me.f_So_tin_chi_dk.Dpi = 100.0!
        Me.f_So_tin_chi_dk.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.f_So_tin_chi_dk.LocationFloat = New DevExpress.Utils.PointFloat(312.5072!, 92.00003!)
        Me.f_So_tin_chi_dk.Name = "f_So_tin_chi_dk"
        Me.f_So_tin_chi_dk.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.f_So_tin_chi_dk.SizeF = New System.Drawing.SizeF(331.9406!, 23.00002!)
        Me.f_So_tin_chi_dk.StylePriority.UseFont = False
        Me.f_So_tin_chi_dk.Text = "Số tín chỉ đăng kí học kì 1 năm học 2020-2021"
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 100.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(312.3128!, 161.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(332.135!, 23.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "Điểm trung bình trung tích lũy toàn khóa"
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 100.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(312.5072!, 138.0001!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(331.9406!, 23.00002!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "Số tín chỉ tích lũy toàn khóa"
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 100.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(312.5072!, 115.0001!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(331.9406!, 23.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "Điểm trung bình trung toàn khóa"
        '
        'lblTBCHT_ky
        '
        Me.lblTBCHT_ky.Dpi = 100.0!
        Me.lblTBCHT_ky.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTBCHT_ky.LocationFloat = New DevExpress.Utils.PointFloat(312.3128!, 69.00003!)
        Me.lblTBCHT_ky.Name = "lblTBCHT_ky"
        Me.lblTBCHT_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTBCHT_ky.SizeF = New System.Drawing.SizeF(332.3294!, 23.0!)
        Me.lblTBCHT_ky.StylePriority.UseFont = False
        Me.lblTBCHT_ky.Text = "Điểm trung bình trung học kì 2 năm học 2020-2021"
        '
        'lblhTCDK_ky
        '
        Me.lblhTCDK_ky.Dpi = 100.0!
        Me.lblhTCDK_ky.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblhTCDK_ky.LocationFloat = New DevExpress.Utils.PointFloat(312.3128!, 45.99995!)
        Me.lblhTCDK_ky.Name = "lblhTCDK_ky"
        Me.lblhTCDK_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblhTCDK_ky.SizeF = New System.Drawing.SizeF(332.3294!, 22.99999!)
        Me.lblhTCDK_ky.StylePriority.UseFont = False
        Me.lblhTCDK_ky.Text = "Số tín chỉ đăng kí học kì 2 năm học 2020-2021"
        '
        'lblTBCHT_ky_truoc
        '
        Me.lblTBCHT_ky_truoc.Dpi = 100.0!
        Me.lblTBCHT_ky_truoc.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTBCHT_ky_truoc.LocationFloat = New DevExpress.Utils.PointFloat(312.3128!, 22.99995!)
        Me.lblTBCHT_ky_truoc.Name = "lblTBCHT_ky_truoc"
        Me.lblTBCHT_ky_truoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTBCHT_ky_truoc.SizeF = New System.Drawing.SizeF(332.3294!, 23.0!)
        Me.lblTBCHT_ky_truoc.StylePriority.UseFont = False
        Me.lblTBCHT_ky_truoc.Text = "Điểm trung bình trung học kì 1 năm học 2020-2021"
        '
        'lblhTCDK_ky_truoc
        '
        Me.lblhTCDK_ky_truoc.Dpi = 100.0!
        Me.lblhTCDK_ky_truoc.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblhTCDK_ky_truoc.LocationFloat = New DevExpress.Utils.PointFloat(312.3128!, 0.0!)
        Me.lblhTCDK_ky_truoc.Name = "lblhTCDK_ky_truoc"
        Me.lblhTCDK_ky_truoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblhTCDK_ky_truoc.SizeF = New System.Drawing.SizeF(332.3294!, 23.0!)
        Me.lblhTCDK_ky_truoc.StylePriority.UseFont = False
        Me.lblhTCDK_ky_truoc.Text = "Số tín chỉ đăng kí học kì 1 năm học 2020-2021"
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 100.0!
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(160.9194!, 160.9999!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(151.3934!, 23.0!)
        Me.XrLabel16.Text = "Điểm TBCTLTK:"
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 100.0!
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(160.9194!, 138.0001!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(151.3934!, 23.0!)
        Me.XrLabel15.Text = "Số TCTLTK:"
        '
        'XrLabel14
        '
        Me.XrLabel14.Dpi = 100.0!
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(160.9194!, 115.0001!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(151.3934!, 23.00001!)
        Me.XrLabel14.Text = "Điểm TBCTK:"
        '
        'fhTBCHT_ky
        '
        Me.fhTBCHT_ky.Dpi = 100.0!
        Me.fhTBCHT_ky.LocationFloat = New DevExpress.Utils.PointFloat(160.9194!, 68.99999!)
        Me.fhTBCHT_ky.Name = "fhTBCHT_ky"
        Me.fhTBCHT_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fhTBCHT_ky.SizeF = New System.Drawing.SizeF(151.1989!, 22.99999!)
        Me.fhTBCHT_ky.Text = "Số TBC 2/20-21:"
        '
        'fhTCDK_ky
        '
        Me.fhTCDK_ky.Dpi = 100.0!
        Me.fhTCDK_ky.LocationFloat = New DevExpress.Utils.PointFloat(160.9194!, 45.99995!)
        Me.fhTCDK_ky.Name = "fhTCDK_ky"
        Me.fhTCDK_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fhTCDK_ky.SizeF = New System.Drawing.SizeF(151.3934!, 23.0!)
        Me.fhTCDK_ky.Text = "Số TCĐK 2/20-21:"
        '
        'fTBCHT_ky_truoc
        '
        Me.fTBCHT_ky_truoc.Dpi = 100.0!
        Me.fTBCHT_ky_truoc.LocationFloat = New DevExpress.Utils.PointFloat(160.9194!, 22.99995!)
        Me.fTBCHT_ky_truoc.Name = "fTBCHT_ky_truoc"
        Me.fTBCHT_ky_truoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fTBCHT_ky_truoc.SizeF = New System.Drawing.SizeF(151.3934!, 23.0!)
        Me.fTBCHT_ky_truoc.Text = "Điểm TBC 1/20-21:"
        '
        'fTCDK_ky_truoc
        '
        Me.fTCDK_ky_truoc.Dpi = 100.0!
        Me.fTCDK_ky_truoc.LocationFloat = New DevExpress.Utils.PointFloat(160.9194!, 0.0!)
        Me.fTCDK_ky_truoc.Name = "fTCDK_ky_truoc"
        Me.fTCDK_ky_truoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fTCDK_ky_truoc.SizeF = New System.Drawing.SizeF(151.0045!, 23.0!)
        Me.fTCDK_ky_truoc.Text = "Số TCĐK 1/20-21:"
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 100.0!
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(28.99077!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(131.9286!, 23.0!)
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Ghi chú:"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'rptDanhSachDuKienXetThoiHoc
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(12, 7, 25, 44)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtTieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTCDK_ky_truoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTBCHT_ky_truoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTCDK_ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTBCHT_ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTBCHT_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblhTCDK_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTBCHT_ky_truoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblhTCDK_ky_truoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fhTBCHT_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fhTCDK_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fTBCHT_ky_truoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fTCDK_ky_truoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_TCHT_Ky_Truoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCHT_Ky_Truoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_TCHT_Ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCHT_Ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_TC_No As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCHT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_TCTL As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCTL As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDieu_kien As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_tin_chi_dk_ky_sau As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hSo_tin_chi_dk As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSo_tin_chi_dk As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents f_So_tin_chi_dk As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
