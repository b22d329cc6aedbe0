Namespace TorvoLor
Partial Class rptPriteLix_BangTongHopKQHTLopHe
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_he = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Ten_he = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Nien_khoa = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.Trung_binh_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLTrung_binh_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.T1Trung_binh_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLTrung_binh_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1Trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T1TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand()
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
        Me.T2Trung_binh_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLTrung_binh_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2Trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T2TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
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
        Me.T3Trung_binh_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLTrung_binh_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3Trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLTrung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.T3TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de_ngay_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.XrLabel4, Me.XrLabel3, Me.XrLine1, Me.XrLine2, Me.XrLabel5, Me.Tieu_de_ten_he})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 137.4583!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(1.972168!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(401.3889!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "BỘ Y TẾ"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(1.972168!, 23.0!)
        Me.Tieu_de_ten_truong.Multiline = True
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(401.3889!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "HỌC VIỆN SAO MAI"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(666.3055!, 23.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(459.7222!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(666.3055!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(459.7222!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(83.91667!, 45.99999!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(222.2222!, 2.0!)
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(798.4164!, 44.99999!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(195.8334!, 2.0!)
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(2.027725!, 69.75!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(1124.0!, 25.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "BẢNG TỔNG HỢP KẾT QUẢ HỌC TẬP "
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_he
        '
        Me.Tieu_de_ten_he.Dpi = 100.0!
        Me.Tieu_de_ten_he.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_he.LocationFloat = New DevExpress.Utils.PointFloat(2.138839!, 94.75!)
        Me.Tieu_de_ten_he.Name = "Tieu_de_ten_he"
        Me.Tieu_de_ten_he.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_he.SizeF = New System.Drawing.SizeF(1123.889!, 25.0!)
        Me.Tieu_de_ten_he.StylePriority.UseFont = False
        Me.Tieu_de_ten_he.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_he.Text = "CÁC LỚP  ĐẠI HỌC HỆ CHÍNH QUY - HỌC KỲ II,  NĂM HỌC 2021 - 2022"
        Me.Tieu_de_ten_he.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 50.00002!
        Me.PageHeader.Name = "PageHeader"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader2.Dpi = 100.0!
        Me.GroupHeader2.HeightF = 25.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.GroupHeader3.Dpi = 100.0!
        Me.GroupHeader3.HeightF = 25.0!
        Me.GroupHeader3.Level = 2
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1124.199!, 25.0!)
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
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1124.199!, 25.0!)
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
        'XrTable4
        '
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Dpi = 100.0!
        Me.XrTable4.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(1124.5!, 25.0!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ten_lop, Me.So_luong, Me.Xuat_sac, Me.TLXuat_sac, Me.Gioi, Me.TLGioi, Me.Kha, Me.TLKha, Me.Trung_binh_kha, Me.TLTrung_binh_kha, Me.Trung_binh, Me.TLTrung_binh, Me.Yeu, Me.TLYeu, Me.Kem, Me.TLKem, Me.Ghi_chu})
        Me.XrTableRow6.Dpi = 100.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'STT
        '
        Me.STT.Dpi = 100.0!
        Me.STT.Name = "STT"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        Me.STT.Summary = XrSummary1
        Me.STT.Weight = 0.18209522132122055R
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
        Me.Ten_lop.Weight = 1.0166409593170294R
        '
        'So_luong
        '
        Me.So_luong.Dpi = 100.0!
        Me.So_luong.Name = "So_luong"
        Me.So_luong.Text = "XrTableCell8"
        Me.So_luong.Weight = 0.2731428533341352R
        '
        'Xuat_sac
        '
        Me.Xuat_sac.BackColor = System.Drawing.Color.White
        Me.Xuat_sac.Dpi = 100.0!
        Me.Xuat_sac.Name = "Xuat_sac"
        Me.Xuat_sac.StylePriority.UseBackColor = False
        Me.Xuat_sac.StylePriority.UseBorderColor = False
        Me.Xuat_sac.Text = "XS"
        Me.Xuat_sac.Weight = 0.2609801825758143R
        '
        'TLXuat_sac
        '
        Me.TLXuat_sac.Dpi = 100.0!
        Me.TLXuat_sac.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLXuat_sac.Name = "TLXuat_sac"
        Me.TLXuat_sac.StylePriority.UseFont = False
        Me.TLXuat_sac.Text = "TLXuat_sac"
        Me.TLXuat_sac.Weight = 0.2609801880862455R
        '
        'Gioi
        '
        Me.Gioi.Dpi = 100.0!
        Me.Gioi.Name = "Gioi"
        Me.Gioi.Text = "Gioi"
        Me.Gioi.Weight = 0.2609801722573589R
        '
        'TLGioi
        '
        Me.TLGioi.Dpi = 100.0!
        Me.TLGioi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLGioi.Name = "TLGioi"
        Me.TLGioi.StylePriority.UseFont = False
        Me.TLGioi.Text = "TL"
        Me.TLGioi.Weight = 0.26098017054507744R
        '
        'Kha
        '
        Me.Kha.BackColor = System.Drawing.Color.White
        Me.Kha.Dpi = 100.0!
        Me.Kha.Name = "Kha"
        Me.Kha.StylePriority.UseBackColor = False
        Me.Kha.StylePriority.UseBorderColor = False
        Me.Kha.Text = "Khá"
        Me.Kha.Weight = 0.26098017877992297R
        '
        'TLKha
        '
        Me.TLKha.Dpi = 100.0!
        Me.TLKha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLKha.Name = "TLKha"
        Me.TLKha.StylePriority.UseFont = False
        Me.TLKha.Text = "TL"
        Me.TLKha.Weight = 0.26098017842766746R
        '
        'Trung_binh_kha
        '
        Me.Trung_binh_kha.BackColor = System.Drawing.Color.White
        Me.Trung_binh_kha.Dpi = 100.0!
        Me.Trung_binh_kha.Name = "Trung_binh_kha"
        Me.Trung_binh_kha.StylePriority.UseBackColor = False
        Me.Trung_binh_kha.Text = "TB.Khá"
        Me.Trung_binh_kha.Weight = 0.26098018968049785R
        '
        'TLTrung_binh_kha
        '
        Me.TLTrung_binh_kha.BackColor = System.Drawing.Color.White
        Me.TLTrung_binh_kha.Dpi = 100.0!
        Me.TLTrung_binh_kha.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic)
        Me.TLTrung_binh_kha.Name = "TLTrung_binh_kha"
        Me.TLTrung_binh_kha.StylePriority.UseBackColor = False
        Me.TLTrung_binh_kha.StylePriority.UseFont = False
        Me.TLTrung_binh_kha.Text = "TLTrung_binh_kha"
        Me.TLTrung_binh_kha.Weight = 0.26098018968049785R
        '
        'Trung_binh
        '
        Me.Trung_binh.BackColor = System.Drawing.Color.White
        Me.Trung_binh.Dpi = 100.0!
        Me.Trung_binh.Name = "Trung_binh"
        Me.Trung_binh.StylePriority.UseBackColor = False
        Me.Trung_binh.StylePriority.UseBorderColor = False
        Me.Trung_binh.Text = "TB"
        Me.Trung_binh.Weight = 0.26098018968049785R
        '
        'TLTrung_binh
        '
        Me.TLTrung_binh.Dpi = 100.0!
        Me.TLTrung_binh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLTrung_binh.Name = "TLTrung_binh"
        Me.TLTrung_binh.StylePriority.UseFont = False
        Me.TLTrung_binh.Text = "TL"
        Me.TLTrung_binh.Weight = 0.2609801885271177R
        '
        'Yeu
        '
        Me.Yeu.BackColor = System.Drawing.Color.White
        Me.Yeu.Dpi = 100.0!
        Me.Yeu.Name = "Yeu"
        Me.Yeu.StylePriority.UseBackColor = False
        Me.Yeu.StylePriority.UseBorderColor = False
        Me.Yeu.Text = "Yếu"
        Me.Yeu.Weight = 0.2609801920935645R
        '
        'TLYeu
        '
        Me.TLYeu.Dpi = 100.0!
        Me.TLYeu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLYeu.Name = "TLYeu"
        Me.TLYeu.StylePriority.UseFont = False
        Me.TLYeu.Text = "TL"
        Me.TLYeu.Weight = 0.26098017219544023R
        '
        'Kem
        '
        Me.Kem.BackColor = System.Drawing.Color.White
        Me.Kem.Dpi = 100.0!
        Me.Kem.Name = "Kem"
        Me.Kem.StylePriority.UseBackColor = False
        Me.Kem.StylePriority.UseBorderColor = False
        Me.Kem.Text = "Kém"
        Me.Kem.Weight = 0.26098017156231235R
        '
        'TLKem
        '
        Me.TLKem.Dpi = 100.0!
        Me.TLKem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.TLKem.Name = "TLKem"
        Me.TLKem.StylePriority.UseFont = False
        Me.TLKem.Text = "TL"
        Me.TLKem.Weight = 0.2609801731691817R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.Weight = 0.4116101168573702R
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
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(1124.5!, 25.0!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Chuyen_nganh_khoa_hoc, Me.T1So_luong, Me.T1Xuat_sac, Me.T1TLXuat_sac, Me.T1Gioi, Me.T1TLGioi, Me.T1Kha, Me.T1TLKha, Me.T1Trung_binh_kha, Me.T1TLTrung_binh_kha, Me.T1Trung_binh, Me.T1TLTrung_binh, Me.T1Yeu, Me.T1TLYeu, Me.T1Kem, Me.T1TLKem, Me.XrTableCell38})
        Me.XrTableRow5.Dpi = 100.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'Chuyen_nganh_khoa_hoc
        '
        Me.Chuyen_nganh_khoa_hoc.Dpi = 100.0!
        Me.Chuyen_nganh_khoa_hoc.Name = "Chuyen_nganh_khoa_hoc"
        Me.Chuyen_nganh_khoa_hoc.Text = "Y khoa 3"
        Me.Chuyen_nganh_khoa_hoc.Weight = 1.1987361055016177R
        '
        'T1So_luong
        '
        Me.T1So_luong.Dpi = 100.0!
        Me.T1So_luong.Name = "T1So_luong"
        Me.T1So_luong.Text = "XrTableCell8"
        Me.T1So_luong.Weight = 0.27314285333413524R
        '
        'T1Xuat_sac
        '
        Me.T1Xuat_sac.BackColor = System.Drawing.Color.White
        Me.T1Xuat_sac.Dpi = 100.0!
        Me.T1Xuat_sac.Name = "T1Xuat_sac"
        Me.T1Xuat_sac.StylePriority.UseBackColor = False
        Me.T1Xuat_sac.StylePriority.UseBorderColor = False
        Me.T1Xuat_sac.Text = "XS"
        Me.T1Xuat_sac.Weight = 0.26098018257581423R
        '
        'T1TLXuat_sac
        '
        Me.T1TLXuat_sac.Dpi = 100.0!
        Me.T1TLXuat_sac.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLXuat_sac.Name = "T1TLXuat_sac"
        Me.T1TLXuat_sac.StylePriority.UseFont = False
        Me.T1TLXuat_sac.Text = "TLXuat_sac"
        Me.T1TLXuat_sac.Weight = 0.26098018808624557R
        '
        'T1Gioi
        '
        Me.T1Gioi.Dpi = 100.0!
        Me.T1Gioi.Name = "T1Gioi"
        Me.T1Gioi.Text = "Gioi"
        Me.T1Gioi.Weight = 0.2609801722573589R
        '
        'T1TLGioi
        '
        Me.T1TLGioi.Dpi = 100.0!
        Me.T1TLGioi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLGioi.Name = "T1TLGioi"
        Me.T1TLGioi.StylePriority.UseFont = False
        Me.T1TLGioi.Text = "TL"
        Me.T1TLGioi.Weight = 0.26098017054507744R
        '
        'T1Kha
        '
        Me.T1Kha.BackColor = System.Drawing.Color.White
        Me.T1Kha.Dpi = 100.0!
        Me.T1Kha.Name = "T1Kha"
        Me.T1Kha.StylePriority.UseBackColor = False
        Me.T1Kha.StylePriority.UseBorderColor = False
        Me.T1Kha.Text = "Khá"
        Me.T1Kha.Weight = 0.26098017877992297R
        '
        'T1TLKha
        '
        Me.T1TLKha.Dpi = 100.0!
        Me.T1TLKha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLKha.Name = "T1TLKha"
        Me.T1TLKha.StylePriority.UseFont = False
        Me.T1TLKha.Text = "TL"
        Me.T1TLKha.Weight = 0.2609801784276675R
        '
        'T1Trung_binh_kha
        '
        Me.T1Trung_binh_kha.BackColor = System.Drawing.Color.White
        Me.T1Trung_binh_kha.Dpi = 100.0!
        Me.T1Trung_binh_kha.Name = "T1Trung_binh_kha"
        Me.T1Trung_binh_kha.StylePriority.UseBackColor = False
        Me.T1Trung_binh_kha.Text = "TB.Khá"
        Me.T1Trung_binh_kha.Weight = 0.2609801896804979R
        '
        'T1TLTrung_binh_kha
        '
        Me.T1TLTrung_binh_kha.BackColor = System.Drawing.Color.White
        Me.T1TLTrung_binh_kha.Dpi = 100.0!
        Me.T1TLTrung_binh_kha.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLTrung_binh_kha.Name = "T1TLTrung_binh_kha"
        Me.T1TLTrung_binh_kha.StylePriority.UseBackColor = False
        Me.T1TLTrung_binh_kha.StylePriority.UseFont = False
        Me.T1TLTrung_binh_kha.Text = "T1TLTrung_binh_kha"
        Me.T1TLTrung_binh_kha.Weight = 0.26098018968049785R
        '
        'T1Trung_binh
        '
        Me.T1Trung_binh.BackColor = System.Drawing.Color.White
        Me.T1Trung_binh.Dpi = 100.0!
        Me.T1Trung_binh.Name = "T1Trung_binh"
        Me.T1Trung_binh.StylePriority.UseBackColor = False
        Me.T1Trung_binh.StylePriority.UseBorderColor = False
        Me.T1Trung_binh.Text = "TB"
        Me.T1Trung_binh.Weight = 0.2609801896804979R
        '
        'T1TLTrung_binh
        '
        Me.T1TLTrung_binh.Dpi = 100.0!
        Me.T1TLTrung_binh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLTrung_binh.Name = "T1TLTrung_binh"
        Me.T1TLTrung_binh.StylePriority.UseFont = False
        Me.T1TLTrung_binh.Text = "TL"
        Me.T1TLTrung_binh.Weight = 0.26098018852711763R
        '
        'T1Yeu
        '
        Me.T1Yeu.BackColor = System.Drawing.Color.White
        Me.T1Yeu.Dpi = 100.0!
        Me.T1Yeu.Name = "T1Yeu"
        Me.T1Yeu.StylePriority.UseBackColor = False
        Me.T1Yeu.StylePriority.UseBorderColor = False
        Me.T1Yeu.Text = "Yếu"
        Me.T1Yeu.Weight = 0.26098019209356443R
        '
        'T1TLYeu
        '
        Me.T1TLYeu.Dpi = 100.0!
        Me.T1TLYeu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLYeu.Name = "T1TLYeu"
        Me.T1TLYeu.StylePriority.UseFont = False
        Me.T1TLYeu.Text = "TL"
        Me.T1TLYeu.Weight = 0.26098017219544023R
        '
        'T1Kem
        '
        Me.T1Kem.BackColor = System.Drawing.Color.White
        Me.T1Kem.Dpi = 100.0!
        Me.T1Kem.Name = "T1Kem"
        Me.T1Kem.StylePriority.UseBackColor = False
        Me.T1Kem.StylePriority.UseBorderColor = False
        Me.T1Kem.Text = "Kém"
        Me.T1Kem.Weight = 0.2609801715623124R
        '
        'T1TLKem
        '
        Me.T1TLKem.Dpi = 100.0!
        Me.T1TLKem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T1TLKem.Name = "T1TLKem"
        Me.T1TLKem.StylePriority.UseFont = False
        Me.T1TLKem.Text = "TL"
        Me.T1TLKem.Weight = 0.26098017316918165R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Weight = 0.41161019199400234R
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Dpi = 100.0!
        Me.GroupFooter2.HeightF = 0.0!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.GroupFooter3.Dpi = 100.0!
        Me.GroupFooter3.HeightF = 25.0!
        Me.GroupFooter3.Level = 2
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Dpi = 100.0!
        Me.XrTable6.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(1124.5!, 25.0!)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell40, Me.T2So_luong, Me.T2Xuat_sac, Me.T2TLXuat_sac, Me.T2Gioi, Me.T2TLGioi, Me.T2Kha, Me.T2TLKha, Me.T2Trung_binh_kha, Me.T2TLTrung_binh_kha, Me.T2Trung_binh, Me.T2TLTrung_binh, Me.T2Yeu, Me.T2TLYeu, Me.T2Kem, Me.T2TLKem, Me.XrTableCell54})
        Me.XrTableRow7.Dpi = 100.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Text = "Tổng (I)"
        Me.XrTableCell40.Weight = 1.1987361055016175R
        '
        'T2So_luong
        '
        Me.T2So_luong.Dpi = 100.0!
        Me.T2So_luong.Name = "T2So_luong"
        Me.T2So_luong.Text = "XrTableCell8"
        Me.T2So_luong.Weight = 0.27314285333413524R
        '
        'T2Xuat_sac
        '
        Me.T2Xuat_sac.BackColor = System.Drawing.Color.White
        Me.T2Xuat_sac.Dpi = 100.0!
        Me.T2Xuat_sac.Name = "T2Xuat_sac"
        Me.T2Xuat_sac.StylePriority.UseBackColor = False
        Me.T2Xuat_sac.StylePriority.UseBorderColor = False
        Me.T2Xuat_sac.Text = "XS"
        Me.T2Xuat_sac.Weight = 0.26098018257581423R
        '
        'T2TLXuat_sac
        '
        Me.T2TLXuat_sac.Dpi = 100.0!
        Me.T2TLXuat_sac.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLXuat_sac.Name = "T2TLXuat_sac"
        Me.T2TLXuat_sac.StylePriority.UseFont = False
        Me.T2TLXuat_sac.Text = "TLXuat_sac"
        Me.T2TLXuat_sac.Weight = 0.26098018808624557R
        '
        'T2Gioi
        '
        Me.T2Gioi.Dpi = 100.0!
        Me.T2Gioi.Name = "T2Gioi"
        Me.T2Gioi.Text = "Gioi"
        Me.T2Gioi.Weight = 0.2609801722573589R
        '
        'T2TLGioi
        '
        Me.T2TLGioi.Dpi = 100.0!
        Me.T2TLGioi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLGioi.Name = "T2TLGioi"
        Me.T2TLGioi.StylePriority.UseFont = False
        Me.T2TLGioi.Text = "TL"
        Me.T2TLGioi.Weight = 0.26098017054507744R
        '
        'T2Kha
        '
        Me.T2Kha.BackColor = System.Drawing.Color.White
        Me.T2Kha.Dpi = 100.0!
        Me.T2Kha.Name = "T2Kha"
        Me.T2Kha.StylePriority.UseBackColor = False
        Me.T2Kha.StylePriority.UseBorderColor = False
        Me.T2Kha.Text = "Khá"
        Me.T2Kha.Weight = 0.26098017877992297R
        '
        'T2TLKha
        '
        Me.T2TLKha.Dpi = 100.0!
        Me.T2TLKha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLKha.Name = "T2TLKha"
        Me.T2TLKha.StylePriority.UseFont = False
        Me.T2TLKha.Text = "TL"
        Me.T2TLKha.Weight = 0.2609801784276675R
        '
        'T2Trung_binh_kha
        '
        Me.T2Trung_binh_kha.BackColor = System.Drawing.Color.White
        Me.T2Trung_binh_kha.Dpi = 100.0!
        Me.T2Trung_binh_kha.Name = "T2Trung_binh_kha"
        Me.T2Trung_binh_kha.StylePriority.UseBackColor = False
        Me.T2Trung_binh_kha.Text = "TB.Khá"
        Me.T2Trung_binh_kha.Weight = 0.2609801896804979R
        '
        'T2TLTrung_binh_kha
        '
        Me.T2TLTrung_binh_kha.BackColor = System.Drawing.Color.White
        Me.T2TLTrung_binh_kha.Dpi = 100.0!
        Me.T2TLTrung_binh_kha.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLTrung_binh_kha.Name = "T2TLTrung_binh_kha"
        Me.T2TLTrung_binh_kha.StylePriority.UseBackColor = False
        Me.T2TLTrung_binh_kha.StylePriority.UseFont = False
        Me.T2TLTrung_binh_kha.Text = "T2TLTrung_binh_kha"
        Me.T2TLTrung_binh_kha.Weight = 0.26098018968049785R
        '
        'T2Trung_binh
        '
        Me.T2Trung_binh.BackColor = System.Drawing.Color.White
        Me.T2Trung_binh.Dpi = 100.0!
        Me.T2Trung_binh.Name = "T2Trung_binh"
        Me.T2Trung_binh.StylePriority.UseBackColor = False
        Me.T2Trung_binh.StylePriority.UseBorderColor = False
        Me.T2Trung_binh.Text = "TB"
        Me.T2Trung_binh.Weight = 0.2609801896804979R
        '
        'T2TLTrung_binh
        '
        Me.T2TLTrung_binh.Dpi = 100.0!
        Me.T2TLTrung_binh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLTrung_binh.Name = "T2TLTrung_binh"
        Me.T2TLTrung_binh.StylePriority.UseFont = False
        Me.T2TLTrung_binh.Text = "TL"
        Me.T2TLTrung_binh.Weight = 0.26098018852711763R
        '
        'T2Yeu
        '
        Me.T2Yeu.BackColor = System.Drawing.Color.White
        Me.T2Yeu.Dpi = 100.0!
        Me.T2Yeu.Name = "T2Yeu"
        Me.T2Yeu.StylePriority.UseBackColor = False
        Me.T2Yeu.StylePriority.UseBorderColor = False
        Me.T2Yeu.Text = "Yếu"
        Me.T2Yeu.Weight = 0.26098019209356443R
        '
        'T2TLYeu
        '
        Me.T2TLYeu.Dpi = 100.0!
        Me.T2TLYeu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLYeu.Name = "T2TLYeu"
        Me.T2TLYeu.StylePriority.UseFont = False
        Me.T2TLYeu.Text = "TL"
        Me.T2TLYeu.Weight = 0.26098017219544023R
        '
        'T2Kem
        '
        Me.T2Kem.BackColor = System.Drawing.Color.White
        Me.T2Kem.Dpi = 100.0!
        Me.T2Kem.Name = "T2Kem"
        Me.T2Kem.StylePriority.UseBackColor = False
        Me.T2Kem.StylePriority.UseBorderColor = False
        Me.T2Kem.Text = "Kém"
        Me.T2Kem.Weight = 0.2609801715623124R
        '
        'T2TLKem
        '
        Me.T2TLKem.Dpi = 100.0!
        Me.T2TLKem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T2TLKem.Name = "T2TLKem"
        Me.T2TLKem.StylePriority.UseFont = False
        Me.T2TLKem.Text = "TL"
        Me.T2TLKem.Weight = 0.26098017316918165R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Dpi = 100.0!
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Weight = 0.41161019199400234R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7, Me.Tieu_de_ngay_ky, Me.Tieu_de_chuc_danh4, Me.Tieu_de_chuc_danh3, Me.Tieu_de_nguoi_ki3})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 213.2778!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable7
        '
        Me.XrTable7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Dpi = 100.0!
        Me.XrTable7.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(1124.5!, 25.0!)
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.StylePriority.UseFont = False
        Me.XrTable7.StylePriority.UseTextAlignment = False
        Me.XrTable7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22, Me.T3So_luong, Me.T3Xuat_sac, Me.T3TLXuat_sac, Me.T3Gioi, Me.T3TLGioi, Me.T3Kha, Me.T3TLKha, Me.T3Trung_binh_kha, Me.T3TLTrung_binh_kha, Me.T3Trung_binh, Me.T3TLTrung_binh, Me.T3Yeu, Me.T3TLYeu, Me.T3Kem, Me.T3TLKem, Me.XrTableCell66})
        Me.XrTableRow8.Dpi = 100.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "TỔNG CỘNG"
        Me.XrTableCell22.Weight = 1.1987360302171333R
        '
        'T3So_luong
        '
        Me.T3So_luong.Dpi = 100.0!
        Me.T3So_luong.Name = "T3So_luong"
        Me.T3So_luong.Text = "XrTableCell8"
        Me.T3So_luong.Weight = 0.2731428159181839R
        '
        'T3Xuat_sac
        '
        Me.T3Xuat_sac.BackColor = System.Drawing.Color.White
        Me.T3Xuat_sac.Dpi = 100.0!
        Me.T3Xuat_sac.Name = "T3Xuat_sac"
        Me.T3Xuat_sac.StylePriority.UseBackColor = False
        Me.T3Xuat_sac.StylePriority.UseBorderColor = False
        Me.T3Xuat_sac.Text = "XS"
        Me.T3Xuat_sac.Weight = 0.26098014942745434R
        '
        'T3TLXuat_sac
        '
        Me.T3TLXuat_sac.Dpi = 100.0!
        Me.T3TLXuat_sac.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLXuat_sac.Name = "T3TLXuat_sac"
        Me.T3TLXuat_sac.StylePriority.UseFont = False
        Me.T3TLXuat_sac.Text = "TLXuat_sac"
        Me.T3TLXuat_sac.Weight = 0.2609801461826666R
        '
        'T3Gioi
        '
        Me.T3Gioi.Dpi = 100.0!
        Me.T3Gioi.Name = "T3Gioi"
        Me.T3Gioi.Text = "Gioi"
        Me.T3Gioi.Weight = 0.2609801544951148R
        '
        'T3TLGioi
        '
        Me.T3TLGioi.Dpi = 100.0!
        Me.T3TLGioi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLGioi.Name = "T3TLGioi"
        Me.T3TLGioi.StylePriority.UseFont = False
        Me.T3TLGioi.Text = "TL"
        Me.T3TLGioi.Weight = 0.260980154320394R
        '
        'T3Kha
        '
        Me.T3Kha.BackColor = System.Drawing.Color.White
        Me.T3Kha.Dpi = 100.0!
        Me.T3Kha.Name = "T3Kha"
        Me.T3Kha.StylePriority.UseBackColor = False
        Me.T3Kha.StylePriority.UseBorderColor = False
        Me.T3Kha.Text = "Khá"
        Me.T3Kha.Weight = 0.2609801455340856R
        '
        'T3TLKha
        '
        Me.T3TLKha.Dpi = 100.0!
        Me.T3TLKha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLKha.Name = "T3TLKha"
        Me.T3TLKha.StylePriority.UseFont = False
        Me.T3TLKha.Text = "TL"
        Me.T3TLKha.Weight = 0.26098014056521995R
        '
        'T3Trung_binh_kha
        '
        Me.T3Trung_binh_kha.BackColor = System.Drawing.Color.White
        Me.T3Trung_binh_kha.Dpi = 100.0!
        Me.T3Trung_binh_kha.Name = "T3Trung_binh_kha"
        Me.T3Trung_binh_kha.StylePriority.UseBackColor = False
        Me.T3Trung_binh_kha.Text = "TB.Khá"
        Me.T3Trung_binh_kha.Weight = 0.2609801532047213R
        '
        'T3TLTrung_binh_kha
        '
        Me.T3TLTrung_binh_kha.BackColor = System.Drawing.Color.White
        Me.T3TLTrung_binh_kha.Dpi = 100.0!
        Me.T3TLTrung_binh_kha.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLTrung_binh_kha.Name = "T3TLTrung_binh_kha"
        Me.T3TLTrung_binh_kha.StylePriority.UseBackColor = False
        Me.T3TLTrung_binh_kha.StylePriority.UseFont = False
        Me.T3TLTrung_binh_kha.Text = "T3TLTrung_binh_kha"
        Me.T3TLTrung_binh_kha.Weight = 0.26098015320472134R
        '
        'T3Trung_binh
        '
        Me.T3Trung_binh.BackColor = System.Drawing.Color.White
        Me.T3Trung_binh.Dpi = 100.0!
        Me.T3Trung_binh.Name = "T3Trung_binh"
        Me.T3Trung_binh.StylePriority.UseBackColor = False
        Me.T3Trung_binh.StylePriority.UseBorderColor = False
        Me.T3Trung_binh.Text = "TB"
        Me.T3Trung_binh.Weight = 0.2609801532047213R
        '
        'T3TLTrung_binh
        '
        Me.T3TLTrung_binh.Dpi = 100.0!
        Me.T3TLTrung_binh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLTrung_binh.Name = "T3TLTrung_binh"
        Me.T3TLTrung_binh.StylePriority.UseFont = False
        Me.T3TLTrung_binh.Text = "TL"
        Me.T3TLTrung_binh.Weight = 0.2609801516749957R
        '
        'T3Yeu
        '
        Me.T3Yeu.BackColor = System.Drawing.Color.White
        Me.T3Yeu.Dpi = 100.0!
        Me.T3Yeu.Name = "T3Yeu"
        Me.T3Yeu.StylePriority.UseBackColor = False
        Me.T3Yeu.StylePriority.UseBorderColor = False
        Me.T3Yeu.Text = "Yếu"
        Me.T3Yeu.Weight = 0.2609801507853872R
        '
        'T3TLYeu
        '
        Me.T3TLYeu.Dpi = 100.0!
        Me.T3TLYeu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLYeu.Name = "T3TLYeu"
        Me.T3TLYeu.StylePriority.UseFont = False
        Me.T3TLYeu.Text = "TL"
        Me.T3TLYeu.Weight = 0.2609801500062153R
        '
        'T3Kem
        '
        Me.T3Kem.BackColor = System.Drawing.Color.White
        Me.T3Kem.Dpi = 100.0!
        Me.T3Kem.Name = "T3Kem"
        Me.T3Kem.StylePriority.UseBackColor = False
        Me.T3Kem.StylePriority.UseBorderColor = False
        Me.T3Kem.Text = "Kém"
        Me.T3Kem.Weight = 0.26098015050171186R
        '
        'T3TLKem
        '
        Me.T3TLKem.Dpi = 100.0!
        Me.T3TLKem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.T3TLKem.Name = "T3TLKem"
        Me.T3TLKem.StylePriority.UseFont = False
        Me.T3TLKem.Text = "TL"
        Me.T3TLKem.Weight = 0.26098015411764014R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Dpi = 100.0!
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Weight = 0.4116101341685179R
        '
        'Tieu_de_ngay_ky
        '
        Me.Tieu_de_ngay_ky.Dpi = 100.0!
        Me.Tieu_de_ngay_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay_ky.LocationFloat = New DevExpress.Utils.PointFloat(761.335!, 33.00002!)
        Me.Tieu_de_ngay_ky.Name = "Tieu_de_ngay_ky"
        Me.Tieu_de_ngay_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay_ky.SizeF = New System.Drawing.SizeF(364.7513!, 23.0!)
        Me.Tieu_de_ngay_ky.StylePriority.UseFont = False
        Me.Tieu_de_ngay_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay_ky.Text = "Đà Nẵng, ngày        tháng        năm"
        Me.Tieu_de_ngay_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Dpi = 100.0!
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(761.6128!, 56.00002!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(364.6401!, 23.0!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "TL. HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.Dpi = 100.0!
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(760.6684!, 79.00002!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(364.6401!, 23.0!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.Text = "TP. ĐÀO TẠO ĐẠI HỌC"
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki3
        '
        Me.Tieu_de_nguoi_ki3.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki3.LocationFloat = New DevExpress.Utils.PointFloat(761.6128!, 190.2778!)
        Me.Tieu_de_nguoi_ki3.Name = "Tieu_de_nguoi_ki3"
        Me.Tieu_de_nguoi_ki3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki3.SizeF = New System.Drawing.SizeF(364.6401!, 23.0!)
        Me.Tieu_de_nguoi_ki3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki3.Text = "TP. ĐÀO TẠO ĐẠI HỌC"
        Me.Tieu_de_nguoi_ki3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable8
        '
        Me.XrTable8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.Dpi = 100.0!
        Me.XrTable8.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow10})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(1124.491!, 50.00002!)
        Me.XrTable8.StylePriority.UseBorders = False
        Me.XrTable8.StylePriority.UseFont = False
        Me.XrTable8.StylePriority.UseTextAlignment = False
        Me.XrTable8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37})
        Me.XrTableRow9.Dpi = 100.0!
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Dpi = 100.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.RowSpan = 2
        Me.XrTableCell33.Text = "TT"
        Me.XrTableCell33.Weight = 0.16441645729816068R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Dpi = 100.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.RowSpan = 2
        Me.XrTableCell34.Text = "Lớp"
        Me.XrTableCell34.Weight = 0.9180059592949411R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.RowSpan = 2
        Me.XrTableCell35.Text = "Số lượng"
        Me.XrTableCell35.Weight = 0.24664158677300518R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Dpi = 100.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "XẾP LOẠI HỌC TẬP"
        Me.XrTableCell36.Weight = 3.299271382400974R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.RowSpan = 2
        Me.XrTableCell37.Text = "Ghi chú"
        Me.XrTableCell37.Weight = 0.3716646142329189R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell39, Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell52, Me.XrTableCell48, Me.XrTableCell53, Me.XrTableCell47, Me.XrTableCell55, Me.XrTableCell49, Me.XrTableCell56, Me.XrTableCell45, Me.XrTableCell57, Me.XrTableCell50, Me.XrTableCell58, Me.XrTableCell46, Me.XrTableCell51, Me.XrTableCell43, Me.XrTableCell44})
        Me.XrTableRow10.Dpi = 100.0!
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Dpi = 100.0!
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Text = "XrTableCell39"
        Me.XrTableCell39.Weight = 0.16441645729816068R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 100.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Text = "XrTableCell41"
        Me.XrTableCell41.Weight = 0.9180059592949411R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 100.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = "XrTableCell42"
        Me.XrTableCell42.Weight = 0.24664158677300518R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Dpi = 100.0!
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Text = "TL"
        Me.XrTableCell43.Weight = 0.23566224450782194R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Dpi = 100.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Text = "XrTableCell44"
        Me.XrTableCell44.Weight = 0.3716646311948074R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Dpi = 100.0!
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Text = "TL"
        Me.XrTableCell45.Weight = 0.23121578379991464R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Dpi = 100.0!
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Text = "TL"
        Me.XrTableCell46.Weight = 0.23566224111544415R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Dpi = 100.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Text = "TL"
        Me.XrTableCell47.Weight = 0.23566224111544426R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Dpi = 100.0!
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Text = "TL"
        Me.XrTableCell48.Weight = 0.23566224111544415R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Dpi = 100.0!
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Text = "TL"
        Me.XrTableCell49.Weight = 0.2356622411154442R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Dpi = 100.0!
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Text = "TL"
        Me.XrTableCell50.Weight = 0.2356622411154442R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell51.Dpi = 100.0!
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.StylePriority.UseBackColor = False
        Me.XrTableCell51.Text = "Kém"
        Me.XrTableCell51.Weight = 0.23566224450782197R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell52.Dpi = 100.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.StylePriority.UseBackColor = False
        Me.XrTableCell52.Text = "XS"
        Me.XrTableCell52.Weight = 0.2356622411154442R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell53.Dpi = 100.0!
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.StylePriority.UseBackColor = False
        Me.XrTableCell53.Text = "Giỏi"
        Me.XrTableCell53.Weight = 0.23566224111544412R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell55.Dpi = 100.0!
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.StylePriority.UseBackColor = False
        Me.XrTableCell55.Text = "Khá"
        Me.XrTableCell55.Weight = 0.23566222415355562R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell56.Dpi = 100.0!
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.StylePriority.UseBackColor = False
        Me.XrTableCell56.Text = "TB.Khá"
        Me.XrTableCell56.Weight = 0.24010869843097377R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell57.Dpi = 100.0!
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.StylePriority.UseBackColor = False
        Me.XrTableCell57.Text = "TB"
        Me.XrTableCell57.Weight = 0.23566224111544418R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XrTableCell58.Dpi = 100.0!
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.StylePriority.UseBackColor = False
        Me.XrTableCell58.Text = "Yếu"
        Me.XrTableCell58.Weight = 0.2356622411154442R
        '
        'rptPriteLix_BangTongHopKQHTLopHe
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupHeader3, Me.GroupFooter1, Me.GroupFooter2, Me.GroupFooter3, Me.ReportFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(18, 23, 42, 10)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_he As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Ten_he As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Nien_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_luong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLXuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Trung_binh_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLTrung_binh_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLYeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Chuyen_nganh_khoa_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1So_luong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T1Xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLXuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Trung_binh_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_ngay_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell51 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell55 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
