Namespace TorvoLor
Partial Class rptIXLAVIO_BangTongHopKQHTLopHe
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the ReportDesigner
    'It can be modified using the ReportDesigner.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_luong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Xuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLXuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Tieu_de_ten_he = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Nien_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Ten_he = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_nguoi_ki3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3So_luong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3Xuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLXuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3Trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Chuyen_nganh_khoa_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1So_luong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1Xuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLXuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1Trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2So_luong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2Xuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLXuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2Trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Dpi = 100.0!
        Me.XrTable4.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(1124.778!, 25.0!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ten_lop, Me.So_luong, Me.Xuat_sac, Me.TLXuat_sac, Me.Gioi, Me.TLGioi, Me.Kha, Me.TLKha, Me.Trung_binh, Me.TLTrung_binh, Me.Yeu, Me.TLYeu, Me.Kem, Me.TLKem, Me.Ghi_chu})
        Me.XrTableRow6.Dpi = 100.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'STT
        '
        Me.STT.Dpi = 100.0!
        Me.STT.Name = "STT"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.STT.Summary = XrSummary1
        Me.STT.Weight = 0.18193737804123644R
        '
        'Ten_lop
        '
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ten_lop.StylePriority.UseFont = False
        Me.Ten_lop.StylePriority.UsePadding = False
        Me.Ten_lop.StylePriority.UseTextAlignment = False
        Me.Ten_lop.Text = "XrTableCell7"
        Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_lop.Weight = 1.0154354484066948R
        '
        'So_luong
        '
        Me.So_luong.Dpi = 100.0!
        Me.So_luong.Name = "So_luong"
        Me.So_luong.Text = "XrTableCell8"
        Me.So_luong.Weight = 0.2745476265929252R
        '
        'Xuat_sac
        '
        Me.Xuat_sac.BackColor = System.Drawing.Color.White
        Me.Xuat_sac.Dpi = 100.0!
        Me.Xuat_sac.Name = "Xuat_sac"
        Me.Xuat_sac.StylePriority.UseBackColor = False
        Me.Xuat_sac.StylePriority.UseBorderColor = False
        Me.Xuat_sac.Text = "XS"
        Me.Xuat_sac.Weight = 0.3017323570844068R
        '
        'TLXuat_sac
        '
        Me.TLXuat_sac.Dpi = 100.0!
        Me.TLXuat_sac.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLXuat_sac.Name = "TLXuat_sac"
        Me.TLXuat_sac.StylePriority.UseFont = False
        Me.TLXuat_sac.Text = "TLXuat_sac"
        Me.TLXuat_sac.Weight = 0.221008814674773R
        '
        'Gioi
        '
        Me.Gioi.Dpi = 100.0!
        Me.Gioi.Name = "Gioi"
        Me.Gioi.Text = "Gioi"
        Me.Gioi.Weight = 0.2704022495761967R
        '
        'TLGioi
        '
        Me.TLGioi.Dpi = 100.0!
        Me.TLGioi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLGioi.Name = "TLGioi"
        Me.TLGioi.StylePriority.UseFont = False
        Me.TLGioi.Text = "TL"
        Me.TLGioi.Weight = 0.28457863315020976R
        '
        'Kha
        '
        Me.Kha.BackColor = System.Drawing.Color.White
        Me.Kha.Dpi = 100.0!
        Me.Kha.Name = "Kha"
        Me.Kha.StylePriority.UseBackColor = False
        Me.Kha.StylePriority.UseBorderColor = False
        Me.Kha.Text = "Khá"
        Me.Kha.Weight = 0.30083360646308177R
        '
        'TLKha
        '
        Me.TLKha.Dpi = 100.0!
        Me.TLKha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLKha.Name = "TLKha"
        Me.TLKha.StylePriority.UseFont = False
        Me.TLKha.Text = "TL"
        Me.TLKha.Weight = 0.25826823439524726R
        '
        'Trung_binh
        '
        Me.Trung_binh.BackColor = System.Drawing.Color.White
        Me.Trung_binh.Dpi = 100.0!
        Me.Trung_binh.Name = "Trung_binh"
        Me.Trung_binh.StylePriority.UseBackColor = False
        Me.Trung_binh.StylePriority.UseBorderColor = False
        Me.Trung_binh.Text = "TB"
        Me.Trung_binh.Weight = 0.27105341983768494R
        '
        'TLTrung_binh
        '
        Me.TLTrung_binh.Dpi = 100.0!
        Me.TLTrung_binh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLTrung_binh.Name = "TLTrung_binh"
        Me.TLTrung_binh.StylePriority.UseFont = False
        Me.TLTrung_binh.Text = "TL"
        Me.TLTrung_binh.Weight = 0.2675834963067793R
        '
        'Yeu
        '
        Me.Yeu.BackColor = System.Drawing.Color.White
        Me.Yeu.Dpi = 100.0!
        Me.Yeu.Name = "Yeu"
        Me.Yeu.StylePriority.UseBackColor = False
        Me.Yeu.StylePriority.UseBorderColor = False
        Me.Yeu.Text = "Yếu"
        Me.Yeu.Weight = 0.22649845130006152R
        '
        'TLYeu
        '
        Me.TLYeu.Dpi = 100.0!
        Me.TLYeu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLYeu.Name = "TLYeu"
        Me.TLYeu.StylePriority.UseFont = False
        Me.TLYeu.Text = "TL"
        Me.TLYeu.Weight = 0.22958526966045806R
        '
        'Kem
        '
        Me.Kem.BackColor = System.Drawing.Color.White
        Me.Kem.Dpi = 100.0!
        Me.Kem.Name = "Kem"
        Me.Kem.StylePriority.UseBackColor = False
        Me.Kem.StylePriority.UseBorderColor = False
        Me.Kem.Text = "Kém"
        Me.Kem.Weight = 0.23999124175998302R
        '
        'TLKem
        '
        Me.TLKem.Dpi = 100.0!
        Me.TLKem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLKem.Name = "TLKem"
        Me.TLKem.StylePriority.UseFont = False
        Me.TLKem.Text = "TL"
        Me.TLKem.Weight = 0.25851486513178606R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.Weight = 0.398028907618475R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 42.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 10.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ten_he, Me.XrLabel5, Me.XrLine2, Me.XrLine1, Me.XrLabel3, Me.XrLabel4, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 131.0278!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tieu_de_ten_he
        '
        Me.Tieu_de_ten_he.Dpi = 100.0!
        Me.Tieu_de_ten_he.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_he.LocationFloat = New DevExpress.Utils.PointFloat(0.1666705!, 94.75!)
        Me.Tieu_de_ten_he.Name = "Tieu_de_ten_he"
        Me.Tieu_de_ten_he.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_he.SizeF = New System.Drawing.SizeF(1123.889!, 25.0!)
        Me.Tieu_de_ten_he.StylePriority.UseFont = False
        Me.Tieu_de_ten_he.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_he.Text = "CÁC LỚP  ĐẠI HỌC HỆ CHÍNH QUY - HỌC KỲ II,  NĂM HỌC 2021 - 2022"
        Me.Tieu_de_ten_he.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.05555683!, 69.75!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(1124.0!, 25.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "BẢNG TỔNG HỢP KẾT QUẢ HỌC TẬP "
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(796.4443!, 44.99999!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(195.8334!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(81.9445!, 45.99999!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(222.2222!, 2.0!)
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(664.3333!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(459.7222!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(664.3333!, 23.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(459.7222!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.Tieu_de_ten_truong.Multiline = True
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(401.3889!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "HỌC VIỆN MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(401.3889!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "BỘ Y TẾ"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1124.778!, 50.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.RowSpan = 2
        Me.XrTableCell1.Text = "TT"
        Me.XrTableCell1.Weight = 0.18193737804123644R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.RowSpan = 2
        Me.XrTableCell2.Text = "Lớp"
        Me.XrTableCell2.Weight = 1.0154354484066948R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.RowSpan = 2
        Me.XrTableCell3.Text = "Số lượng"
        Me.XrTableCell3.Weight = 0.2745476265929252R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "XẾP LOẠI HỌC TẬP"
        Me.XrTableCell4.Weight = 3.1300506393406686R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.RowSpan = 2
        Me.XrTableCell5.Text = "Ghi chú"
        Me.XrTableCell5.Weight = 0.398028907618475R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell14, Me.XrTableCell21, Me.XrTableCell20, Me.XrTableCell18, Me.XrTableCell13, Me.XrTableCell15, Me.XrTableCell11, Me.XrTableCell16, Me.XrTableCell19, Me.XrTableCell12, Me.XrTableCell17, Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.Weight = 0.18193737804123644R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 1.0154354484066948R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.Weight = 0.2745476265929252R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBackColor = False
        Me.XrTableCell14.StylePriority.UseBorderColor = False
        Me.XrTableCell14.Text = "XS"
        Me.XrTableCell14.Weight = 0.3017323570844068R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "TL"
        Me.XrTableCell21.Weight = 0.22100922165618642R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBackColor = False
        Me.XrTableCell20.Text = "Giỏi"
        Me.XrTableCell20.Weight = 0.270400757311014R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "TL"
        Me.XrTableCell18.Weight = 0.2845805323968058R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseBackColor = False
        Me.XrTableCell13.StylePriority.UseBorderColor = False
        Me.XrTableCell13.Text = "Khá"
        Me.XrTableCell13.Weight = 0.3008330638211973R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "TL"
        Me.XrTableCell15.Weight = 0.25826769175336267R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseBackColor = False
        Me.XrTableCell11.StylePriority.UseBorderColor = False
        Me.XrTableCell11.Text = "TB"
        Me.XrTableCell11.Weight = 0.27105341983768505R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "TL"
        Me.XrTableCell16.Weight = 0.26758403894866395R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBackColor = False
        Me.XrTableCell19.StylePriority.UseBorderColor = False
        Me.XrTableCell19.Text = "Yếu"
        Me.XrTableCell19.Weight = 0.2264981799791192R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "TL"
        Me.XrTableCell12.Weight = 0.22958554098140038R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBackColor = False
        Me.XrTableCell17.StylePriority.UseBorderColor = False
        Me.XrTableCell17.Text = "Kém"
        Me.XrTableCell17.Weight = 0.23999151308092534R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "TL"
        Me.XrTableCell9.Weight = 0.25851432248990147R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.Weight = 0.398028907618475R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.5555534!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1123.5!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Nien_khoa})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'Nien_khoa
        '
        Me.Nien_khoa.Dpi = 100.0!
        Me.Nien_khoa.Name = "Nien_khoa"
        Me.Nien_khoa.Text = "Khóa học 202-2025"
        Me.Nien_khoa.Weight = 3.0R
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.5555534!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1123.5!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Ten_he})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'Ten_he
        '
        Me.Ten_he.Dpi = 100.0!
        Me.Ten_he.Name = "Ten_he"
        Me.Ten_he.Text = "I. ĐẠI HỌC CHÍNH QUY NĂM 1"
        Me.Ten_he.Weight = 3.0R
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader2.Dpi = 100.0!
        Me.GroupHeader2.HeightF = 25.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_nguoi_ki3, Me.Tieu_de_chuc_danh3, Me.Tieu_de_chuc_danh4, Me.Tieu_de_ngay_ky, Me.XrTable7})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 218.2778!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_nguoi_ki3
        '
        Me.Tieu_de_nguoi_ki3.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki3.LocationFloat = New DevExpress.Utils.PointFloat(760.3599!, 190.2778!)
        Me.Tieu_de_nguoi_ki3.Name = "Tieu_de_nguoi_ki3"
        Me.Tieu_de_nguoi_ki3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki3.SizeF = New System.Drawing.SizeF(364.6401!, 23.0!)
        Me.Tieu_de_nguoi_ki3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki3.Text = "TP. ĐÀO TẠO ĐẠI HỌC"
        Me.Tieu_de_nguoi_ki3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.Dpi = 100.0!
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(759.4155!, 79.00002!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(364.6401!, 23.0!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.Text = "TP. ĐÀO TẠO ĐẠI HỌC"
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Dpi = 100.0!
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(760.3599!, 56.00002!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(364.6401!, 23.0!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "TL. HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ngay_ky
        '
        Me.Tieu_de_ngay_ky.Dpi = 100.0!
        Me.Tieu_de_ngay_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ky.LocationFloat = New DevExpress.Utils.PointFloat(760.0821!, 33.00002!)
        Me.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ky.SizeF = New System.Drawing.SizeF(364.7513!, 23.0!)
        Me.Tieu_de_ngay_ky.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ky.Text = "Đà Nẵng, ngày        tháng        năm"
        Me.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable7
        '
        Me.XrTable7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Dpi = 100.0!
        Me.XrTable7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(0.05541992!, 0.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(1124.778!, 25.0!)
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.StylePriority.UseFont = False
        Me.XrTable7.StylePriority.UseTextAlignment = False
        Me.XrTable7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22, Me.T3So_luong, Me.T3Xuat_sac, Me.T3TLXuat_sac, Me.T3Gioi, Me.T3TLGioi, Me.T3Kha, Me.T3TLKha, Me.T3Trung_binh, Me.T3TLTrung_binh, Me.T3Yeu, Me.T3TLYeu, Me.T3Kem, Me.T3TLKem, Me.XrTableCell66})
        Me.XrTableRow8.Dpi = 100.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "TỔNG CỘNG"
        Me.XrTableCell22.Weight = 1.197372826447931R
        '
        'T3So_luong
        '
        Me.T3So_luong.Dpi = 100.0!
        Me.T3So_luong.Name = "T3So_luong"
        Me.T3So_luong.Text = "XrTableCell8"
        Me.T3So_luong.Weight = 0.2745476265929252R
        '
        'T3Xuat_sac
        '
        Me.T3Xuat_sac.BackColor = System.Drawing.Color.White
        Me.T3Xuat_sac.Dpi = 100.0!
        Me.T3Xuat_sac.Name = "T3Xuat_sac"
        Me.T3Xuat_sac.StylePriority.UseBackColor = False
        Me.T3Xuat_sac.StylePriority.UseBorderColor = False
        Me.T3Xuat_sac.Text = "XS"
        Me.T3Xuat_sac.Weight = 0.3017323570844068R
        '
        'T3TLXuat_sac
        '
        Me.T3TLXuat_sac.Dpi = 100.0!
        Me.T3TLXuat_sac.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLXuat_sac.Name = "T3TLXuat_sac"
        Me.T3TLXuat_sac.StylePriority.UseFont = False
        Me.T3TLXuat_sac.Text = "TLXuat_sac"
        Me.T3TLXuat_sac.Weight = 0.221008814674773R
        '
        'T3Gioi
        '
        Me.T3Gioi.Dpi = 100.0!
        Me.T3Gioi.Name = "T3Gioi"
        Me.T3Gioi.Text = "Gioi"
        Me.T3Gioi.Weight = 0.2704022495761967R
        '
        'T3TLGioi
        '
        Me.T3TLGioi.Dpi = 100.0!
        Me.T3TLGioi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLGioi.Name = "T3TLGioi"
        Me.T3TLGioi.StylePriority.UseFont = False
        Me.T3TLGioi.Text = "TL"
        Me.T3TLGioi.Weight = 0.28457863315020976R
        '
        'T3Kha
        '
        Me.T3Kha.BackColor = System.Drawing.Color.White
        Me.T3Kha.Dpi = 100.0!
        Me.T3Kha.Name = "T3Kha"
        Me.T3Kha.StylePriority.UseBackColor = False
        Me.T3Kha.StylePriority.UseBorderColor = False
        Me.T3Kha.Text = "Khá"
        Me.T3Kha.Weight = 0.30083360646308177R
        '
        'T3TLKha
        '
        Me.T3TLKha.Dpi = 100.0!
        Me.T3TLKha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLKha.Name = "T3TLKha"
        Me.T3TLKha.StylePriority.UseFont = False
        Me.T3TLKha.Text = "TL"
        Me.T3TLKha.Weight = 0.25826823439524726R
        '
        'T3Trung_binh
        '
        Me.T3Trung_binh.BackColor = System.Drawing.Color.White
        Me.T3Trung_binh.Dpi = 100.0!
        Me.T3Trung_binh.Name = "T3Trung_binh"
        Me.T3Trung_binh.StylePriority.UseBackColor = False
        Me.T3Trung_binh.StylePriority.UseBorderColor = False
        Me.T3Trung_binh.Text = "TB"
        Me.T3Trung_binh.Weight = 0.27105341983768494R
        '
        'T3TLTrung_binh
        '
        Me.T3TLTrung_binh.Dpi = 100.0!
        Me.T3TLTrung_binh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLTrung_binh.Name = "T3TLTrung_binh"
        Me.T3TLTrung_binh.StylePriority.UseFont = False
        Me.T3TLTrung_binh.Text = "TL"
        Me.T3TLTrung_binh.Weight = 0.2675834963067793R
        '
        'T3Yeu
        '
        Me.T3Yeu.BackColor = System.Drawing.Color.White
        Me.T3Yeu.Dpi = 100.0!
        Me.T3Yeu.Name = "T3Yeu"
        Me.T3Yeu.StylePriority.UseBackColor = False
        Me.T3Yeu.StylePriority.UseBorderColor = False
        Me.T3Yeu.Text = "Yếu"
        Me.T3Yeu.Weight = 0.22649845130006152R
        '
        'T3TLYeu
        '
        Me.T3TLYeu.Dpi = 100.0!
        Me.T3TLYeu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLYeu.Name = "T3TLYeu"
        Me.T3TLYeu.StylePriority.UseFont = False
        Me.T3TLYeu.Text = "TL"
        Me.T3TLYeu.Weight = 0.22958526966045806R
        '
        'T3Kem
        '
        Me.T3Kem.BackColor = System.Drawing.Color.White
        Me.T3Kem.Dpi = 100.0!
        Me.T3Kem.Name = "T3Kem"
        Me.T3Kem.StylePriority.UseBackColor = False
        Me.T3Kem.StylePriority.UseBorderColor = False
        Me.T3Kem.Text = "Kém"
        Me.T3Kem.Weight = 0.23999124175998302R
        '
        'T3TLKem
        '
        Me.T3TLKem.Dpi = 100.0!
        Me.T3TLKem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLKem.Name = "T3TLKem"
        Me.T3TLKem.StylePriority.UseFont = False
        Me.T3TLKem.Text = "TL"
        Me.T3TLKem.Weight = 0.25851486513178606R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Dpi = 100.0!
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Weight = 0.398028907618475R
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.GroupFooter1.Dpi = 100.0!
        Me.GroupFooter1.HeightF = 25.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Dpi = 100.0!
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(1124.778!, 25.0!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Chuyen_nganh_khoa_hoc, Me.T1So_luong, Me.T1Xuat_sac, Me.T1TLXuat_sac, Me.T1Gioi, Me.T1TLGioi, Me.T1Kha, Me.T1TLKha, Me.T1Trung_binh, Me.T1TLTrung_binh, Me.T1Yeu, Me.T1TLYeu, Me.T1Kem, Me.T1TLKem, Me.XrTableCell38})
        Me.XrTableRow5.Dpi = 100.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'Chuyen_nganh_khoa_hoc
        '
        Me.Chuyen_nganh_khoa_hoc.Dpi = 100.0!
        Me.Chuyen_nganh_khoa_hoc.Name = "Chuyen_nganh_khoa_hoc"
        Me.Chuyen_nganh_khoa_hoc.Text = "Y khoa 3"
        Me.Chuyen_nganh_khoa_hoc.Weight = 1.1973728264479313R
        '
        'T1So_luong
        '
        Me.T1So_luong.Dpi = 100.0!
        Me.T1So_luong.Name = "T1So_luong"
        Me.T1So_luong.Text = "XrTableCell8"
        Me.T1So_luong.Weight = 0.2745476265929252R
        '
        'T1Xuat_sac
        '
        Me.T1Xuat_sac.BackColor = System.Drawing.Color.White
        Me.T1Xuat_sac.Dpi = 100.0!
        Me.T1Xuat_sac.Name = "T1Xuat_sac"
        Me.T1Xuat_sac.StylePriority.UseBackColor = False
        Me.T1Xuat_sac.StylePriority.UseBorderColor = False
        Me.T1Xuat_sac.Text = "XS"
        Me.T1Xuat_sac.Weight = 0.3017323570844068R
        '
        'T1TLXuat_sac
        '
        Me.T1TLXuat_sac.Dpi = 100.0!
        Me.T1TLXuat_sac.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLXuat_sac.Name = "T1TLXuat_sac"
        Me.T1TLXuat_sac.StylePriority.UseFont = False
        Me.T1TLXuat_sac.Text = "TLXuat_sac"
        Me.T1TLXuat_sac.Weight = 0.221008814674773R
        '
        'T1Gioi
        '
        Me.T1Gioi.Dpi = 100.0!
        Me.T1Gioi.Name = "T1Gioi"
        Me.T1Gioi.Text = "Gioi"
        Me.T1Gioi.Weight = 0.2704022495761967R
        '
        'T1TLGioi
        '
        Me.T1TLGioi.Dpi = 100.0!
        Me.T1TLGioi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLGioi.Name = "T1TLGioi"
        Me.T1TLGioi.StylePriority.UseFont = False
        Me.T1TLGioi.Text = "TL"
        Me.T1TLGioi.Weight = 0.28457863315020976R
        '
        'T1Kha
        '
        Me.T1Kha.BackColor = System.Drawing.Color.White
        Me.T1Kha.Dpi = 100.0!
        Me.T1Kha.Name = "T1Kha"
        Me.T1Kha.StylePriority.UseBackColor = False
        Me.T1Kha.StylePriority.UseBorderColor = False
        Me.T1Kha.Text = "Khá"
        Me.T1Kha.Weight = 0.30083360646308177R
        '
        'T1TLKha
        '
        Me.T1TLKha.Dpi = 100.0!
        Me.T1TLKha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLKha.Name = "T1TLKha"
        Me.T1TLKha.StylePriority.UseFont = False
        Me.T1TLKha.Text = "TL"
        Me.T1TLKha.Weight = 0.25826823439524726R
        '
        'T1Trung_binh
        '
        Me.T1Trung_binh.BackColor = System.Drawing.Color.White
        Me.T1Trung_binh.Dpi = 100.0!
        Me.T1Trung_binh.Name = "T1Trung_binh"
        Me.T1Trung_binh.StylePriority.UseBackColor = False
        Me.T1Trung_binh.StylePriority.UseBorderColor = False
        Me.T1Trung_binh.Text = "TB"
        Me.T1Trung_binh.Weight = 0.27105341983768494R
        '
        'T1TLTrung_binh
        '
        Me.T1TLTrung_binh.Dpi = 100.0!
        Me.T1TLTrung_binh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLTrung_binh.Name = "T1TLTrung_binh"
        Me.T1TLTrung_binh.StylePriority.UseFont = False
        Me.T1TLTrung_binh.Text = "TL"
        Me.T1TLTrung_binh.Weight = 0.2675834963067793R
        '
        'T1Yeu
        '
        Me.T1Yeu.BackColor = System.Drawing.Color.White
        Me.T1Yeu.Dpi = 100.0!
        Me.T1Yeu.Name = "T1Yeu"
        Me.T1Yeu.StylePriority.UseBackColor = False
        Me.T1Yeu.StylePriority.UseBorderColor = False
        Me.T1Yeu.Text = "Yếu"
        Me.T1Yeu.Weight = 0.22649845130006152R
        '
        'T1TLYeu
        '
        Me.T1TLYeu.Dpi = 100.0!
        Me.T1TLYeu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLYeu.Name = "T1TLYeu"
        Me.T1TLYeu.StylePriority.UseFont = False
        Me.T1TLYeu.Text = "TL"
        Me.T1TLYeu.Weight = 0.22958526966045806R
        '
        'T1Kem
        '
        Me.T1Kem.BackColor = System.Drawing.Color.White
        Me.T1Kem.Dpi = 100.0!
        Me.T1Kem.Name = "T1Kem"
        Me.T1Kem.StylePriority.UseBackColor = False
        Me.T1Kem.StylePriority.UseBorderColor = False
        Me.T1Kem.Text = "Kém"
        Me.T1Kem.Weight = 0.23999124175998302R
        '
        'T1TLKem
        '
        Me.T1TLKem.Dpi = 100.0!
        Me.T1TLKem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLKem.Name = "T1TLKem"
        Me.T1TLKem.StylePriority.UseFont = False
        Me.T1TLKem.Text = "TL"
        Me.T1TLKem.Weight = 0.25851486513178606R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Weight = 0.398028907618475R
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Dpi = 100.0!
        Me.GroupFooter2.HeightF = 0.0!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Dpi = 100.0!
        Me.XrTable6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(0.2222273!, 0.0!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(1124.778!, 25.0!)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell40, Me.T2So_luong, Me.T2Xuat_sac, Me.T2TLXuat_sac, Me.T2Gioi, Me.T2TLGioi, Me.T2Kha, Me.T2TLKha, Me.T2Trung_binh, Me.T2TLTrung_binh, Me.T2Yeu, Me.T2TLYeu, Me.T2Kem, Me.T2TLKem, Me.XrTableCell54})
        Me.XrTableRow7.Dpi = 100.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Text = "Tổng (I)"
        Me.XrTableCell40.Weight = 1.197372826447931R
        '
        'T2So_luong
        '
        Me.T2So_luong.Dpi = 100.0!
        Me.T2So_luong.Name = "T2So_luong"
        Me.T2So_luong.Text = "XrTableCell8"
        Me.T2So_luong.Weight = 0.2745476265929252R
        '
        'T2Xuat_sac
        '
        Me.T2Xuat_sac.BackColor = System.Drawing.Color.White
        Me.T2Xuat_sac.Dpi = 100.0!
        Me.T2Xuat_sac.Name = "T2Xuat_sac"
        Me.T2Xuat_sac.StylePriority.UseBackColor = False
        Me.T2Xuat_sac.StylePriority.UseBorderColor = False
        Me.T2Xuat_sac.Text = "XS"
        Me.T2Xuat_sac.Weight = 0.3017323570844068R
        '
        'T2TLXuat_sac
        '
        Me.T2TLXuat_sac.Dpi = 100.0!
        Me.T2TLXuat_sac.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLXuat_sac.Name = "T2TLXuat_sac"
        Me.T2TLXuat_sac.StylePriority.UseFont = False
        Me.T2TLXuat_sac.Text = "TLXuat_sac"
        Me.T2TLXuat_sac.Weight = 0.221008814674773R
        '
        'T2Gioi
        '
        Me.T2Gioi.Dpi = 100.0!
        Me.T2Gioi.Name = "T2Gioi"
        Me.T2Gioi.Text = "Gioi"
        Me.T2Gioi.Weight = 0.2704022495761967R
        '
        'T2TLGioi
        '
        Me.T2TLGioi.Dpi = 100.0!
        Me.T2TLGioi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLGioi.Name = "T2TLGioi"
        Me.T2TLGioi.StylePriority.UseFont = False
        Me.T2TLGioi.Text = "TL"
        Me.T2TLGioi.Weight = 0.28457863315020976R
        '
        'T2Kha
        '
        Me.T2Kha.BackColor = System.Drawing.Color.White
        Me.T2Kha.Dpi = 100.0!
        Me.T2Kha.Name = "T2Kha"
        Me.T2Kha.StylePriority.UseBackColor = False
        Me.T2Kha.StylePriority.UseBorderColor = False
        Me.T2Kha.Text = "Khá"
        Me.T2Kha.Weight = 0.30083360646308177R
        '
        'T2TLKha
        '
        Me.T2TLKha.Dpi = 100.0!
        Me.T2TLKha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLKha.Name = "T2TLKha"
        Me.T2TLKha.StylePriority.UseFont = False
        Me.T2TLKha.Text = "TL"
        Me.T2TLKha.Weight = 0.25826823439524726R
        '
        'T2Trung_binh
        '
        Me.T2Trung_binh.BackColor = System.Drawing.Color.White
        Me.T2Trung_binh.Dpi = 100.0!
        Me.T2Trung_binh.Name = "T2Trung_binh"
        Me.T2Trung_binh.StylePriority.UseBackColor = False
        Me.T2Trung_binh.StylePriority.UseBorderColor = False
        Me.T2Trung_binh.Text = "TB"
        Me.T2Trung_binh.Weight = 0.27105341983768494R
        '
        'T2TLTrung_binh
        '
        Me.T2TLTrung_binh.Dpi = 100.0!
        Me.T2TLTrung_binh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLTrung_binh.Name = "T2TLTrung_binh"
        Me.T2TLTrung_binh.StylePriority.UseFont = False
        Me.T2TLTrung_binh.Text = "TL"
        Me.T2TLTrung_binh.Weight = 0.2675834963067793R
        '
        'T2Yeu
        '
        Me.T2Yeu.BackColor = System.Drawing.Color.White
        Me.T2Yeu.Dpi = 100.0!
        Me.T2Yeu.Name = "T2Yeu"
        Me.T2Yeu.StylePriority.UseBackColor = False
        Me.T2Yeu.StylePriority.UseBorderColor = False
        Me.T2Yeu.Text = "Yếu"
        Me.T2Yeu.Weight = 0.22649845130006152R
        '
        'T2TLYeu
        '
        Me.T2TLYeu.Dpi = 100.0!
        Me.T2TLYeu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLYeu.Name = "T2TLYeu"
        Me.T2TLYeu.StylePriority.UseFont = False
        Me.T2TLYeu.Text = "TL"
        Me.T2TLYeu.Weight = 0.22958526966045806R
        '
        'T2Kem
        '
        Me.T2Kem.BackColor = System.Drawing.Color.White
        Me.T2Kem.Dpi = 100.0!
        Me.T2Kem.Name = "T2Kem"
        Me.T2Kem.StylePriority.UseBackColor = False
        Me.T2Kem.StylePriority.UseBorderColor = False
        Me.T2Kem.Text = "Kém"
        Me.T2Kem.Weight = 0.23999124175998302R
        '
        'T2TLKem
        '
        Me.T2TLKem.Dpi = 100.0!
        Me.T2TLKem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLKem.Name = "T2TLKem"
        Me.T2TLKem.StylePriority.UseFont = False
        Me.T2TLKem.Text = "TL"
        Me.T2TLKem.Weight = 0.25851486513178606R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Dpi = 100.0!
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Weight = 0.398028907618475R
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.GroupHeader3.Dpi = 100.0!
        Me.GroupHeader3.HeightF = 25.0!
        Me.GroupHeader3.Level = 2
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.GroupFooter3.Dpi = 100.0!
        Me.GroupFooter3.HeightF = 25.0!
        Me.GroupFooter3.Level = 2
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 50.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'rptIXLAVIO_BangTongHopKQHTLopHe
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeader1, Me.GroupHeader2, Me.ReportFooter, Me.GroupFooter1, Me.GroupFooter2, Me.GroupHeader3, Me.GroupFooter3, Me.PageHeader})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(18, 26, 42, 10)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
