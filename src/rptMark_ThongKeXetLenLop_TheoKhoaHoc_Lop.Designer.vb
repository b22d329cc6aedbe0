Namespace TorvoLor
Partial Class rptMark_ThongKeXetLenLop_TheoKhoaHoc_Lop
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  

    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptMark_ThongKeXetLenLop_TheoKhoaHoc_Lop))
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary34 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tyle_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tyle_gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tyle_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tyle_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tyle_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_HT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tyle_HT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_CB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tyle_CB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_TH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tyle_TH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Tieu_de_bao_cao2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_bao_cao1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTyle_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTyle_gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTyle_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTyle_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTyle_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_HT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTyle_HT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_CB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTyle_CB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZSo_TH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTyle_TH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de_nguoi_ky1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Ten_khoa1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KSo_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KSo_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KTyle_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KSo_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KTyle_gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KSo_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KTyle_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KSo_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KTyle_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KSo_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KTyle_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KSo_HT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KTyle_HT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KSo_CB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KTyle_CB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KSo_TH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KTyle_TH = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 23.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1111.0!, 22.99999!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Ten_lop, Me.So_sv, Me.So_XS, Me.Tyle_XS, Me.So_Gioi, Me.Tyle_gioi, Me.So_Kha, Me.Tyle_Kha, Me.So_TB, Me.Tyle_TB, Me.So_Yeu, Me.Tyle_Yeu, Me.So_HT, Me.Tyle_HT, Me.So_CB, Me.Tyle_CB, Me.So_TH, Me.Tyle_TH})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'Ten_lop
        '
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ten_lop.StylePriority.UsePadding = False
        Me.Ten_lop.StylePriority.UseTextAlignment = False
        Me.Ten_lop.Text = "Ten_lop"
        Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_lop.Weight = 1.075045478999325R
        '
        'So_sv
        '
        Me.So_sv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_sv.Name = "So_sv"
        Me.So_sv.StylePriority.UseBorders = False
        Me.So_sv.Weight = 0.48462814378776264R
        '
        'So_XS
        '
        Me.So_XS.Name = "So_XS"
        XrSummary1.FormatString = "{0:0.00%}"
        Me.So_XS.Summary = XrSummary1
        Me.So_XS.Text = "So_XS"
        Me.So_XS.Weight = 0.3434779003351644R
        '
        'Tyle_XS
        '
        Me.Tyle_XS.Name = "Tyle_XS"
        XrSummary2.FormatString = "{0:0.00%}"
        Me.Tyle_XS.Summary = XrSummary2
        Me.Tyle_XS.Text = "Tyle_XS"
        Me.Tyle_XS.Weight = 0.5238109261647983R
        '
        'So_Gioi
        '
        Me.So_Gioi.Name = "So_Gioi"
        Me.So_Gioi.Text = "So_Gioi"
        Me.So_Gioi.Weight = 0.4021989483109709R
        '
        'Tyle_gioi
        '
        Me.Tyle_gioi.Name = "Tyle_gioi"
        XrSummary3.FormatString = "{0:0.00%}"
        Me.Tyle_gioi.Summary = XrSummary3
        Me.Tyle_gioi.Text = "Tyle_gioi"
        Me.Tyle_gioi.Weight = 0.4455229572721462R
        '
        'So_Kha
        '
        Me.So_Kha.Name = "So_Kha"
        Me.So_Kha.Text = "So_Kha"
        Me.So_Kha.Weight = 0.3515348778080284R
        '
        'Tyle_Kha
        '
        Me.Tyle_Kha.Name = "Tyle_Kha"
        XrSummary4.FormatString = "{0:0.00%}"
        Me.Tyle_Kha.Summary = XrSummary4
        Me.Tyle_Kha.Text = "Tyle_Kha"
        Me.Tyle_Kha.Weight = 0.41054377022253064R
        '
        'So_TB
        '
        Me.So_TB.Name = "So_TB"
        Me.So_TB.Text = "So_TB"
        Me.So_TB.Weight = 0.3233906286933557R
        '
        'Tyle_TB
        '
        Me.Tyle_TB.Name = "Tyle_TB"
        XrSummary5.FormatString = "{0:0.00%}"
        Me.Tyle_TB.Summary = XrSummary5
        Me.Tyle_TB.Text = "Tyle_TB"
        Me.Tyle_TB.Weight = 0.463736266237384R
        '
        'So_Yeu
        '
        Me.So_Yeu.Name = "So_Yeu"
        Me.So_Yeu.Text = "So_Yeu"
        Me.So_Yeu.Weight = 0.32338800926267774R
        '
        'Tyle_Yeu
        '
        Me.Tyle_Yeu.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Tyle_Yeu.Name = "Tyle_Yeu"
        Me.Tyle_Yeu.StylePriority.UseFont = False
        XrSummary6.FormatString = "{0:0.00%}"
        Me.Tyle_Yeu.Summary = XrSummary6
        Me.Tyle_Yeu.Text = "Tyle_Yeu"
        Me.Tyle_Yeu.Weight = 0.38159482778988696R
        '
        'So_HT
        '
        Me.So_HT.Name = "So_HT"
        Me.So_HT.Text = "So_HT"
        Me.So_HT.Weight = 0.29693985915856663R
        '
        'Tyle_HT
        '
        Me.Tyle_HT.Name = "Tyle_HT"
        Me.Tyle_HT.Text = "Tyle_HT"
        Me.Tyle_HT.Weight = 0.4296695723429696R
        '
        'So_CB
        '
        Me.So_CB.Name = "So_CB"
        Me.So_CB.Text = "So_CB"
        Me.So_CB.Weight = 0.39100703850609564R
        '
        'Tyle_CB
        '
        Me.Tyle_CB.Name = "Tyle_CB"
        Me.Tyle_CB.Text = "Tyle_CB"
        Me.Tyle_CB.Weight = 0.40139707773956496R
        '
        'So_TH
        '
        Me.So_TH.Name = "So_TH"
        Me.So_TH.Text = "So_TH"
        Me.So_TH.Weight = 0.4260563890120896R
        '
        'Tyle_TH
        '
        Me.Tyle_TH.Name = "Tyle_TH"
        Me.Tyle_TH.Text = "Tyle_TH"
        Me.Tyle_TH.Weight = 0.4260563890120896R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 17.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 27.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLine2, Me.Tieu_de_ten_truong, Me.XrLabel1, Me.XrLabel2, Me.XrPictureBox1, Me.Tieu_de_bao_cao2, Me.Tieu_de_bao_cao1, Me.Tieu_de_ten_bo})
        Me.ReportHeader.HeightF = 117.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(297.9167!, 45.91668!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(151.3958!, 2.083336!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(691.3956!, 50.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(124.2917!, 2.083332!)
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(203.125!, 22.91667!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(340.9792!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(566.0414!, 25.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(375.0!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(566.0414!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(375.0001!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(151.0417!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(49.94764!, 50.0!)
        Me.XrPictureBox1.Visible = False
        '
        'Tieu_de_bao_cao2
        '
        Me.Tieu_de_bao_cao2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_bao_cao2.LocationFloat = New DevExpress.Utils.PointFloat(175.1771!, 84.95832!)
        Me.Tieu_de_bao_cao2.Name = "Tieu_de_bao_cao2"
        Me.Tieu_de_bao_cao2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_bao_cao2.SizeF = New System.Drawing.SizeF(744.7292!, 28.20833!)
        Me.Tieu_de_bao_cao2.StylePriority.UseFont = False
        Me.Tieu_de_bao_cao2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_bao_cao2.Text = "Tieu_de1"
        Me.Tieu_de_bao_cao2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_bao_cao1
        '
        Me.Tieu_de_bao_cao1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_bao_cao1.LocationFloat = New DevExpress.Utils.PointFloat(161.0417!, 56.75004!)
        Me.Tieu_de_bao_cao1.Name = "Tieu_de_bao_cao1"
        Me.Tieu_de_bao_cao1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_bao_cao1.SizeF = New System.Drawing.SizeF(773.0!, 28.20833!)
        Me.Tieu_de_bao_cao1.StylePriority.UseFont = False
        Me.Tieu_de_bao_cao1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_bao_cao1.Text = "Tieu_de_bao_cao1"
        Me.Tieu_de_bao_cao1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(203.125!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(340.9792!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.HeightF = 44.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1111.0!, 44.25!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell8, Me.XrTableCell10, Me.XrTableCell1, Me.XrTableCell9, Me.XrTableCell5, Me.XrTableCell15, Me.XrTableCell14, Me.XrTableCell7})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Lớp"
        Me.XrTableCell2.Weight = 1.0750452886287838R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Sĩ số"
        Me.XrTableCell3.Weight = 0.49566799361751024R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel11, Me.XrLabel3, Me.XrLabel12})
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Weight = 0.8562491664081591R
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.62501!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(46.75183!, 25.62501!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "Số SV"
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(3.051758E-05!, 1.624997!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(120.4168!, 17.0!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.Text = "Xuất sắc"
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(46.75183!, 18.62501!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(73.66504!, 25.62501!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.Text = "Tỷ lệ"
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.XrLabel5, Me.XrLabel4})
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Weight = 0.8477226971275076R
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 1.999982!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(118.2177!, 16.62501!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.Text = "Giỏi"
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 18.62501!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(55.5625!, 24.99995!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Số SV"
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(56.89597!, 18.62501!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(62.32175!, 24.99995!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.Text = "Tỷ lệ"
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9, Me.XrLabel8, Me.XrLabel7})
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Weight = 0.7620790823554848R
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.3334656!, 1.999982!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(106.8398!, 16.62501!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.Text = "Khá"
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.3334656!, 18.62501!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(49.10382!, 24.99994!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Số SV"
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(49.43732!, 18.62501!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(57.73596!, 24.99995!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.Text = "Tỷ lệ"
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.XrLabel13, Me.XrLabel10})
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Weight = 0.7871258551199214R
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.999982!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(110.4792!, 16.62501!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.Text = "Trung bình"
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.62501!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(45.47925!, 24.99997!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "Số SV"
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(45.47925!, 18.62497!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(64.99994!, 24.99997!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.Text = "Tỷ lệ"
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel17, Me.XrLabel16, Me.XrLabel15})
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Weight = 0.7120932118874924R
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.999982!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(100.1437!, 16.62501!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.Text = "Yếu"
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.62501!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(45.479!, 24.99994!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "Số SV"
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(45.479!, 18.62501!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(53.66479!, 24.99995!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.Text = "Tỷ lệ"
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.XrLabel19, Me.XrLabel18})
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Weight = 0.7194998804626803R
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(37.14594!, 18.62501!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(62.9978!, 24.99995!)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.Text = "Tỷ lệ"
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(0.999939!, 18.62497!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(36.146!, 23.99995!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.Text = "Số SV"
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.624997!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(100.1437!, 16.62501!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.Text = "Học tiếp"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel23, Me.XrLabel22, Me.XrLabel21})
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Weight = 0.7924033312099344R
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(55.04541!, 18.62496!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(56.39258!, 24.99995!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.Text = "Tỷ lệ"
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(0.7305298!, 18.62497!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(53.58435!, 23.99995!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "Số SV"
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.999958!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(111.438!, 17.62501!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.Text = "Cảnh báo"
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel26, Me.XrLabel25, Me.XrLabel24})
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 0.8521135066055727R
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(58.83521!, 18.625!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(60.39258!, 24.99995!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.Text = "Tỷ lệ"
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 19.62501!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(56.31488!, 23.99995!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.Text = "Số SV"
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(117.438!, 16.62501!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.Text = "Thôi học"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.Tieu_de_nguoi_ky1, Me.Tieu_de_chuc_danh4, Me.Tieu_de_nguoi_ky4, Me.Tieu_de_noi_ky, Me.Tieu_de_chuc_danh2, Me.Tieu_de_nguoi_ky3, Me.Tieu_de_chuc_danh3, Me.Tieu_de_chuc_danh1, Me.Tieu_de_nguoi_ky2, Me.Tieu_de_ngay_ky})
        Me.ReportFooter.HeightF = 180.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1111.0!, 22.99999!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.ZSo_sv, Me.ZSo_XS, Me.ZTyle_XS, Me.ZSo_Gioi, Me.ZTyle_gioi, Me.ZSo_Kha, Me.ZTyle_Kha, Me.ZSo_TB, Me.ZTyle_TB, Me.ZSo_Yeu, Me.ZTyle_Yeu, Me.ZSo_HT, Me.ZTyle_HT, Me.ZSo_CB, Me.ZTyle_CB, Me.ZSo_TH, Me.ZTyle_TH})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTableCell4.StylePriority.UsePadding = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "TỔNG SỐ SINH VIÊN"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell4.Weight = 1.075045478999325R
        '
        'ZSo_sv
        '
        Me.ZSo_sv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ZSo_sv.Name = "ZSo_sv"
        Me.ZSo_sv.StylePriority.UseBorders = False
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZSo_sv.Summary = XrSummary7
        Me.ZSo_sv.Weight = 0.48462814378776264R
        '
        'ZSo_XS
        '
        Me.ZSo_XS.Name = "ZSo_XS"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZSo_XS.Summary = XrSummary8
        Me.ZSo_XS.Text = "So_XS"
        Me.ZSo_XS.Weight = 0.3434779003351644R
        '
        'ZTyle_XS
        '
        Me.ZTyle_XS.Name = "ZTyle_XS"
        XrSummary9.FormatString = "{0:0.00%}"
        XrSummary9.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.ZTyle_XS.Summary = XrSummary9
        Me.ZTyle_XS.Text = "Tyle_XS"
        Me.ZTyle_XS.Weight = 0.5238109261647983R
        '
        'ZSo_Gioi
        '
        Me.ZSo_Gioi.Name = "ZSo_Gioi"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZSo_Gioi.Summary = XrSummary10
        Me.ZSo_Gioi.Text = "So_Gioi"
        Me.ZSo_Gioi.Weight = 0.4021989483109709R
        '
        'ZTyle_gioi
        '
        Me.ZTyle_gioi.Name = "ZTyle_gioi"
        XrSummary11.FormatString = "{0:0.00%}"
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.ZTyle_gioi.Summary = XrSummary11
        Me.ZTyle_gioi.Text = "Tyle_gioi"
        Me.ZTyle_gioi.Weight = 0.4455229572721462R
        '
        'ZSo_Kha
        '
        Me.ZSo_Kha.Name = "ZSo_Kha"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZSo_Kha.Summary = XrSummary12
        Me.ZSo_Kha.Text = "So_Kha"
        Me.ZSo_Kha.Weight = 0.3515348778080284R
        '
        'ZTyle_Kha
        '
        Me.ZTyle_Kha.Name = "ZTyle_Kha"
        XrSummary13.FormatString = "{0:0.00%}"
        XrSummary13.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.ZTyle_Kha.Summary = XrSummary13
        Me.ZTyle_Kha.Text = "Tyle_Kha"
        Me.ZTyle_Kha.Weight = 0.41054377022253064R
        '
        'ZSo_TB
        '
        Me.ZSo_TB.Name = "ZSo_TB"
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZSo_TB.Summary = XrSummary14
        Me.ZSo_TB.Text = "So_TB"
        Me.ZSo_TB.Weight = 0.3233906286933557R
        '
        'ZTyle_TB
        '
        Me.ZTyle_TB.Name = "ZTyle_TB"
        XrSummary15.FormatString = "{0:0.00%}"
        XrSummary15.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.ZTyle_TB.Summary = XrSummary15
        Me.ZTyle_TB.Text = "Tyle_TB"
        Me.ZTyle_TB.Weight = 0.463736266237384R
        '
        'ZSo_Yeu
        '
        Me.ZSo_Yeu.Name = "ZSo_Yeu"
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZSo_Yeu.Summary = XrSummary16
        Me.ZSo_Yeu.Text = "So_Yeu"
        Me.ZSo_Yeu.Weight = 0.32338800926267774R
        '
        'ZTyle_Yeu
        '
        Me.ZTyle_Yeu.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ZTyle_Yeu.Name = "ZTyle_Yeu"
        Me.ZTyle_Yeu.StylePriority.UseFont = False
        XrSummary17.FormatString = "{0:0.00%}"
        XrSummary17.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.ZTyle_Yeu.Summary = XrSummary17
        Me.ZTyle_Yeu.Text = "ZTyle_Yeu"
        Me.ZTyle_Yeu.Weight = 0.38159482778988696R
        '
        'ZSo_HT
        '
        Me.ZSo_HT.Name = "ZSo_HT"
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZSo_HT.Summary = XrSummary18
        Me.ZSo_HT.Text = "ZSo_HT"
        Me.ZSo_HT.Weight = 0.29693985915856663R
        '
        'ZTyle_HT
        '
        Me.ZTyle_HT.Name = "ZTyle_HT"
        Me.ZTyle_HT.Text = "ZTyle_HT"
        Me.ZTyle_HT.Weight = 0.4296695723429696R
        '
        'ZSo_CB
        '
        Me.ZSo_CB.Name = "ZSo_CB"
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZSo_CB.Summary = XrSummary19
        Me.ZSo_CB.Text = "ZSo_CB"
        Me.ZSo_CB.Weight = 0.39100703850609564R
        '
        'ZTyle_CB
        '
        Me.ZTyle_CB.Name = "ZTyle_CB"
        Me.ZTyle_CB.Text = "ZTyle_CB"
        Me.ZTyle_CB.Weight = 0.40139707773956496R
        '
        'ZSo_TH
        '
        Me.ZSo_TH.Name = "ZSo_TH"
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZSo_TH.Summary = XrSummary20
        Me.ZSo_TH.Text = "ZSo_TH"
        Me.ZSo_TH.Weight = 0.4260563890120896R
        '
        'ZTyle_TH
        '
        Me.ZTyle_TH.Name = "ZTyle_TH"
        Me.ZTyle_TH.Text = "ZTyle_TH"
        Me.ZTyle_TH.Weight = 0.4260563890120896R
        '
        'Tieu_de_nguoi_ky1
        '
        Me.Tieu_de_nguoi_ky1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky1.LocationFloat = New DevExpress.Utils.PointFloat(59.375!, 141.7917!)
        Me.Tieu_de_nguoi_ky1.Name = "Tieu_de_nguoi_ky1"
        Me.Tieu_de_nguoi_ky1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky1.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_nguoi_ky1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky1.Text = "Tieu_de_nguoi_ky1"
        Me.Tieu_de_nguoi_ky1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(787.4578!, 56.375!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_chuc_danh4.Visible = False
        '
        'Tieu_de_nguoi_ky4
        '
        Me.Tieu_de_nguoi_ky4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky4.LocationFloat = New DevExpress.Utils.PointFloat(787.4578!, 143.8751!)
        Me.Tieu_de_nguoi_ky4.Name = "Tieu_de_nguoi_ky4"
        Me.Tieu_de_nguoi_ky4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky4.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_nguoi_ky4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky4.Text = "Tieu_de_nguoi_ky4"
        Me.Tieu_de_nguoi_ky4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_nguoi_ky4.Visible = False
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(727.041!, 33.37498!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(119.7291!, 22.99999!)
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Tieu_de_chuc_danh2
        '
        Me.Tieu_de_chuc_danh2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2.LocationFloat = New DevExpress.Utils.PointFloat(59.375!, 54.29166!)
        Me.Tieu_de_chuc_danh2.Name = "Tieu_de_chuc_danh2"
        Me.Tieu_de_chuc_danh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_chuc_danh2.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2.Text = "Tieu_de_chuc_danh2"
        Me.Tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_chuc_danh2.Visible = False
        '
        'Tieu_de_nguoi_ky3
        '
        Me.Tieu_de_nguoi_ky3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky3.LocationFloat = New DevExpress.Utils.PointFloat(787.4578!, 143.8751!)
        Me.Tieu_de_nguoi_ky3.Name = "Tieu_de_nguoi_ky3"
        Me.Tieu_de_nguoi_ky3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky3.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_nguoi_ky3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky3.Text = "Tieu_de_nguoi_ky3"
        Me.Tieu_de_nguoi_ky3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(787.4578!, 56.375!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.Text = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh1
        '
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(59.375!, 54.29166!)
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh1.Text = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky2
        '
        Me.Tieu_de_nguoi_ky2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky2.LocationFloat = New DevExpress.Utils.PointFloat(59.375!, 141.7917!)
        Me.Tieu_de_nguoi_ky2.Name = "Tieu_de_nguoi_ky2"
        Me.Tieu_de_nguoi_ky2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky2.SizeF = New System.Drawing.SizeF(208.2708!, 22.99999!)
        Me.Tieu_de_nguoi_ky2.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky2.Text = "Tieu_de_nguoi_ky2"
        Me.Tieu_de_nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_nguoi_ky2.Visible = False
        '
        'Tieu_de_ngay_ky
        '
        Me.Tieu_de_ngay_ky.LocationFloat = New DevExpress.Utils.PointFloat(849.1246!, 33.37498!)
        Me.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ky.SizeF = New System.Drawing.SizeF(171.0834!, 22.99999!)
        Me.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ky.Text = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'FormattingRule1
        '
        Me.FormattingRule1.Formatting.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'PageFooter
        '
        Me.PageFooter.HeightF = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.GroupHeader1.HeightF = 23.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(1111.0!, 22.99999!)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.Khoa_hoc})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Text = "Khóa:"
        Me.XrTableCell6.Weight = 0.6583319834887185R
        '
        'Khoa_hoc
        '
        Me.Khoa_hoc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_hoc.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Khoa_hoc.Name = "Khoa_hoc"
        Me.Khoa_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Khoa_hoc.StylePriority.UseBorders = False
        Me.Khoa_hoc.StylePriority.UseFont = False
        Me.Khoa_hoc.StylePriority.UsePadding = False
        Me.Khoa_hoc.StylePriority.UseTextAlignment = False
        XrSummary21.FormatString = "{0:0.00%}"
        Me.Khoa_hoc.Summary = XrSummary21
        Me.Khoa_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Khoa_hoc.Weight = 7.241667077166689R
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.GroupFooter1.HeightF = 23.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(1111.0!, 22.99999!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Ten_khoa1, Me.KSo_sv, Me.KSo_XS, Me.KTyle_XS, Me.KSo_Gioi, Me.KTyle_gioi, Me.KSo_Kha, Me.KTyle_Kha, Me.KSo_TB, Me.KTyle_TB, Me.KSo_Yeu, Me.KTyle_Yeu, Me.KSo_HT, Me.KTyle_HT, Me.KSo_CB, Me.KTyle_CB, Me.KSo_TH, Me.KTyle_TH})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'Ten_khoa1
        '
        Me.Ten_khoa1.Name = "Ten_khoa1"
        Me.Ten_khoa1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ten_khoa1.StylePriority.UsePadding = False
        Me.Ten_khoa1.StylePriority.UseTextAlignment = False
        Me.Ten_khoa1.Text = "Tổng khóa"
        Me.Ten_khoa1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Ten_khoa1.Weight = 1.075045478999325R
        '
        'KSo_sv
        '
        Me.KSo_sv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.KSo_sv.Name = "KSo_sv"
        Me.KSo_sv.StylePriority.UseBorders = False
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.KSo_sv.Summary = XrSummary22
        Me.KSo_sv.Weight = 0.48462814378776264R
        '
        'KSo_XS
        '
        Me.KSo_XS.Name = "KSo_XS"
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.KSo_XS.Summary = XrSummary23
        Me.KSo_XS.Text = "So_XS"
        Me.KSo_XS.Weight = 0.3434779003351644R
        '
        'KTyle_XS
        '
        Me.KTyle_XS.Name = "KTyle_XS"
        XrSummary24.FormatString = "{0:0.00%}"
        XrSummary24.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.KTyle_XS.Summary = XrSummary24
        Me.KTyle_XS.Text = "Tyle_XS"
        Me.KTyle_XS.Weight = 0.5238109261647983R
        '
        'KSo_Gioi
        '
        Me.KSo_Gioi.Name = "KSo_Gioi"
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.KSo_Gioi.Summary = XrSummary25
        Me.KSo_Gioi.Text = "So_Gioi"
        Me.KSo_Gioi.Weight = 0.4021989483109709R
        '
        'KTyle_gioi
        '
        Me.KTyle_gioi.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KTyle_gioi.Name = "KTyle_gioi"
        Me.KTyle_gioi.StylePriority.UseFont = False
        XrSummary26.FormatString = "{0:0.00%}"
        XrSummary26.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.KTyle_gioi.Summary = XrSummary26
        Me.KTyle_gioi.Text = "Tyle_gioi"
        Me.KTyle_gioi.Weight = 0.4455229572721462R
        '
        'KSo_Kha
        '
        Me.KSo_Kha.Name = "KSo_Kha"
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.KSo_Kha.Summary = XrSummary27
        Me.KSo_Kha.Text = "So_Kha"
        Me.KSo_Kha.Weight = 0.3515348778080284R
        '
        'KTyle_Kha
        '
        Me.KTyle_Kha.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KTyle_Kha.Name = "KTyle_Kha"
        Me.KTyle_Kha.StylePriority.UseFont = False
        XrSummary28.FormatString = "{0:0.00%}"
        XrSummary28.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.KTyle_Kha.Summary = XrSummary28
        Me.KTyle_Kha.Text = "Tyle_Kha"
        Me.KTyle_Kha.Weight = 0.41054377022253064R
        '
        'KSo_TB
        '
        Me.KSo_TB.Name = "KSo_TB"
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.KSo_TB.Summary = XrSummary29
        Me.KSo_TB.Text = "So_TB"
        Me.KSo_TB.Weight = 0.32339062869335566R
        '
        'KTyle_TB
        '
        Me.KTyle_TB.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KTyle_TB.Name = "KTyle_TB"
        Me.KTyle_TB.StylePriority.UseFont = False
        XrSummary30.FormatString = "{0:0.00%}"
        XrSummary30.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.KTyle_TB.Summary = XrSummary30
        Me.KTyle_TB.Text = "Tyle_TB"
        Me.KTyle_TB.Weight = 0.46373626623738406R
        '
        'KSo_Yeu
        '
        Me.KSo_Yeu.Name = "KSo_Yeu"
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.KSo_Yeu.Summary = XrSummary31
        Me.KSo_Yeu.Text = "So_Yeu"
        Me.KSo_Yeu.Weight = 0.32338800926267774R
        '
        'KTyle_Yeu
        '
        Me.KTyle_Yeu.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KTyle_Yeu.Name = "KTyle_Yeu"
        Me.KTyle_Yeu.StylePriority.UseFont = False
        XrSummary32.FormatString = "{0:0.00%}"
        XrSummary32.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.KTyle_Yeu.Summary = XrSummary32
        Me.KTyle_Yeu.Text = "Tyle_Yeu"
        Me.KTyle_Yeu.Weight = 0.38159482778988696R
        '
        'KSo_HT
        '
        Me.KSo_HT.Name = "KSo_HT"
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.KSo_HT.Summary = XrSummary33
        Me.KSo_HT.Text = "KSo_HT"
        Me.KSo_HT.Weight = 0.2969402931618763R
        '
        'KTyle_HT
        '
        Me.KTyle_HT.Name = "KTyle_HT"
        Me.KTyle_HT.Text = "KTyle_HT"
        Me.KTyle_HT.Weight = 0.42966957234296965R
        '
        'KSo_CB
        '
        Me.KSo_CB.Name = "KSo_CB"
        XrSummary34.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.KSo_CB.Summary = XrSummary34
        Me.KSo_CB.Text = "KSo_CB"
        Me.KSo_CB.Weight = 0.3910066045027859R
        '
        'KTyle_CB
        '
        Me.KTyle_CB.Name = "KTyle_CB"
        Me.KTyle_CB.Text = "KTyle_CB"
        Me.KTyle_CB.Weight = 0.4013966437362552R
        '
        'KSo_TH
        '
        Me.KSo_TH.Name = "KSo_TH"
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.KSo_TH.Summary = XrSummary35
        Me.KSo_TH.Text = "KSo_TH"
        Me.KSo_TH.Weight = 0.4260566060137444R
        '
        'KTyle_TH
        '
        Me.KTyle_TH.Name = "KTyle_TH"
        Me.KTyle_TH.Text = "KTyle_TH"
        Me.KTyle_TH.Weight = 0.4260566060137444R
        '
        'rptMark_ThongKeXetLenLop_TheoKhoaHoc_Lop
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1})
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.FormattingRule1})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(30, 28, 17, 27)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Tieu_de_bao_cao2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_bao_cao1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_nguoi_ky1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
End Class
End Namespace
