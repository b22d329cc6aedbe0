Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptDanhSachDuKienXetCanhBaoHocTap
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
        Me.Lan_canh_bao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblDieu_kien = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.txtTieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.f_So_tin_chi_dk = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSo_tin_chi_dk = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fTCDK_ky_truoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.fTBCHT_ky_truoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.fhTCDK_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.fhTBCHT_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblhTCDK_ky_truoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTBCHT_ky_truoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblhTCDK_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTBCHT_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1149.667!, 20.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.Ma_sv, Me.Ho_ten, Me.Ten_lop, Me.So_TCHT_Ky_Truoc, Me.TBCHT_Ky_Truoc, Me.So_TCHT_Ky, Me.TBCHT_Ky, Me.So_TC_No, Me.So_tin_chi_dk_ky_sau, Me.TBCHT, Me.So_TCTL, Me.TBCTL, Me.XrTableCell28, Me.Lan_canh_bao, Me.Ghi_chu})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.8R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell16.Summary = XrSummary1
        Me.XrTableCell16.Weight = 0.36273084807064879R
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
        Me.Ten_lop.Weight = 1.7887372799964725R
        '
        'So_TCHT_Ky_Truoc
        '
        Me.So_TCHT_Ky_Truoc.Dpi = 100.0!
        Me.So_TCHT_Ky_Truoc.Name = "So_TCHT_Ky_Truoc"
        Me.So_TCHT_Ky_Truoc.Text = "Số TCĐK 1/20-21"
        Me.So_TCHT_Ky_Truoc.Weight = 0.77482348825883796R
        '
        'TBCHT_Ky_Truoc
        '
        Me.TBCHT_Ky_Truoc.Dpi = 100.0!
        Me.TBCHT_Ky_Truoc.Name = "TBCHT_Ky_Truoc"
        Me.TBCHT_Ky_Truoc.Text = "Số TBC 1/20-21"
        Me.TBCHT_Ky_Truoc.Weight = 0.82388400174534772R
        '
        'So_TCHT_Ky
        '
        Me.So_TCHT_Ky.Dpi = 100.0!
        Me.So_TCHT_Ky.Name = "So_TCHT_Ky"
        Me.So_TCHT_Ky.Text = "Số TCĐK 2/20-21"
        Me.So_TCHT_Ky.Weight = 0.72281943979449212R
        '
        'TBCHT_Ky
        '
        Me.TBCHT_Ky.Dpi = 100.0!
        Me.TBCHT_Ky.Name = "TBCHT_Ky"
        Me.TBCHT_Ky.Text = "Số TBC 2/20-21"
        Me.TBCHT_Ky.Weight = 0.79109019851772715R
        '
        'So_TC_No
        '
        Me.So_TC_No.Dpi = 100.0!
        Me.So_TC_No.Name = "So_TC_No"
        Me.So_TC_No.Text = "Số TC nợ"
        Me.So_TC_No.Weight = 0.47753659382335067R
        '
        'So_tin_chi_dk_ky_sau
        '
        Me.So_tin_chi_dk_ky_sau.Dpi = 100.0!
        Me.So_tin_chi_dk_ky_sau.Name = "So_tin_chi_dk_ky_sau"
        Me.So_tin_chi_dk_ky_sau.Text = "So_tin_chi_dk_ky_sau"
        Me.So_tin_chi_dk_ky_sau.Weight = 0.54277443238265682R
        '
        'TBCHT
        '
        Me.TBCHT.Dpi = 100.0!
        Me.TBCHT.Name = "TBCHT"
        Me.TBCHT.Text = "Điểm TBCTK"
        Me.TBCHT.Weight = 0.62283341379666609R
        '
        'So_TCTL
        '
        Me.So_TCTL.Dpi = 100.0!
        Me.So_TCTL.Name = "So_TCTL"
        Me.So_TCTL.Text = "Số TCTLTK"
        Me.So_TCTL.Weight = 0.7341629614731253R
        '
        'TBCTL
        '
        Me.TBCTL.Dpi = 100.0!
        Me.TBCTL.Name = "TBCTL"
        Me.TBCTL.Text = "Điểm TBCTLTK"
        Me.TBCTL.Weight = 0.73892493183086673R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = "Cảnh báo học tập"
        Me.XrTableCell28.Weight = 1.1261237737592089R
        '
        'Lan_canh_bao
        '
        Me.Lan_canh_bao.Dpi = 100.0!
        Me.Lan_canh_bao.Name = "Lan_canh_bao"
        Me.Lan_canh_bao.Weight = 0.56014908335879939R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.Weight = 1.0781268095193401R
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
        Me.BottomMargin.HeightF = 18.16666!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDieu_kien, Me.XrLabel6, Me.XrLabel5, Me.XrTable1, Me.txtTieu_de, Me.XrLine2, Me.XrLabel4, Me.XrLabel3, Me.XrLine1, Me.XrLabel2, Me.XrLabel1})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 200.1667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblDieu_kien
        '
        Me.lblDieu_kien.Dpi = 100.0!
        Me.lblDieu_kien.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lblDieu_kien.LocationFloat = New DevExpress.Utils.PointFloat(156.9593!, 134.6667!)
        Me.lblDieu_kien.Multiline = True
        Me.lblDieu_kien.Name = "lblDieu_kien"
        Me.lblDieu_kien.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDieu_kien.SizeF = New System.Drawing.SizeF(531.7254!, 23.0!)
        Me.lblDieu_kien.StylePriority.UseFont = False
        Me.lblDieu_kien.Text = "Điểm TBC học kì 2 năm học 2020-2021 dưới 0.8"
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(28.43442!, 134.6667!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(128.0121!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Cảnh báo học tập:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(28.55567!, 111.6667!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(127.8908!, 23.00002!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "1. Điều kiện:"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 157.6667!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1149.667!, 42.5!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.hTCDK_ky_truoc, Me.hTBCHT_ky_truoc, Me.hTCDK_ky, Me.hTBCHT_ky, Me.XrTableCell9, Me.hSo_tin_chi_dk, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell15, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.36273084807064879R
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
        Me.XrTableCell4.Weight = 1.7887372799964725R
        '
        'hTCDK_ky_truoc
        '
        Me.hTCDK_ky_truoc.Dpi = 100.0!
        Me.hTCDK_ky_truoc.Name = "hTCDK_ky_truoc"
        Me.hTCDK_ky_truoc.Text = "Số TCĐK 1/20-21"
        Me.hTCDK_ky_truoc.Weight = 0.774823488258838R
        '
        'hTBCHT_ky_truoc
        '
        Me.hTBCHT_ky_truoc.Dpi = 100.0!
        Me.hTBCHT_ky_truoc.Name = "hTBCHT_ky_truoc"
        Me.hTBCHT_ky_truoc.Text = "Điểm TBC 1/20-21"
        Me.hTBCHT_ky_truoc.Weight = 0.82388400174534772R
        '
        'hTCDK_ky
        '
        Me.hTCDK_ky.Dpi = 100.0!
        Me.hTCDK_ky.Name = "hTCDK_ky"
        Me.hTCDK_ky.Text = "Số TCĐK 2/20-21"
        Me.hTCDK_ky.Weight = 0.72281943979449212R
        '
        'hTBCHT_ky
        '
        Me.hTBCHT_ky.Dpi = 100.0!
        Me.hTBCHT_ky.Name = "hTBCHT_ky"
        Me.hTBCHT_ky.Text = "Điểm TBC 2/20-21"
        Me.hTBCHT_ky.Weight = 0.79109019851772715R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Số TC nợ"
        Me.XrTableCell9.Weight = 0.47753659382335067R
        '
        'hSo_tin_chi_dk
        '
        Me.hSo_tin_chi_dk.Dpi = 100.0!
        Me.hSo_tin_chi_dk.Name = "hSo_tin_chi_dk"
        Me.hSo_tin_chi_dk.Text = "Số TCĐK 1/22-23"
        Me.hSo_tin_chi_dk.Weight = 0.54277443238265682R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Điểm TBCTK"
        Me.XrTableCell10.Weight = 0.62283341379666609R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Số TCTLTK"
        Me.XrTableCell11.Weight = 0.7341629614731253R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "Điểm TBCTLTK"
        Me.XrTableCell15.Weight = 0.73892493183086673R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Mức xử lý"
        Me.XrTableCell12.Weight = 1.1261237737592089R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Số lần cảnh báo HT"
        Me.XrTableCell13.Weight = 0.56014908335879939R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "Ghi chú"
        Me.XrTableCell14.Weight = 1.0781268095193401R
        '
        'txtTieu_de
        '
        Me.txtTieu_de.Dpi = 100.0!
        Me.txtTieu_de.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.1794864!, 59.5!)
        Me.txtTieu_de.Multiline = True
        Me.txtTieu_de.Name = "txtTieu_de"
        Me.txtTieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTieu_de.SizeF = New System.Drawing.SizeF(1149.488!, 52.16667!)
        Me.txtTieu_de.StylePriority.UseFont = False
        Me.txtTieu_de.StylePriority.UseTextAlignment = False
        Me.txtTieu_de.Text = "DANH SÁCH DỰ KIẾN XÉT CẢNH BÁO HỌC TẬP SINH VIÊN K18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HỌC KỲ II NĂM HỌC 2020-2021"
        Me.txtTieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(689.0437!, 46.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(130, 130, 0, 0, 100.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(460.6233!, 2.000011!)
        Me.XrLine2.StylePriority.UsePadding = False
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(688.6848!, 23.00001!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(461.1034!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(688.6848!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(461.1034!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.3589728!, 46.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(80, 80, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(444.3281!, 2.000011!)
        Me.XrLine1.StylePriority.UsePadding = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.1794864!, 23.00001!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(444.5075!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "NORTHWIND COLLEGE"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.1794864!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(444.5075!, 23.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "NORTHWIND UNIVERSITY"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.f_So_tin_chi_dk, Me.lblSo_tin_chi_dk, Me.XrLabel9, Me.fTCDK_ky_truoc, Me.fTBCHT_ky_truoc, Me.fhTCDK_ky, Me.fhTBCHT_ky, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16, Me.lblhTCDK_ky_truoc, Me.lblTBCHT_ky_truoc, Me.lblhTCDK_ky, Me.lblTBCHT_ky, Me.XrLabel21, Me.XrLabel22, Me.XrLabel23})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 214.1666!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'f_So_tin_chi_dk
        '
        Me.f_So_tin_chi_dk.Dpi = 100.0!
        Me.f_So_tin_chi_dk.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.f_So_tin_chi_dk.LocationFloat = New DevExpress.Utils.PointFloat(304.827!, 115.0!)
        Me.f_So_tin_chi_dk.Name = "f_So_tin_chi_dk"
        Me.f_So_tin_chi_dk.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.f_So_tin_chi_dk.SizeF = New System.Drawing.SizeF(383.8577!, 23.00002!)
        Me.f_So_tin_chi_dk.StylePriority.UseFont = False
        Me.f_So_tin_chi_dk.Text = "Số tín chỉ đăng kí học kì 1 năm học 2020-2021"
        '
        'lblSo_tin_chi_dk
        '
        Me.lblSo_tin_chi_dk.Dpi = 100.0!
        Me.lblSo_tin_chi_dk.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.lblSo_tin_chi_dk.LocationFloat = New DevExpress.Utils.PointFloat(157.1389!, 115.0!)
        Me.lblSo_tin_chi_dk.Name = "lblSo_tin_chi_dk"
        Me.lblSo_tin_chi_dk.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSo_tin_chi_dk.SizeF = New System.Drawing.SizeF(147.2338!, 23.00001!)
        Me.lblSo_tin_chi_dk.StylePriority.UseFont = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 100.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(28.40183!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(128.0446!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Ghi chú:"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fTCDK_ky_truoc
        '
        Me.fTCDK_ky_truoc.Dpi = 100.0!
        Me.fTCDK_ky_truoc.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.fTCDK_ky_truoc.LocationFloat = New DevExpress.Utils.PointFloat(156.9595!, 0.0!)
        Me.fTCDK_ky_truoc.Name = "fTCDK_ky_truoc"
        Me.fTCDK_ky_truoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fTCDK_ky_truoc.SizeF = New System.Drawing.SizeF(147.5086!, 23.0!)
        Me.fTCDK_ky_truoc.StylePriority.UseFont = False
        Me.fTCDK_ky_truoc.Text = "Số TCĐK 1/20-21:"
        '
        'fTBCHT_ky_truoc
        '
        Me.fTBCHT_ky_truoc.Dpi = 100.0!
        Me.fTBCHT_ky_truoc.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.fTBCHT_ky_truoc.LocationFloat = New DevExpress.Utils.PointFloat(156.9593!, 22.99992!)
        Me.fTBCHT_ky_truoc.Name = "fTBCHT_ky_truoc"
        Me.fTBCHT_ky_truoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fTBCHT_ky_truoc.SizeF = New System.Drawing.SizeF(146.9958!, 23.0!)
        Me.fTBCHT_ky_truoc.StylePriority.UseFont = False
        Me.fTBCHT_ky_truoc.Text = "Điểm TBC 1/20-21:"
        '
        'fhTCDK_ky
        '
        Me.fhTCDK_ky.Dpi = 100.0!
        Me.fhTCDK_ky.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.fhTCDK_ky.LocationFloat = New DevExpress.Utils.PointFloat(156.9593!, 46.0!)
        Me.fhTCDK_ky.Name = "fhTCDK_ky"
        Me.fhTCDK_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fhTCDK_ky.SizeF = New System.Drawing.SizeF(147.1387!, 23.00001!)
        Me.fhTCDK_ky.StylePriority.UseFont = False
        Me.fhTCDK_ky.Text = "Số TCĐK 2/20-21:"
        '
        'fhTBCHT_ky
        '
        Me.fhTBCHT_ky.Dpi = 100.0!
        Me.fhTBCHT_ky.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.fhTBCHT_ky.LocationFloat = New DevExpress.Utils.PointFloat(156.9593!, 68.99992!)
        Me.fhTBCHT_ky.Name = "fhTBCHT_ky"
        Me.fhTBCHT_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fhTBCHT_ky.SizeF = New System.Drawing.SizeF(147.1387!, 23.0!)
        Me.fhTBCHT_ky.StylePriority.UseFont = False
        Me.fhTBCHT_ky.Text = "Số TBC 2/20-21:"
        '
        'XrLabel14
        '
        Me.XrLabel14.Dpi = 100.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(156.9593!, 92.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(147.1387!, 23.00002!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "Điểm TBCTK:"
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 100.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(156.9593!, 138.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(146.9958!, 23.00003!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "Số TCTLTK:"
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 100.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(157.1389!, 161.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(147.3291!, 23.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "Điểm TBCTLTK:"
        '
        'lblhTCDK_ky_truoc
        '
        Me.lblhTCDK_ky_truoc.Dpi = 100.0!
        Me.lblhTCDK_ky_truoc.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblhTCDK_ky_truoc.LocationFloat = New DevExpress.Utils.PointFloat(305.186!, 0.0!)
        Me.lblhTCDK_ky_truoc.Name = "lblhTCDK_ky_truoc"
        Me.lblhTCDK_ky_truoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblhTCDK_ky_truoc.SizeF = New System.Drawing.SizeF(383.4987!, 23.0!)
        Me.lblhTCDK_ky_truoc.StylePriority.UseFont = False
        Me.lblhTCDK_ky_truoc.Text = "Số tín chỉ đăng kí học kì 1 năm học 2020-2021"
        '
        'lblTBCHT_ky_truoc
        '
        Me.lblTBCHT_ky_truoc.Dpi = 100.0!
        Me.lblTBCHT_ky_truoc.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblTBCHT_ky_truoc.LocationFloat = New DevExpress.Utils.PointFloat(304.827!, 22.99992!)
        Me.lblTBCHT_ky_truoc.Name = "lblTBCHT_ky_truoc"
        Me.lblTBCHT_ky_truoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTBCHT_ky_truoc.SizeF = New System.Drawing.SizeF(383.8577!, 23.0!)
        Me.lblTBCHT_ky_truoc.StylePriority.UseFont = False
        Me.lblTBCHT_ky_truoc.Text = "Điểm trung bình trung học kì 1 năm học 2020-2021"
        '
        'lblhTCDK_ky
        '
        Me.lblhTCDK_ky.Dpi = 100.0!
        Me.lblhTCDK_ky.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblhTCDK_ky.LocationFloat = New DevExpress.Utils.PointFloat(304.827!, 46.0!)
        Me.lblhTCDK_ky.Name = "lblhTCDK_ky"
        Me.lblhTCDK_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblhTCDK_ky.SizeF = New System.Drawing.SizeF(383.8577!, 22.99999!)
        Me.lblhTCDK_ky.StylePriority.UseFont = False
        Me.lblhTCDK_ky.Text = "Số tín chỉ đăng kí học kì 2 năm học 2020-2021"
        '
        'lblTBCHT_ky
        '
        Me.lblTBCHT_ky.Dpi = 100.0!
        Me.lblTBCHT_ky.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblTBCHT_ky.LocationFloat = New DevExpress.Utils.PointFloat(304.827!, 68.99992!)
        Me.lblTBCHT_ky.Name = "lblTBCHT_ky"
        Me.lblTBCHT_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTBCHT_ky.SizeF = New System.Drawing.SizeF(383.8577!, 23.0!)
        Me.lblTBCHT_ky.StylePriority.UseFont = False
        Me.lblTBCHT_ky.Text = "Điểm trung bình trung học kì 2 năm học 2020-2021"
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 100.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(304.827!, 92.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(383.8577!, 23.00001!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "Điểm trung bình trung toàn khóa"
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 100.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(304.827!, 138.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(383.8577!, 23.00003!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "Số tín chỉ tích lũy toàn khóa"
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 100.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(304.827!, 160.9998!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(383.8577!, 23.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "Điểm trung bình trung tích lũy toàn khóa"
        '
        'rptDanhSachDuKienXetCanhBaoHocTap
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(12, 6, 28, 18)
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
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents Lan_canh_bao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu As DevExpress.XtraReports.UI.XRTableCell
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
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDieu_kien As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fTCDK_ky_truoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fTBCHT_ky_truoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fhTCDK_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fhTBCHT_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblhTCDK_ky_truoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTBCHT_ky_truoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblhTCDK_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTBCHT_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_tin_chi_dk_ky_sau As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hSo_tin_chi_dk As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents f_So_tin_chi_dk As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSo_tin_chi_dk As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
