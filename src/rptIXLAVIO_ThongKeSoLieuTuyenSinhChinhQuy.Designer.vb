Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptIXLAVIO_ThongKeSoLieuTuyenSinhChinhQuy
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
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Chuyen_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CTTS_TheoKQTN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CTTS_DuBiDaiHoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CTTS_XetTuyenThang = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CTTS_Tong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_SLDK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_SLTrungTuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_NguongDamBao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_DiemTrungTuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_TyLeCanhTranh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemTrungTuyen_ThapNhat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.asdasdas = New DevExpress.XtraReports.UI.XRTableCell()
        Me.aaaa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.adqweqw = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.sssss = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemTrungTuyen_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenDuBi_SLDK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenDuBi_SLTrungTuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLTrungTuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLNhapHoc_TheoKQThiTN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLNhapHoc_DuBiDaiHoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLNhapHoc_Tong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ThiSinhNhapHoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GhiChu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemTrungTuyen_CaoNhat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CTTS_TheoKQTN_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CTTS_DuBiDaiHoc_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CTTS_XetTuyenThang_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CTTS_Tong_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_SLDK_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_SLTrungTuyen_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_NguongDamBao_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_DiemTrungTuyen_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenTHPT_TyLeCanhTranh_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemTrungTuyen_ThapNhat_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemTrungTuyen_CaoNhat_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemTrungTuyen_TB_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenDuBi_SLDK_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XetTuyenDuBi_SLTrungTuyen_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLTrungTuyen_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLNhapHoc_TheoKQThiTN_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLNhapHoc_DuBiDaiHoc_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLNhapHoc_Tong_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ThiSinhNhapHoc_group = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GhiChu_group = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1122.675!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.Chuyen_nganh, Me.CTTS_TheoKQTN, Me.CTTS_DuBiDaiHoc, Me.CTTS_XetTuyenThang, Me.CTTS_Tong, Me.XetTuyenTHPT_SLDK, Me.XetTuyenTHPT_SLTrungTuyen, Me.XetTuyenTHPT_NguongDamBao, Me.XetTuyenTHPT_DiemTrungTuyen, Me.XetTuyenTHPT_TyLeCanhTranh, Me.DiemTrungTuyen_ThapNhat, Me.DiemTrungTuyen_CaoNhat, Me.DiemTrungTuyen_TB, Me.XetTuyenDuBi_SLDK, Me.XetTuyenDuBi_SLTrungTuyen, Me.SLTrungTuyen, Me.SLNhapHoc_TheoKQThiTN, Me.SLNhapHoc_DuBiDaiHoc, Me.SLNhapHoc_Tong, Me.ThiSinhNhapHoc, Me.GhiChu})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        XrSummary1.Func = CType(19, DevExpress.XtraReports.UI.SummaryFunc)
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell29.Summary = XrSummary1
        Me.XrTableCell29.Weight = 0.49706009313911426R
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.Dpi = 100.0!
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        Me.Chuyen_nganh.Weight = 2.6338555575471583R
        '
        'CTTS_TheoKQTN
        '
        Me.CTTS_TheoKQTN.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CTTS_TheoKQTN.Dpi = 100.0!
        Me.CTTS_TheoKQTN.Name = "CTTS_TheoKQTN"
        Me.CTTS_TheoKQTN.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.CTTS_TheoKQTN.StylePriority.UseBorders = False
        Me.CTTS_TheoKQTN.StylePriority.UsePadding = False
        Me.CTTS_TheoKQTN.StylePriority.UseTextAlignment = False
        Me.CTTS_TheoKQTN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.CTTS_TheoKQTN.Weight = 0.7614788856802149R
        '
        'CTTS_DuBiDaiHoc
        '
        Me.CTTS_DuBiDaiHoc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CTTS_DuBiDaiHoc.Dpi = 100.0!
        Me.CTTS_DuBiDaiHoc.Name = "CTTS_DuBiDaiHoc"
        Me.CTTS_DuBiDaiHoc.StylePriority.UseBorders = False
        Me.CTTS_DuBiDaiHoc.StylePriority.UseTextAlignment = False
        Me.CTTS_DuBiDaiHoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.CTTS_DuBiDaiHoc.Weight = 0.7083656709581296R
        '
        'CTTS_XetTuyenThang
        '
        Me.CTTS_XetTuyenThang.Dpi = 100.0!
        Me.CTTS_XetTuyenThang.Name = "CTTS_XetTuyenThang"
        Me.CTTS_XetTuyenThang.Weight = 0.7086181337339343R
        '
        'CTTS_Tong
        '
        Me.CTTS_Tong.Dpi = 100.0!
        Me.CTTS_Tong.Name = "CTTS_Tong"
        Me.CTTS_Tong.Weight = 0.6213998290670675R
        '
        'XetTuyenTHPT_SLDK
        '
        Me.XetTuyenTHPT_SLDK.Dpi = 100.0!
        Me.XetTuyenTHPT_SLDK.Name = "XetTuyenTHPT_SLDK"
        Me.XetTuyenTHPT_SLDK.Weight = 0.9081469412416527R
        '
        'XetTuyenTHPT_SLTrungTuyen
        '
        Me.XetTuyenTHPT_SLTrungTuyen.Dpi = 100.0!
        Me.XetTuyenTHPT_SLTrungTuyen.Name = "XetTuyenTHPT_SLTrungTuyen"
        Me.XetTuyenTHPT_SLTrungTuyen.Weight = 0.9081465202330179R
        '
        'XetTuyenTHPT_NguongDamBao
        '
        Me.XetTuyenTHPT_NguongDamBao.Dpi = 100.0!
        Me.XetTuyenTHPT_NguongDamBao.Name = "XetTuyenTHPT_NguongDamBao"
        Me.XetTuyenTHPT_NguongDamBao.Weight = 0.7286884769247406R
        '
        'XetTuyenTHPT_DiemTrungTuyen
        '
        Me.XetTuyenTHPT_DiemTrungTuyen.Dpi = 100.0!
        Me.XetTuyenTHPT_DiemTrungTuyen.Name = "XetTuyenTHPT_DiemTrungTuyen"
        Me.XetTuyenTHPT_DiemTrungTuyen.Weight = 0.7170497349789591R
        '
        'XetTuyenTHPT_TyLeCanhTranh
        '
        Me.XetTuyenTHPT_TyLeCanhTranh.Dpi = 100.0!
        Me.XetTuyenTHPT_TyLeCanhTranh.Name = "XetTuyenTHPT_TyLeCanhTranh"
        Me.XetTuyenTHPT_TyLeCanhTranh.Weight = 0.6626829472263773R
        '
        'DiemTrungTuyen_ThapNhat
        '
        Me.DiemTrungTuyen_ThapNhat.Dpi = 100.0!
        Me.DiemTrungTuyen_ThapNhat.Name = "DiemTrungTuyen_ThapNhat"
        Me.DiemTrungTuyen_ThapNhat.Weight = 0.7200687324348043R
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
        Me.BottomMargin.HeightF = 18.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrLine2, Me.XrLine1, Me.Tieu_de1, Me.XrLabel1, Me.XrLabel2, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 361.4825!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 143.254!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1122.55!, 218.2285!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell9, Me.XrTableCell12, Me.XrTableCell14, Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell19, Me.sssss, Me.asdasdas, Me.aaaa, Me.adqweqw, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell2, Me.XrTableCell1, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell8, Me.XrTableCell11, Me.XrTableCell13})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 8.889605577671931R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 0.8359019993654614R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "XrTableCell9"
        Me.XrTableCell9.Weight = 4.445917049511087R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Multiline = True
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Theo KQ thi TN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THPT"
        Me.XrTableCell12.Weight = 1.285367626384176R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "Dự bị đại học"
        Me.XrTableCell14.Weight = 1.1957134283145499R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = "Xét tuyển thẳng"
        Me.XrTableCell17.Weight = 1.1961381962591884R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "Tổng"
        Me.XrTableCell18.Weight = 1.0489164990862436R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Multiline = True
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "SL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "đăng" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ký nguyện vọng"
        Me.XrTableCell19.Weight = 1.532940261610048R
        '
        'asdasdas
        '
        Me.asdasdas.Dpi = 100.0!
        Me.asdasdas.Multiline = True
        Me.asdasdas.Name = "asdasdas"
        Me.asdasdas.Text = "Ngưỡng đảm bảo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "chất lượng đầu vào"
        Me.asdasdas.Weight = 1.2300172455416503R
        '
        'aaaa
        '
        Me.aaaa.Dpi = 100.0!
        Me.aaaa.Multiline = True
        Me.aaaa.Name = "aaaa"
        Me.aaaa.Text = "Điểm " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trúng tuyển"
        Me.aaaa.Weight = 1.21037287019436R
        '
        'adqweqw
        '
        Me.adqweqw.Dpi = 100.0!
        Me.adqweqw.Name = "adqweqw"
        Me.adqweqw.Text = "Tỷ lệ cạnh tranh"
        Me.adqweqw.Weight = 1.1186006233915438R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Multiline = True
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = "Thấp " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nhất"
        Me.XrTableCell23.Weight = 1.2154654096484192R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Multiline = True
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "Cao " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nhất"
        Me.XrTableCell24.Weight = 1.025553358962972R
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
        Me.Tieu_de1.Text = "BẢNG TỔNG HỢP TUYỂN SINH ĐẠI HỌC HỆ CHÍNH QUY NĂM 2022"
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
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.Tieu_de_ten_truong.Text = "TÊN ĐƠN VỊ MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.Noi_ky.Text = "Thành phố Mẫu, ngày 20 tháng 12 năm 2021"
        Me.Noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupFooter1.Dpi = 100.0!
        Me.GroupFooter1.HeightF = 25.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "SL đăng ký xét tuyển"
        Me.XrTableCell1.Weight = 1.025553358962972R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Bình quân"
        Me.XrTableCell2.Weight = 1.025553358962972R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "SL trúng tuyển"
        Me.XrTableCell3.Weight = 1.025553358962972R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "SL trúng tuyển" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "của các hình thức xét tuyển"
        Me.XrTableCell4.Weight = 1.025553358962972R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Theo KQ thi TN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THPT"
        Me.XrTableCell5.Weight = 1.025553358962972R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Dự bị đại học"
        Me.XrTableCell6.Weight = 1.025553358962972R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "Tổng"
        Me.XrTableCell8.Weight = 1.025553358962972R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Multiline = True
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Thí sinh nhập học đến từ các tỉnh/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "thành"
        Me.XrTableCell11.Weight = 1.025553358962972R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Multiline = True
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Ghi " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "chú"
        Me.XrTableCell13.Weight = 1.025553358962972R
        '
        'sssss
        '
        Me.sssss.Dpi = 100.0!
        Me.sssss.Multiline = True
        Me.sssss.Name = "sssss"
        Me.sssss.Text = "SL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " trúng tuyển"
        Me.sssss.Weight = 1.532940261610048R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell25, Me.XrTableCell30, Me.XrTableCell35, Me.XrTableCell38, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell44, Me.XrTableCell45, Me.XrTableCell46})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 5.668126257393256R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.RowSpan = 2
        Me.XrTableCell16.Text = "TT"
        Me.XrTableCell16.Weight = 0.8359019993654614R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.RowSpan = 2
        Me.XrTableCell25.Text = "Ngành/chuyên ngành"
        Me.XrTableCell25.Weight = 4.445917049511087R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Text = "Chỉ tiêu tuyển sinh"
        Me.XrTableCell30.Weight = 4.726135750044158R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Text = "Xét tuyển kết quả thi THPT Quốc gia"
        Me.XrTableCell35.Weight = 6.624871262347649R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Multiline = True
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Text = "Điểm trúng tuyển của " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "thí sinh đã nhập học"
        Me.XrTableCell38.Weight = 3.2665721275743627R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Text = "Xét tuyển TS hoàn thành Dự bị đại học"
        Me.XrTableCell40.Weight = 2.051106717925944R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 100.0!
        Me.XrTableCell41.Multiline = True
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.RowSpan = 2
        Me.XrTableCell41.Text = "SL trúng tuyển" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "của các hình thức xét tuyển"
        Me.XrTableCell41.Weight = 1.025553358962972R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Dpi = 100.0!
        Me.XrTableCell44.Multiline = True
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Text = "SL nhập học" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "của các hình thức xét tuyển"
        Me.XrTableCell44.Weight = 3.076660076888916R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Dpi = 100.0!
        Me.XrTableCell45.Multiline = True
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.RowSpan = 2
        Me.XrTableCell45.Text = "Thí sinh nhập học đến từ các tỉnh/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "thành"
        Me.XrTableCell45.Weight = 1.025553358962972R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Dpi = 100.0!
        Me.XrTableCell46.Multiline = True
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.RowSpan = 2
        Me.XrTableCell46.Text = "Ghi " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "chú"
        Me.XrTableCell46.Weight = 1.025553358962972R
        '
        'DiemTrungTuyen_TB
        '
        Me.DiemTrungTuyen_TB.Dpi = 100.0!
        Me.DiemTrungTuyen_TB.Name = "DiemTrungTuyen_TB"
        Me.DiemTrungTuyen_TB.Weight = 0.6075601665846182R
        '
        'XetTuyenDuBi_SLDK
        '
        Me.XetTuyenDuBi_SLDK.Dpi = 100.0!
        Me.XetTuyenDuBi_SLDK.Name = "XetTuyenDuBi_SLDK"
        Me.XetTuyenDuBi_SLDK.Weight = 0.6075592613307974R
        '
        'XetTuyenDuBi_SLTrungTuyen
        '
        Me.XetTuyenDuBi_SLTrungTuyen.Dpi = 100.0!
        Me.XetTuyenDuBi_SLTrungTuyen.Name = "XetTuyenDuBi_SLTrungTuyen"
        Me.XetTuyenDuBi_SLTrungTuyen.Weight = 0.6075601665846178R
        '
        'SLTrungTuyen
        '
        Me.SLTrungTuyen.Dpi = 100.0!
        Me.SLTrungTuyen.Name = "SLTrungTuyen"
        Me.SLTrungTuyen.Weight = 0.6075592613307972R
        '
        'SLNhapHoc_TheoKQThiTN
        '
        Me.SLNhapHoc_TheoKQThiTN.Dpi = 100.0!
        Me.SLNhapHoc_TheoKQThiTN.Name = "SLNhapHoc_TheoKQThiTN"
        Me.SLNhapHoc_TheoKQThiTN.Weight = 0.6075592613307971R
        '
        'SLNhapHoc_DuBiDaiHoc
        '
        Me.SLNhapHoc_DuBiDaiHoc.Dpi = 100.0!
        Me.SLNhapHoc_DuBiDaiHoc.Name = "SLNhapHoc_DuBiDaiHoc"
        Me.SLNhapHoc_DuBiDaiHoc.Weight = 0.6075601665846179R
        '
        'SLNhapHoc_Tong
        '
        Me.SLNhapHoc_Tong.Dpi = 100.0!
        Me.SLNhapHoc_Tong.Name = "SLNhapHoc_Tong"
        Me.SLNhapHoc_Tong.Weight = 0.6075583560769766R
        '
        'ThiSinhNhapHoc
        '
        Me.ThiSinhNhapHoc.Dpi = 100.0!
        Me.ThiSinhNhapHoc.Name = "ThiSinhNhapHoc"
        Me.ThiSinhNhapHoc.Weight = 0.6075610718384385R
        '
        'GhiChu
        '
        Me.GhiChu.Dpi = 100.0!
        Me.GhiChu.Name = "GhiChu"
        Me.GhiChu.Weight = 0.6075569981962454R
        '
        'DiemTrungTuyen_CaoNhat
        '
        Me.DiemTrungTuyen_CaoNhat.Dpi = 100.0!
        Me.DiemTrungTuyen_CaoNhat.Name = "DiemTrungTuyen_CaoNhat"
        Me.DiemTrungTuyen_CaoNhat.Weight = 0.607559261330797R
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1122.675!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell39, Me.XrTableCell42, Me.CTTS_TheoKQTN_group, Me.CTTS_DuBiDaiHoc_group, Me.CTTS_XetTuyenThang_group, Me.CTTS_Tong_group, Me.XetTuyenTHPT_SLDK_group, Me.XetTuyenTHPT_SLTrungTuyen_group, Me.XetTuyenTHPT_NguongDamBao_group, Me.XetTuyenTHPT_DiemTrungTuyen_group, Me.XetTuyenTHPT_TyLeCanhTranh_group, Me.DiemTrungTuyen_ThapNhat_group, Me.DiemTrungTuyen_CaoNhat_group, Me.DiemTrungTuyen_TB_group, Me.XetTuyenDuBi_SLDK_group, Me.XetTuyenDuBi_SLTrungTuyen_group, Me.SLTrungTuyen_group, Me.SLNhapHoc_TheoKQThiTN_group, Me.SLNhapHoc_DuBiDaiHoc_group, Me.SLNhapHoc_Tong_group, Me.ThiSinhNhapHoc_group, Me.GhiChu_group})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Dpi = 100.0!
        Me.XrTableCell39.Name = "XrTableCell39"
        XrSummary2.Func = CType(19, DevExpress.XtraReports.UI.SummaryFunc)
        Me.XrTableCell39.Summary = XrSummary2
        Me.XrTableCell39.Weight = 0.49706009313911426R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 100.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = "Tổng "
        Me.XrTableCell42.Weight = 2.6338555575471583R
        '
        'CTTS_TheoKQTN_group
        '
        Me.CTTS_TheoKQTN_group.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CTTS_TheoKQTN_group.Dpi = 100.0!
        Me.CTTS_TheoKQTN_group.Name = "CTTS_TheoKQTN_group"
        Me.CTTS_TheoKQTN_group.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.CTTS_TheoKQTN_group.StylePriority.UseBorders = False
        Me.CTTS_TheoKQTN_group.StylePriority.UsePadding = False
        Me.CTTS_TheoKQTN_group.StylePriority.UseTextAlignment = False
        Me.CTTS_TheoKQTN_group.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.CTTS_TheoKQTN_group.Weight = 0.7614788856802149R
        '
        'CTTS_DuBiDaiHoc_group
        '
        Me.CTTS_DuBiDaiHoc_group.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CTTS_DuBiDaiHoc_group.Dpi = 100.0!
        Me.CTTS_DuBiDaiHoc_group.Name = "CTTS_DuBiDaiHoc_group"
        Me.CTTS_DuBiDaiHoc_group.StylePriority.UseBorders = False
        Me.CTTS_DuBiDaiHoc_group.StylePriority.UseTextAlignment = False
        Me.CTTS_DuBiDaiHoc_group.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.CTTS_DuBiDaiHoc_group.Weight = 0.7083656709581296R
        '
        'CTTS_XetTuyenThang_group
        '
        Me.CTTS_XetTuyenThang_group.Dpi = 100.0!
        Me.CTTS_XetTuyenThang_group.Name = "CTTS_XetTuyenThang_group"
        Me.CTTS_XetTuyenThang_group.Weight = 0.7086181337339343R
        '
        'CTTS_Tong_group
        '
        Me.CTTS_Tong_group.Dpi = 100.0!
        Me.CTTS_Tong_group.Name = "CTTS_Tong_group"
        Me.CTTS_Tong_group.Weight = 0.6213998290670675R
        '
        'XetTuyenTHPT_SLDK_group
        '
        Me.XetTuyenTHPT_SLDK_group.Dpi = 100.0!
        Me.XetTuyenTHPT_SLDK_group.Name = "XetTuyenTHPT_SLDK_group"
        Me.XetTuyenTHPT_SLDK_group.Weight = 0.9081469412416527R
        '
        'XetTuyenTHPT_SLTrungTuyen_group
        '
        Me.XetTuyenTHPT_SLTrungTuyen_group.Dpi = 100.0!
        Me.XetTuyenTHPT_SLTrungTuyen_group.Name = "XetTuyenTHPT_SLTrungTuyen_group"
        Me.XetTuyenTHPT_SLTrungTuyen_group.Weight = 0.9081465202330179R
        '
        'XetTuyenTHPT_NguongDamBao_group
        '
        Me.XetTuyenTHPT_NguongDamBao_group.Dpi = 100.0!
        Me.XetTuyenTHPT_NguongDamBao_group.Name = "XetTuyenTHPT_NguongDamBao_group"
        Me.XetTuyenTHPT_NguongDamBao_group.Weight = 0.7286884769247406R
        '
        'XetTuyenTHPT_DiemTrungTuyen_group
        '
        Me.XetTuyenTHPT_DiemTrungTuyen_group.Dpi = 100.0!
        Me.XetTuyenTHPT_DiemTrungTuyen_group.Name = "XetTuyenTHPT_DiemTrungTuyen_group"
        Me.XetTuyenTHPT_DiemTrungTuyen_group.Weight = 0.7170497349789591R
        '
        'XetTuyenTHPT_TyLeCanhTranh_group
        '
        Me.XetTuyenTHPT_TyLeCanhTranh_group.Dpi = 100.0!
        Me.XetTuyenTHPT_TyLeCanhTranh_group.Name = "XetTuyenTHPT_TyLeCanhTranh_group"
        Me.XetTuyenTHPT_TyLeCanhTranh_group.Weight = 0.6626829472263773R
        '
        'DiemTrungTuyen_ThapNhat_group
        '
        Me.DiemTrungTuyen_ThapNhat_group.Dpi = 100.0!
        Me.DiemTrungTuyen_ThapNhat_group.Name = "DiemTrungTuyen_ThapNhat_group"
        Me.DiemTrungTuyen_ThapNhat_group.Weight = 0.7200687324348043R
        '
        'DiemTrungTuyen_CaoNhat_group
        '
        Me.DiemTrungTuyen_CaoNhat_group.Dpi = 100.0!
        Me.DiemTrungTuyen_CaoNhat_group.Name = "DiemTrungTuyen_CaoNhat_group"
        Me.DiemTrungTuyen_CaoNhat_group.Weight = 0.607559261330797R
        '
        'DiemTrungTuyen_TB_group
        '
        Me.DiemTrungTuyen_TB_group.Dpi = 100.0!
        Me.DiemTrungTuyen_TB_group.Name = "DiemTrungTuyen_TB_group"
        Me.DiemTrungTuyen_TB_group.Weight = 0.6075601665846182R
        '
        'XetTuyenDuBi_SLDK_group
        '
        Me.XetTuyenDuBi_SLDK_group.Dpi = 100.0!
        Me.XetTuyenDuBi_SLDK_group.Name = "XetTuyenDuBi_SLDK_group"
        Me.XetTuyenDuBi_SLDK_group.Weight = 0.6075592613307974R
        '
        'XetTuyenDuBi_SLTrungTuyen_group
        '
        Me.XetTuyenDuBi_SLTrungTuyen_group.Dpi = 100.0!
        Me.XetTuyenDuBi_SLTrungTuyen_group.Name = "XetTuyenDuBi_SLTrungTuyen_group"
        Me.XetTuyenDuBi_SLTrungTuyen_group.Weight = 0.6075601665846178R
        '
        'SLTrungTuyen_group
        '
        Me.SLTrungTuyen_group.Dpi = 100.0!
        Me.SLTrungTuyen_group.Name = "SLTrungTuyen_group"
        Me.SLTrungTuyen_group.Weight = 0.6075592613307972R
        '
        'SLNhapHoc_TheoKQThiTN_group
        '
        Me.SLNhapHoc_TheoKQThiTN_group.Dpi = 100.0!
        Me.SLNhapHoc_TheoKQThiTN_group.Name = "SLNhapHoc_TheoKQThiTN_group"
        Me.SLNhapHoc_TheoKQThiTN_group.Weight = 0.6075592613307971R
        '
        'SLNhapHoc_DuBiDaiHoc_group
        '
        Me.SLNhapHoc_DuBiDaiHoc_group.Dpi = 100.0!
        Me.SLNhapHoc_DuBiDaiHoc_group.Name = "SLNhapHoc_DuBiDaiHoc_group"
        Me.SLNhapHoc_DuBiDaiHoc_group.Weight = 0.6075601665846179R
        '
        'SLNhapHoc_Tong_group
        '
        Me.SLNhapHoc_Tong_group.Dpi = 100.0!
        Me.SLNhapHoc_Tong_group.Name = "SLNhapHoc_Tong_group"
        Me.SLNhapHoc_Tong_group.Weight = 0.6075583560769766R
        '
        'ThiSinhNhapHoc_group
        '
        Me.ThiSinhNhapHoc_group.Dpi = 100.0!
        Me.ThiSinhNhapHoc_group.Name = "ThiSinhNhapHoc_group"
        Me.ThiSinhNhapHoc_group.Weight = 0.6075610718384385R
        '
        'GhiChu_group
        '
        Me.GhiChu_group.Dpi = 100.0!
        Me.GhiChu_group.Name = "GhiChu_group"
        Me.GhiChu_group.Weight = 0.6075569981962454R
        '
        'rptIXLAVIO_ThongKeSoLieuTuyenSinhChinhQuy
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.GroupFooter1})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(22, 15, 28, 18)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CTTS_TheoKQTN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CTTS_DuBiDaiHoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CTTS_XetTuyenThang As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CTTS_Tong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenTHPT_SLDK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenTHPT_SLTrungTuyen As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenTHPT_NguongDamBao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenTHPT_DiemTrungTuyen As DevExpress.XtraReports.UI.XRTableCell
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
    Friend WithEvents XetTuyenTHPT_TyLeCanhTranh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents DiemTrungTuyen_ThapNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents asdasdas As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents aaaa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents adqweqw As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents sssss As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemTrungTuyen_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemTrungTuyen_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenDuBi_SLDK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenDuBi_SLTrungTuyen As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLTrungTuyen As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLNhapHoc_TheoKQThiTN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLNhapHoc_DuBiDaiHoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLNhapHoc_Tong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ThiSinhNhapHoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GhiChu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CTTS_TheoKQTN_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CTTS_DuBiDaiHoc_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CTTS_XetTuyenThang_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CTTS_Tong_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenTHPT_SLDK_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenTHPT_SLTrungTuyen_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenTHPT_NguongDamBao_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenTHPT_DiemTrungTuyen_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenTHPT_TyLeCanhTranh_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemTrungTuyen_ThapNhat_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemTrungTuyen_CaoNhat_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemTrungTuyen_TB_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenDuBi_SLDK_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XetTuyenDuBi_SLTrungTuyen_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLTrungTuyen_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLNhapHoc_TheoKQThiTN_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLNhapHoc_DuBiDaiHoc_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLNhapHoc_Tong_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ThiSinhNhapHoc_group As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GhiChu_group As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
