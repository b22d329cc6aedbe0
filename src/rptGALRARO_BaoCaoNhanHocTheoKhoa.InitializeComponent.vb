Namespace TorvoLor
Partial Class rptGALRARO_BaoCaoNhanHocTheoKhoa
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Microsoft Windows Form Designer
    'It can be modified using the Microsoft Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell83 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell85 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell86 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell87 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell89 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell90 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell91 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell92 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell93 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell118 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell119 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell120 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell121 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell122 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell123 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell124 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell125 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell126 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell127 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell128 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell129 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell130 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell131 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell132 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell133 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell134 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell135 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell136 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell137 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell138 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell139 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dot_xet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Phuong_thuc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_bao_danh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CMND = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dan_toc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dan_toc_khac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Quoc_tich = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DienThoai_CaNhan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Email = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_quan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_tinh_lop_12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_truong_lop_12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_truong_lop_12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khu_vuc_uu_tien = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Doi_tuong_uu_tien = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_truong_DH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_qd_mo_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_ban_hanh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_qd_cho_phep_dt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_qd_ban_hanh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_qd_lien_ket = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_qd_lien_ket = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_nganh_chuan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_to_hop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Mon_xet_tuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_xet_tuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Muc_diem_trung_tuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Muc_tieu_chi_phu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Thang_diem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nam_tot_nghiep = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_nang_khieu_1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_nang_khieu_2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Hoc_luc_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Hanh_kiem_12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Thang_dot_nhap = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_nhap = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_vach = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Hinh_thuc_dt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lop_sinh_vien = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ten_nguoi_nhap = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dien_thoai_nguoi_nhap = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Email_nguoi_nhap = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_qd_trung_tuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_ky_qd_trung_tuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dia_diem_dt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 24.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 97.33334!
        Me.PageHeader.Name = "PageHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTableCell71
        '
        Me.XrTableCell71.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell71.Dpi = 100.0!
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.StylePriority.UseBackColor = False
        Me.XrTableCell71.Text = "XrTableCell4"
        Me.XrTableCell71.Weight = 0.219124569702274R
        '
        'XrTableCell72
        '
        Me.XrTableCell72.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell72.Dpi = 100.0!
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.StylePriority.UseBackColor = False
        Me.XrTableCell72.Text = "XrTableCell18"
        Me.XrTableCell72.Weight = 0.9705731613521609R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell73.Dpi = 100.0!
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.StylePriority.UseBackColor = False
        Me.XrTableCell73.Text = "XrTableCell27"
        Me.XrTableCell73.Weight = 0.5250582895815571R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell74.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell74.Dpi = 100.0!
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.StylePriority.UseBackColor = False
        Me.XrTableCell74.StylePriority.UseBorders = False
        Me.XrTableCell74.Text = "XrTableCell28"
        Me.XrTableCell74.Weight = 0.24377018886068738R
        '
        'XrTableCell75
        '
        Me.XrTableCell75.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell75.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell75.Dpi = 100.0!
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.StylePriority.UseBackColor = False
        Me.XrTableCell75.StylePriority.UseBorders = False
        Me.XrTableCell75.Text = "XrTableCell29"
        Me.XrTableCell75.Weight = 0.4572462771354837R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell76.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell76.Dpi = 100.0!
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.StylePriority.UseBackColor = False
        Me.XrTableCell76.StylePriority.UseBorders = False
        Me.XrTableCell76.Text = "XrTableCell30"
        Me.XrTableCell76.Weight = 0.3238944612914312R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell77.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell77.Dpi = 100.0!
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.StylePriority.UseBackColor = False
        Me.XrTableCell77.StylePriority.UseBorders = False
        Me.XrTableCell77.Text = "XrTableCell31"
        Me.XrTableCell77.Weight = 0.37133144262916684R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell78.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell78.Dpi = 100.0!
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.StylePriority.UseBackColor = False
        Me.XrTableCell78.StylePriority.UseBorders = False
        Me.XrTableCell78.Text = "XrTableCell32"
        Me.XrTableCell78.Weight = 0.35993785017516483R
        '
        'XrTableCell79
        '
        Me.XrTableCell79.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell79.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell79.Dpi = 100.0!
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.StylePriority.UseBackColor = False
        Me.XrTableCell79.StylePriority.UseBorders = False
        Me.XrTableCell79.Text = "XrTableCell33"
        Me.XrTableCell79.Weight = 0.9005846290468278R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell80.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell80.Dpi = 100.0!
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.StylePriority.UseBackColor = False
        Me.XrTableCell80.StylePriority.UseBorders = False
        Me.XrTableCell80.Text = "XrTableCell34"
        Me.XrTableCell80.Weight = 0.29568713517739764R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell81.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell81.Dpi = 100.0!
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.StylePriority.UseBackColor = False
        Me.XrTableCell81.StylePriority.UseBorders = False
        Me.XrTableCell81.Text = "XrTableCell35"
        Me.XrTableCell81.Weight = 0.9599187732436539R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell82.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell82.Dpi = 100.0!
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.StylePriority.UseBackColor = False
        Me.XrTableCell82.StylePriority.UseBorders = False
        Me.XrTableCell82.Text = "XrTableCell36"
        Me.XrTableCell82.Weight = 0.4088457664002174R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell83.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell83.Dpi = 100.0!
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.StylePriority.UseBackColor = False
        Me.XrTableCell83.StylePriority.UseBorders = False
        Me.XrTableCell83.Text = "XrTableCell37"
        Me.XrTableCell83.Weight = 0.47183139818996844R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell84.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell84.Dpi = 100.0!
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.StylePriority.UseBackColor = False
        Me.XrTableCell84.StylePriority.UseBorders = False
        Me.XrTableCell84.Text = "XrTableCell38"
        Me.XrTableCell84.Weight = 0.40798553190249814R
        '
        'XrTableCell85
        '
        Me.XrTableCell85.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell85.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell85.Dpi = 100.0!
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.StylePriority.UseBackColor = False
        Me.XrTableCell85.StylePriority.UseBorders = False
        Me.XrTableCell85.Text = "XrTableCell39"
        Me.XrTableCell85.Weight = 0.4858857905387834R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell86.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell86.Dpi = 100.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.StylePriority.UseBackColor = False
        Me.XrTableCell86.StylePriority.UseBorders = False
        Me.XrTableCell86.Text = "XrTableCell40"
        Me.XrTableCell86.Weight = 0.48204290137570105R
        '
        'XrTableCell87
        '
        Me.XrTableCell87.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell87.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell87.Dpi = 100.0!
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.StylePriority.UseBackColor = False
        Me.XrTableCell87.StylePriority.UseBorders = False
        Me.XrTableCell87.Text = "XrTableCell41"
        Me.XrTableCell87.Weight = 0.5956184373353377R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell88.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell88.Dpi = 100.0!
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.StylePriority.UseBackColor = False
        Me.XrTableCell88.StylePriority.UseBorders = False
        Me.XrTableCell88.Text = "XrTableCell42"
        Me.XrTableCell88.Weight = 0.42690867763203155R
        '
        'XrTableCell89
        '
        Me.XrTableCell89.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell89.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell89.Dpi = 100.0!
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.StylePriority.UseBackColor = False
        Me.XrTableCell89.StylePriority.UseBorders = False
        Me.XrTableCell89.Text = "XrTableCell43"
        Me.XrTableCell89.Weight = 0.4493554215903256R
        '
        'XrTableCell90
        '
        Me.XrTableCell90.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell90.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell90.Dpi = 100.0!
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.StylePriority.UseBackColor = False
        Me.XrTableCell90.StylePriority.UseBorders = False
        Me.XrTableCell90.Text = "XrTableCell44"
        Me.XrTableCell90.Weight = 0.40882423382248684R
        '
        'XrTableCell91
        '
        Me.XrTableCell91.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell91.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell91.Dpi = 100.0!
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.StylePriority.UseBackColor = False
        Me.XrTableCell91.StylePriority.UseBorders = False
        Me.XrTableCell91.Text = "XrTableCell45"
        Me.XrTableCell91.Weight = 0.49126981018964705R
        '
        'XrTableCell92
        '
        Me.XrTableCell92.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell92.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell92.Dpi = 100.0!
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.StylePriority.UseBackColor = False
        Me.XrTableCell92.StylePriority.UseBorders = False
        Me.XrTableCell92.Text = "XrTableCell46"
        Me.XrTableCell92.Weight = 0.5393416484676452R
        '
        'XrTableCell93
        '
        Me.XrTableCell93.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell93.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell93.Dpi = 100.0!
        Me.XrTableCell93.Name = "XrTableCell93"
        Me.XrTableCell93.StylePriority.UseBackColor = False
        Me.XrTableCell93.StylePriority.UseBorders = False
        Me.XrTableCell93.Text = "XrTableCell47"
        Me.XrTableCell93.Weight = 0.6596202538930953R
        '
        'XrTableCell117
        '
        Me.XrTableCell117.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell117.Dpi = 100.0!
        Me.XrTableCell117.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.StylePriority.UseBackColor = False
        Me.XrTableCell117.StylePriority.UseFont = False
        Me.XrTableCell117.Text = "1"
        Me.XrTableCell117.Weight = 0.219124569702274R
        '
        'XrTableCell118
        '
        Me.XrTableCell118.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell118.Dpi = 100.0!
        Me.XrTableCell118.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.StylePriority.UseBackColor = False
        Me.XrTableCell118.StylePriority.UseFont = False
        Me.XrTableCell118.Text = "2"
        Me.XrTableCell118.Weight = 0.9705731613521609R
        '
        'XrTableCell119
        '
        Me.XrTableCell119.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell119.Dpi = 100.0!
        Me.XrTableCell119.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.StylePriority.UseBackColor = False
        Me.XrTableCell119.StylePriority.UseFont = False
        Me.XrTableCell119.Text = "3"
        Me.XrTableCell119.Weight = 0.5250582895815571R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell120.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell120.Dpi = 100.0!
        Me.XrTableCell120.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.StylePriority.UseBackColor = False
        Me.XrTableCell120.StylePriority.UseBorders = False
        Me.XrTableCell120.StylePriority.UseFont = False
        Me.XrTableCell120.Text = "4"
        Me.XrTableCell120.Weight = 0.24377018886068738R
        '
        'XrTableCell121
        '
        Me.XrTableCell121.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell121.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell121.Dpi = 100.0!
        Me.XrTableCell121.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.StylePriority.UseBackColor = False
        Me.XrTableCell121.StylePriority.UseBorders = False
        Me.XrTableCell121.StylePriority.UseFont = False
        Me.XrTableCell121.Text = "5"
        Me.XrTableCell121.Weight = 0.4572462771354837R
        '
        'XrTableCell122
        '
        Me.XrTableCell122.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell122.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell122.Dpi = 100.0!
        Me.XrTableCell122.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell122.Name = "XrTableCell122"
        Me.XrTableCell122.StylePriority.UseBackColor = False
        Me.XrTableCell122.StylePriority.UseBorders = False
        Me.XrTableCell122.StylePriority.UseFont = False
        Me.XrTableCell122.Text = "6"
        Me.XrTableCell122.Weight = 0.3238944612914312R
        '
        'XrTableCell123
        '
        Me.XrTableCell123.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell123.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell123.Dpi = 100.0!
        Me.XrTableCell123.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableCell123.StylePriority.UseBackColor = False
        Me.XrTableCell123.StylePriority.UseBorders = False
        Me.XrTableCell123.StylePriority.UseFont = False
        Me.XrTableCell123.Text = "7"
        Me.XrTableCell123.Weight = 0.37133144262916684R
        '
        'XrTableCell124
        '
        Me.XrTableCell124.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell124.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell124.Dpi = 100.0!
        Me.XrTableCell124.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.StylePriority.UseBackColor = False
        Me.XrTableCell124.StylePriority.UseBorders = False
        Me.XrTableCell124.StylePriority.UseFont = False
        Me.XrTableCell124.Text = "8"
        Me.XrTableCell124.Weight = 0.35993785017516483R
        '
        'XrTableCell125
        '
        Me.XrTableCell125.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell125.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell125.Dpi = 100.0!
        Me.XrTableCell125.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.StylePriority.UseBackColor = False
        Me.XrTableCell125.StylePriority.UseBorders = False
        Me.XrTableCell125.StylePriority.UseFont = False
        Me.XrTableCell125.Text = "9"
        Me.XrTableCell125.Weight = 0.9005846290468278R
        '
        'XrTableCell126
        '
        Me.XrTableCell126.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell126.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell126.Dpi = 100.0!
        Me.XrTableCell126.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell126.Name = "XrTableCell126"
        Me.XrTableCell126.StylePriority.UseBackColor = False
        Me.XrTableCell126.StylePriority.UseBorders = False
        Me.XrTableCell126.StylePriority.UseFont = False
        Me.XrTableCell126.Text = "10"
        Me.XrTableCell126.Weight = 0.29568713517739764R
        '
        'XrTableCell127
        '
        Me.XrTableCell127.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell127.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell127.Dpi = 100.0!
        Me.XrTableCell127.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell127.Name = "XrTableCell127"
        Me.XrTableCell127.StylePriority.UseBackColor = False
        Me.XrTableCell127.StylePriority.UseBorders = False
        Me.XrTableCell127.StylePriority.UseFont = False
        Me.XrTableCell127.Text = "11"
        Me.XrTableCell127.Weight = 0.9599187732436539R
        '
        'XrTableCell128
        '
        Me.XrTableCell128.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell128.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell128.Dpi = 100.0!
        Me.XrTableCell128.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell128.Name = "XrTableCell128"
        Me.XrTableCell128.StylePriority.UseBackColor = False
        Me.XrTableCell128.StylePriority.UseBorders = False
        Me.XrTableCell128.StylePriority.UseFont = False
        Me.XrTableCell128.Text = "12"
        Me.XrTableCell128.Weight = 0.4088457664002174R
        '
        'XrTableCell129
        '
        Me.XrTableCell129.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell129.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell129.Dpi = 100.0!
        Me.XrTableCell129.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell129.Name = "XrTableCell129"
        Me.XrTableCell129.StylePriority.UseBackColor = False
        Me.XrTableCell129.StylePriority.UseBorders = False
        Me.XrTableCell129.StylePriority.UseFont = False
        Me.XrTableCell129.Text = "13"
        Me.XrTableCell129.Weight = 0.47183139818996844R
        '
        'XrTableCell130
        '
        Me.XrTableCell130.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell130.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell130.Dpi = 100.0!
        Me.XrTableCell130.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell130.Name = "XrTableCell130"
        Me.XrTableCell130.StylePriority.UseBackColor = False
        Me.XrTableCell130.StylePriority.UseBorders = False
        Me.XrTableCell130.StylePriority.UseFont = False
        Me.XrTableCell130.Text = "14"
        Me.XrTableCell130.Weight = 0.40798553190249814R
        '
        'XrTableCell131
        '
        Me.XrTableCell131.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell131.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell131.Dpi = 100.0!
        Me.XrTableCell131.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.StylePriority.UseBackColor = False
        Me.XrTableCell131.StylePriority.UseBorders = False
        Me.XrTableCell131.StylePriority.UseFont = False
        Me.XrTableCell131.Text = "15"
        Me.XrTableCell131.Weight = 0.4858857905387834R
        '
        'XrTableCell132
        '
        Me.XrTableCell132.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell132.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell132.Dpi = 100.0!
        Me.XrTableCell132.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell132.Name = "XrTableCell132"
        Me.XrTableCell132.StylePriority.UseBackColor = False
        Me.XrTableCell132.StylePriority.UseBorders = False
        Me.XrTableCell132.StylePriority.UseFont = False
        Me.XrTableCell132.Text = "16"
        Me.XrTableCell132.Weight = 0.48204290137570105R
        '
        'XrTableCell133
        '
        Me.XrTableCell133.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell133.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell133.Dpi = 100.0!
        Me.XrTableCell133.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell133.Name = "XrTableCell133"
        Me.XrTableCell133.StylePriority.UseBackColor = False
        Me.XrTableCell133.StylePriority.UseBorders = False
        Me.XrTableCell133.StylePriority.UseFont = False
        Me.XrTableCell133.Text = "17"
        Me.XrTableCell133.Weight = 0.5956184373353377R
        '
        'XrTableCell134
        '
        Me.XrTableCell134.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell134.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell134.Dpi = 100.0!
        Me.XrTableCell134.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell134.Name = "XrTableCell134"
        Me.XrTableCell134.StylePriority.UseBackColor = False
        Me.XrTableCell134.StylePriority.UseBorders = False
        Me.XrTableCell134.StylePriority.UseFont = False
        Me.XrTableCell134.Text = "18"
        Me.XrTableCell134.Weight = 0.42690867763203155R
        '
        'XrTableCell135
        '
        Me.XrTableCell135.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell135.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell135.Dpi = 100.0!
        Me.XrTableCell135.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell135.Name = "XrTableCell135"
        Me.XrTableCell135.StylePriority.UseBackColor = False
        Me.XrTableCell135.StylePriority.UseBorders = False
        Me.XrTableCell135.StylePriority.UseFont = False
        Me.XrTableCell135.Text = "19"
        Me.XrTableCell135.Weight = 0.4493554215903256R
        '
        'XrTableCell136
        '
        Me.XrTableCell136.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell136.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell136.Dpi = 100.0!
        Me.XrTableCell136.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell136.Name = "XrTableCell136"
        Me.XrTableCell136.StylePriority.UseBackColor = False
        Me.XrTableCell136.StylePriority.UseBorders = False
        Me.XrTableCell136.StylePriority.UseFont = False
        Me.XrTableCell136.Text = "20"
        Me.XrTableCell136.Weight = 0.40882423382248684R
        '
        'XrTableCell137
        '
        Me.XrTableCell137.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell137.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell137.Dpi = 100.0!
        Me.XrTableCell137.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell137.Name = "XrTableCell137"
        Me.XrTableCell137.StylePriority.UseBackColor = False
        Me.XrTableCell137.StylePriority.UseBorders = False
        Me.XrTableCell137.StylePriority.UseFont = False
        Me.XrTableCell137.Text = "21"
        Me.XrTableCell137.Weight = 0.49126981018964705R
        '
        'XrTableCell138
        '
        Me.XrTableCell138.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell138.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell138.Dpi = 100.0!
        Me.XrTableCell138.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell138.Name = "XrTableCell138"
        Me.XrTableCell138.StylePriority.UseBackColor = False
        Me.XrTableCell138.StylePriority.UseBorders = False
        Me.XrTableCell138.StylePriority.UseFont = False
        Me.XrTableCell138.Text = "22"
        Me.XrTableCell138.Weight = 0.5393416484676452R
        '
        'XrTableCell139
        '
        Me.XrTableCell139.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell139.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell139.Dpi = 100.0!
        Me.XrTableCell139.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell139.Name = "XrTableCell139"
        Me.XrTableCell139.StylePriority.UseBackColor = False
        Me.XrTableCell139.StylePriority.UseBorders = False
        Me.XrTableCell139.StylePriority.UseFont = False
        Me.XrTableCell139.Text = "23"
        Me.XrTableCell139.Weight = 0.6596202538930953R
        '
        'XrTable1
        '
        Me.XrTable1.BackColor = System.Drawing.Color.Transparent
        Me.XrTable1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(3829.0!, 97.33334!)
        Me.XrTable1.StylePriority.UseBackColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38, Me.XrTableCell39, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43, Me.XrTableCell44, Me.XrTableCell45, Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48, Me.XrTableCell49, Me.XrTableCell50, Me.XrTableCell51, Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell54, Me.XrTableCell55})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBackColor = False
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.219124569702274R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBackColor = False
        Me.XrTableCell2.Text = "Đợt xét tuyển"
        Me.XrTableCell2.Weight = 0.4322760958683384R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBackColor = False
        Me.XrTableCell3.Text = "Phương thức xét tuyển (*)"
        Me.XrTableCell3.Weight = 0.5250583908471167R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBackColor = False
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "Số báo danh thi THPT (nếu có)"
        Me.XrTableCell4.Weight = 0.5313534753915494R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBackColor = False
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "Số CMND (*)"
        Me.XrTableCell5.Weight = 0.5414272567212295R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBackColor = False
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Text = "Họ tên (*)"
        Me.XrTableCell6.Weight = 1.2593167058998405R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBackColor = False
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Text = "Ngày sinh (*)"
        Me.XrTableCell7.Weight = 0.6200446866957064R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBackColor = False
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.Text = "Giới tính (*)"
        Me.XrTableCell8.Weight = 0.36731177194385695R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBackColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.Text = "Dân tộc (*)"
        Me.XrTableCell10.Weight = 0.4120007170943006R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseBackColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.Text = "Dân tộc khác (nếu có)"
        Me.XrTableCell11.Weight = 0.4671923098105998R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseBackColor = False
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "Quốc tịch (*)"
        Me.XrTableCell12.Weight = 0.46586476579937297R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseBackColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Text = "Điện thoại (*)"
        Me.XrTableCell13.Weight = 0.5047069856795221R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell14.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBackColor = False
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.Text = "Email (*)"
        Me.XrTableCell14.Weight = 0.6709277922724566R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell15.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBackColor = False
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Text = "Mã Tỉnh (*)"
        Me.XrTableCell15.Weight = 0.48909863760292605R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBackColor = False
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Text = "Mã Quận/Huyện (*)"
        Me.XrTableCell16.Weight = 0.5669985586873457R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell17.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBackColor = False
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Text = "Mã tỉnh lớp 12 (*)"
        Me.XrTableCell17.Weight = 0.5484082985594905R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseBackColor = False
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.Text = "Mã trường lớp 12 (*)"
        Me.XrTableCell18.Weight = 0.6177403714173472R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBackColor = False
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.Text = "Tên trường lớp 12 (*)"
        Me.XrTableCell19.Weight = 0.6702494799615233R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBackColor = False
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.Text = "Khu vực ưu tiên (*)"
        Me.XrTableCell20.Weight = 0.670572467057734R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBackColor = False
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.Text = "Đối tượng ưu tiên (nếu có)"
        Me.XrTableCell21.Weight = 0.47427385279501544R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell22.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBackColor = False
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.Text = "Mã trường ĐH, CĐ (*)"
        Me.XrTableCell22.Weight = 0.604307491168659R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell23.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBackColor = False
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.Text = "Mã ngành (*)"
        Me.XrTableCell23.Weight = 0.4935850753733112R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseBackColor = False
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.Text = "Tên ngành (*)"
        Me.XrTableCell24.Weight = 1.1077210305261675R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell25.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseBackColor = False
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.Text = "Số Quyết định mở ngành (*)"
        Me.XrTableCell25.Weight = 0.7424434648548173R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell26.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseBackColor = False
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.Text = "Ngày (dd/mm/yyyy) ban hành QĐ mở ngành"
        Me.XrTableCell26.Weight = 0.8144721722182064R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell27.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBackColor = False
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.Text = "Số Quyết định/văn bản cho phép đào tạo"
        Me.XrTableCell27.Weight = 0.8587157703407332R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseBackColor = False
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "Ngày (dd/mm/yyyy) ban hành QĐ/văn bản cho phép đào tạo"
        Me.XrTableCell28.Weight = 0.7776050275033641R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell29.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseBackColor = False
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.Text = "Số Quyết định/văn bản liên kết"
        Me.XrTableCell29.Weight = 0.5858777281978906R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell30.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBackColor = False
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = "Ngày (dd/mm/yyyy) ban hành QĐ/văn bản liên kết"
        Me.XrTableCell30.Weight = 0.8292207583696953R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.Dpi = 100.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseBackColor = False
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.Text = "Mã ngành chuẩn (*)"
        Me.XrTableCell31.Weight = 0.5044321339098874R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Dpi = 100.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseBackColor = False
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.Text = "Mã tổ hợp (nếu có)"
        Me.XrTableCell32.Weight = 0.6894526827089453R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Dpi = 100.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBackColor = False
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = "Môn xét tuyển (nếu có)"
        Me.XrTableCell33.Weight = 0.6522452857136201R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.Dpi = 100.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseBackColor = False
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.Text = "Điểm xét tuyển (thí sinh) (*)"
        Me.XrTableCell34.Weight = 0.5785088359519951R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell35.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBackColor = False
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.Text = "Mức điểm trúng tuyển (ngành) (*) "
        Me.XrTableCell35.Weight = 0.541636290407304R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell36.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell36.Dpi = 100.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.StylePriority.UseBackColor = False
        Me.XrTableCell36.StylePriority.UseBorders = False
        Me.XrTableCell36.Text = "Mức tiêu chí phụ (nếu có)"
        Me.XrTableCell36.Weight = 0.5637602498005068R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell37.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.StylePriority.UseBackColor = False
        Me.XrTableCell37.StylePriority.UseBorders = False
        Me.XrTableCell37.Text = "Thang điểm (*)"
        Me.XrTableCell37.Weight = 0.39415690988823593R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell38.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.StylePriority.UseBackColor = False
        Me.XrTableCell38.StylePriority.UseBorders = False
        Me.XrTableCell38.Text = "Năm tốt nghiệp (*)"
        Me.XrTableCell38.Weight = 0.5785088359519952R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell39.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell39.Dpi = 100.0!
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.StylePriority.UseBackColor = False
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.Text = "Điểm năng khiếu 1 (nếu có)"
        Me.XrTableCell39.Weight = 0.5785066756200558R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell40.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.StylePriority.UseBackColor = False
        Me.XrTableCell40.StylePriority.UseBorders = False
        Me.XrTableCell40.Text = "Điểm năng khiếu 2 (nếu có)"
        Me.XrTableCell40.Weight = 0.5932574221034836R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell41.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell41.Dpi = 100.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.StylePriority.UseBackColor = False
        Me.XrTableCell41.StylePriority.UseBorders = False
        Me.XrTableCell41.Text = "Học lực lớp 12 (*) "
        Me.XrTableCell41.Weight = 0.5785023549561769R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell42.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell42.Dpi = 100.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.StylePriority.UseBackColor = False
        Me.XrTableCell42.StylePriority.UseBorders = False
        Me.XrTableCell42.Text = "Hạnh kiểm lớp 12 (*)"
        Me.XrTableCell42.Weight = 0.5490138239809577R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell43.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell43.Dpi = 100.0!
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.StylePriority.UseBackColor = False
        Me.XrTableCell43.StylePriority.UseBorders = False
        Me.XrTableCell43.Text = "Tháng (đợt nhập) (*)"
        Me.XrTableCell43.Weight = 0.5858798885298302R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell44.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell44.Dpi = 100.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.StylePriority.UseBackColor = False
        Me.XrTableCell44.StylePriority.UseBorders = False
        Me.XrTableCell44.Text = "Ngày nhập (*)"
        Me.XrTableCell44.Weight = 0.8734654366581913R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell45.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell45.Dpi = 100.0!
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.StylePriority.UseBackColor = False
        Me.XrTableCell45.StylePriority.UseBorders = False
        Me.XrTableCell45.Text = "Mã vạch"
        Me.XrTableCell45.Weight = 0.7038642570778606R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell46.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell46.Dpi = 100.0!
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.StylePriority.UseBackColor = False
        Me.XrTableCell46.StylePriority.UseBorders = False
        Me.XrTableCell46.Text = "Hình thức đào tạo (*)"
        Me.XrTableCell46.Weight = 0.7849739197492593R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell47.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell47.Dpi = 100.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.StylePriority.UseBackColor = False
        Me.XrTableCell47.StylePriority.UseBorders = False
        Me.XrTableCell47.Text = "Mã Sinh viên (*)"
        Me.XrTableCell47.Weight = 0.7259882164710634R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell48.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell48.Dpi = 100.0!
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.StylePriority.UseBackColor = False
        Me.XrTableCell48.StylePriority.UseBorders = False
        Me.XrTableCell48.Text = "Lớp Sinh viên (*)"
        Me.XrTableCell48.Weight = 0.578506675620056R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell49.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell49.Dpi = 100.0!
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.StylePriority.UseBackColor = False
        Me.XrTableCell49.StylePriority.UseBorders = False
        Me.XrTableCell49.Text = "Tên người nhập (*)"
        Me.XrTableCell49.Weight = 0.7333592690488981R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell50.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell50.Dpi = 100.0!
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.StylePriority.UseBackColor = False
        Me.XrTableCell50.StylePriority.UseBorders = False
        Me.XrTableCell50.Text = "Điện thoại người nhập (*)"
        Me.XrTableCell50.Weight = 0.6964888838361465R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell51.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell51.Dpi = 100.0!
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.StylePriority.UseBackColor = False
        Me.XrTableCell51.StylePriority.UseBorders = False
        Me.XrTableCell51.Text = "Email người nhập (*)"
        Me.XrTableCell51.Weight = 0.6817424580165972R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell52.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell52.Dpi = 100.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.StylePriority.UseBackColor = False
        Me.XrTableCell52.StylePriority.UseBorders = False
        Me.XrTableCell52.Text = "Số Quyết định trúng tuyển – nhập học (*)"
        Me.XrTableCell52.Weight = 0.6743692451068222R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell53.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell53.Dpi = 100.0!
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.StylePriority.UseBackColor = False
        Me.XrTableCell53.StylePriority.UseBorders = False
        Me.XrTableCell53.Text = "Ngày (dd/mm/yyyy) ký Quyết định trúng tuyển - nhập học (nếu có)"
        Me.XrTableCell53.Weight = 0.7481056948684472R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell54.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell54.Dpi = 100.0!
        Me.XrTableCell54.Multiline = True
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBackColor = False
        Me.XrTableCell54.StylePriority.UseBorders = False
        Me.XrTableCell54.Text = "Địa điểm đào tạo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ghi ""Mã trường_Mã tỉnh"", với nước ngoài thì ghi tên nước)"
        Me.XrTableCell54.Weight = 0.8439704246871539R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell55.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell55.Dpi = 100.0!
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.StylePriority.UseBackColor = False
        Me.XrTableCell55.StylePriority.UseBorders = False
        Me.XrTableCell55.Text = "Ghi chú (nếu có)"
        Me.XrTableCell55.Weight = 0.5811537028749031R
        '
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.Transparent
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(3829.0!, 24.0!)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Dot_xet, Me.Phuong_thuc, Me.So_bao_danh, Me.CMND, Me.Ho_ten, Me.Ngay_sinh, Me.Gioi_tinh, Me.Dan_toc, Me.Dan_toc_khac, Me.Quoc_tich, Me.DienThoai_CaNhan, Me.Email, Me.Ma_tinh, Me.Ma_quan, Me.Ma_tinh_lop_12, Me.Ma_truong_lop_12, Me.Ten_truong_lop_12, Me.Khu_vuc_uu_tien, Me.Doi_tuong_uu_tien, Me.Ma_truong_DH, Me.Ma_nganh, Me.Ten_nganh, Me.So_qd_mo_nganh, Me.Ngay_ban_hanh, Me.So_qd_cho_phep_dt, Me.Ngay_qd_ban_hanh, Me.So_qd_lien_ket, Me.Ngay_qd_lien_ket, Me.Ma_nganh_chuan, Me.Ma_to_hop, Me.Mon_xet_tuyen, Me.Diem_xet_tuyen, Me.Muc_diem_trung_tuyen, Me.Muc_tieu_chi_phu, Me.Thang_diem, Me.Nam_tot_nghiep, Me.Diem_nang_khieu_1, Me.Diem_nang_khieu_2, Me.Hoc_luc_lop, Me.Hanh_kiem_12, Me.Thang_dot_nhap, Me.Ngay_nhap, Me.Ma_vach, Me.Hinh_thuc_dt, Me.Ma_sv, Me.Lop_sinh_vien, Me.ten_nguoi_nhap, Me.Dien_thoai_nguoi_nhap, Me.Email_nguoi_nhap, Me.So_qd_trung_tuyen, Me.Ngay_ky_qd_trung_tuyen, Me.Dia_diem_dt, Me.Ghi_chu})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'STT
        '
        Me.STT.BackColor = System.Drawing.Color.Transparent
        Me.STT.Dpi = 100.0!
        Me.STT.Name = "STT"
        Me.STT.StylePriority.UseBackColor = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STT.Summary = XrSummary1
        Me.STT.Text = "STT"
        Me.STT.Weight = 0.219124569702274R
        '
        'Dot_xet
        '
        Me.Dot_xet.BackColor = System.Drawing.Color.Transparent
        Me.Dot_xet.Dpi = 100.0!
        Me.Dot_xet.Name = "Dot_xet"
        Me.Dot_xet.StylePriority.UseBackColor = False
        Me.Dot_xet.Text = "Đợt xét tuyển"
        Me.Dot_xet.Weight = 0.4322760958683384R
        '
        'Phuong_thuc
        '
        Me.Phuong_thuc.BackColor = System.Drawing.Color.Transparent
        Me.Phuong_thuc.Dpi = 100.0!
        Me.Phuong_thuc.Name = "Phuong_thuc"
        Me.Phuong_thuc.StylePriority.UseBackColor = False
        Me.Phuong_thuc.Text = "Phương thức xét tuyển (*)"
        Me.Phuong_thuc.Weight = 0.5250583908471167R
        '
        'So_bao_danh
        '
        Me.So_bao_danh.BackColor = System.Drawing.Color.Transparent
        Me.So_bao_danh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_bao_danh.Dpi = 100.0!
        Me.So_bao_danh.Name = "So_bao_danh"
        Me.So_bao_danh.StylePriority.UseBackColor = False
        Me.So_bao_danh.StylePriority.UseBorders = False
        Me.So_bao_danh.Text = "Số báo danh thi THPT (nếu có)"
        Me.So_bao_danh.Weight = 0.5313534753915494R
        '
        'CMND
        '
        Me.CMND.BackColor = System.Drawing.Color.Transparent
        Me.CMND.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CMND.Dpi = 100.0!
        Me.CMND.Name = "CMND"
        Me.CMND.StylePriority.UseBackColor = False
        Me.CMND.StylePriority.UseBorders = False
        Me.CMND.Text = "Số CMND (*)"
        Me.CMND.Weight = 0.5414272567212295R
        '
        'Ho_ten
        '
        Me.Ho_ten.BackColor = System.Drawing.Color.Transparent
        Me.Ho_ten.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.StylePriority.UseBackColor = False
        Me.Ho_ten.StylePriority.UseBorders = False
        Me.Ho_ten.Text = "Họ tên (*)"
        Me.Ho_ten.Weight = 1.2593167058998405R
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_sinh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.StylePriority.UseBackColor = False
        Me.Ngay_sinh.StylePriority.UseBorders = False
        Me.Ngay_sinh.Text = "Ngày sinh (*)"
        Me.Ngay_sinh.Weight = 0.6200446866957064R
        '
        'Gioi_tinh
        '
        Me.Gioi_tinh.BackColor = System.Drawing.Color.Transparent
        Me.Gioi_tinh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Gioi_tinh.Dpi = 100.0!
        Me.Gioi_tinh.Name = "Gioi_tinh"
        Me.Gioi_tinh.StylePriority.UseBackColor = False
        Me.Gioi_tinh.StylePriority.UseBorders = False
        Me.Gioi_tinh.Text = "Giới tính (*)"
        Me.Gioi_tinh.Weight = 0.36731177194385695R
        '
        'Dan_toc
        '
        Me.Dan_toc.BackColor = System.Drawing.Color.Transparent
        Me.Dan_toc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Dan_toc.Dpi = 100.0!
        Me.Dan_toc.Name = "Dan_toc"
        Me.Dan_toc.StylePriority.UseBackColor = False
        Me.Dan_toc.StylePriority.UseBorders = False
        Me.Dan_toc.Text = "Dân tộc (*)"
        Me.Dan_toc.Weight = 0.4120007170943006R
        '
        'Dan_toc_khac
        '
        Me.Dan_toc_khac.BackColor = System.Drawing.Color.Transparent
        Me.Dan_toc_khac.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Dan_toc_khac.Dpi = 100.0!
        Me.Dan_toc_khac.Name = "Dan_toc_khac"
        Me.Dan_toc_khac.StylePriority.UseBackColor = False
        Me.Dan_toc_khac.StylePriority.UseBorders = False
        Me.Dan_toc_khac.Text = "Dân tộc khác (nếu có)"
        Me.Dan_toc_khac.Weight = 0.4671923098105998R
        '
        'Quoc_tich
        '
        Me.Quoc_tich.BackColor = System.Drawing.Color.Transparent
        Me.Quoc_tich.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Quoc_tich.Dpi = 100.0!
        Me.Quoc_tich.Name = "Quoc_tich"
        Me.Quoc_tich.StylePriority.UseBackColor = False
        Me.Quoc_tich.StylePriority.UseBorders = False
        Me.Quoc_tich.Text = "Quốc tịch (*)"
        Me.Quoc_tich.Weight = 0.46586476579937297R
        '
        'DienThoai_CaNhan
        '
        Me.DienThoai_CaNhan.BackColor = System.Drawing.Color.Transparent
        Me.DienThoai_CaNhan.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DienThoai_CaNhan.Dpi = 100.0!
        Me.DienThoai_CaNhan.Name = "DienThoai_CaNhan"
        Me.DienThoai_CaNhan.StylePriority.UseBackColor = False
        Me.DienThoai_CaNhan.StylePriority.UseBorders = False
        Me.DienThoai_CaNhan.Text = "Điện thoại (*)"
        Me.DienThoai_CaNhan.Weight = 0.5047069856795221R
        '
        'Email
        '
        Me.Email.BackColor = System.Drawing.Color.Transparent
        Me.Email.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Email.Dpi = 100.0!
        Me.Email.Name = "Email"
        Me.Email.StylePriority.UseBackColor = False
        Me.Email.StylePriority.UseBorders = False
        Me.Email.Text = "Email (*)"
        Me.Email.Weight = 0.6709277922724566R
        '
        'Ma_tinh
        '
        Me.Ma_tinh.BackColor = System.Drawing.Color.Transparent
        Me.Ma_tinh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_tinh.Dpi = 100.0!
        Me.Ma_tinh.Name = "Ma_tinh"
        Me.Ma_tinh.StylePriority.UseBackColor = False
        Me.Ma_tinh.StylePriority.UseBorders = False
        Me.Ma_tinh.Text = "Mã Tỉnh (*)"
        Me.Ma_tinh.Weight = 0.48909863760292605R
        '
        'Ma_quan
        '
        Me.Ma_quan.BackColor = System.Drawing.Color.Transparent
        Me.Ma_quan.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_quan.Dpi = 100.0!
        Me.Ma_quan.Name = "Ma_quan"
        Me.Ma_quan.StylePriority.UseBackColor = False
        Me.Ma_quan.StylePriority.UseBorders = False
        Me.Ma_quan.Text = "Mã Quận/Huyện (*)"
        Me.Ma_quan.Weight = 0.5669985586873457R
        '
        'Ma_tinh_lop_12
        '
        Me.Ma_tinh_lop_12.BackColor = System.Drawing.Color.Transparent
        Me.Ma_tinh_lop_12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_tinh_lop_12.Dpi = 100.0!
        Me.Ma_tinh_lop_12.Name = "Ma_tinh_lop_12"
        Me.Ma_tinh_lop_12.StylePriority.UseBackColor = False
        Me.Ma_tinh_lop_12.StylePriority.UseBorders = False
        Me.Ma_tinh_lop_12.Text = "Mã tỉnh lớp 12 (*)"
        Me.Ma_tinh_lop_12.Weight = 0.5484082985594905R
        '
        'Ma_truong_lop_12
        '
        Me.Ma_truong_lop_12.BackColor = System.Drawing.Color.Transparent
        Me.Ma_truong_lop_12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_truong_lop_12.Dpi = 100.0!
        Me.Ma_truong_lop_12.Name = "Ma_truong_lop_12"
        Me.Ma_truong_lop_12.StylePriority.UseBackColor = False
        Me.Ma_truong_lop_12.StylePriority.UseBorders = False
        Me.Ma_truong_lop_12.Text = "Mã trường lớp 12 (*)"
        Me.Ma_truong_lop_12.Weight = 0.6177403714173472R
        '
        'Ten_truong_lop_12
        '
        Me.Ten_truong_lop_12.BackColor = System.Drawing.Color.Transparent
        Me.Ten_truong_lop_12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ten_truong_lop_12.Dpi = 100.0!
        Me.Ten_truong_lop_12.Name = "Ten_truong_lop_12"
        Me.Ten_truong_lop_12.StylePriority.UseBackColor = False
        Me.Ten_truong_lop_12.StylePriority.UseBorders = False
        Me.Ten_truong_lop_12.Text = "Tên trường lớp 12 (*)"
        Me.Ten_truong_lop_12.Weight = 0.6702494799615233R
        '
        'Khu_vuc_uu_tien
        '
        Me.Khu_vuc_uu_tien.BackColor = System.Drawing.Color.Transparent
        Me.Khu_vuc_uu_tien.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Khu_vuc_uu_tien.Dpi = 100.0!
        Me.Khu_vuc_uu_tien.Name = "Khu_vuc_uu_tien"
        Me.Khu_vuc_uu_tien.StylePriority.UseBackColor = False
        Me.Khu_vuc_uu_tien.StylePriority.UseBorders = False
        Me.Khu_vuc_uu_tien.Text = "Khu vực ưu tiên (*)"
        Me.Khu_vuc_uu_tien.Weight = 0.670572467057734R
        '
        'Doi_tuong_uu_tien
        '
        Me.Doi_tuong_uu_tien.BackColor = System.Drawing.Color.Transparent
        Me.Doi_tuong_uu_tien.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Doi_tuong_uu_tien.Dpi = 100.0!
        Me.Doi_tuong_uu_tien.Name = "Doi_tuong_uu_tien"
        Me.Doi_tuong_uu_tien.StylePriority.UseBackColor = False
        Me.Doi_tuong_uu_tien.StylePriority.UseBorders = False
        Me.Doi_tuong_uu_tien.Text = "Đối tượng ưu tiên (nếu có)"
        Me.Doi_tuong_uu_tien.Weight = 0.47427385279501544R
        '
        'Ma_truong_DH
        '
        Me.Ma_truong_DH.BackColor = System.Drawing.Color.Transparent
        Me.Ma_truong_DH.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_truong_DH.Dpi = 100.0!
        Me.Ma_truong_DH.Name = "Ma_truong_DH"
        Me.Ma_truong_DH.StylePriority.UseBackColor = False
        Me.Ma_truong_DH.StylePriority.UseBorders = False
        Me.Ma_truong_DH.Text = "Mã trường ĐH, CĐ (*)"
        Me.Ma_truong_DH.Weight = 0.604307491168659R
        '
        'Ma_nganh
        '
        Me.Ma_nganh.BackColor = System.Drawing.Color.Transparent
        Me.Ma_nganh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_nganh.Dpi = 100.0!
        Me.Ma_nganh.Name = "Ma_nganh"
        Me.Ma_nganh.StylePriority.UseBackColor = False
        Me.Ma_nganh.StylePriority.UseBorders = False
        Me.Ma_nganh.Text = "Mã ngành (*)"
        Me.Ma_nganh.Weight = 0.4935850753733112R
        '
        'Ten_nganh
        '
        Me.Ten_nganh.BackColor = System.Drawing.Color.Transparent
        Me.Ten_nganh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ten_nganh.Dpi = 100.0!
        Me.Ten_nganh.Name = "Ten_nganh"
        Me.Ten_nganh.StylePriority.UseBackColor = False
        Me.Ten_nganh.StylePriority.UseBorders = False
        Me.Ten_nganh.Text = "Tên ngành (*)"
        Me.Ten_nganh.Weight = 1.1077210305261675R
        '
        'So_qd_mo_nganh
        '
        Me.So_qd_mo_nganh.BackColor = System.Drawing.Color.Transparent
        Me.So_qd_mo_nganh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_qd_mo_nganh.Dpi = 100.0!
        Me.So_qd_mo_nganh.Name = "So_qd_mo_nganh"
        Me.So_qd_mo_nganh.StylePriority.UseBackColor = False
        Me.So_qd_mo_nganh.StylePriority.UseBorders = False
        Me.So_qd_mo_nganh.Text = "Số Quyết định mở ngành (*)"
        Me.So_qd_mo_nganh.Weight = 0.7424434648548173R
        '
        'Ngay_ban_hanh
        '
        Me.Ngay_ban_hanh.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_ban_hanh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_ban_hanh.Dpi = 100.0!
        Me.Ngay_ban_hanh.Name = "Ngay_ban_hanh"
        Me.Ngay_ban_hanh.StylePriority.UseBackColor = False
        Me.Ngay_ban_hanh.StylePriority.UseBorders = False
        Me.Ngay_ban_hanh.Text = "Ngày (dd/mm/yyyy) ban hành QĐ mở ngành"
        Me.Ngay_ban_hanh.Weight = 0.8144721722182064R
        '
        'So_qd_cho_phep_dt
        '
        Me.So_qd_cho_phep_dt.BackColor = System.Drawing.Color.Transparent
        Me.So_qd_cho_phep_dt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_qd_cho_phep_dt.Dpi = 100.0!
        Me.So_qd_cho_phep_dt.Name = "So_qd_cho_phep_dt"
        Me.So_qd_cho_phep_dt.StylePriority.UseBackColor = False
        Me.So_qd_cho_phep_dt.StylePriority.UseBorders = False
        Me.So_qd_cho_phep_dt.Text = "Số Quyết định/văn bản cho phép đào tạo"
        Me.So_qd_cho_phep_dt.Weight = 0.8587157703407332R
        '
        'Ngay_qd_ban_hanh
        '
        Me.Ngay_qd_ban_hanh.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_qd_ban_hanh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_qd_ban_hanh.Dpi = 100.0!
        Me.Ngay_qd_ban_hanh.Name = "Ngay_qd_ban_hanh"
        Me.Ngay_qd_ban_hanh.StylePriority.UseBackColor = False
        Me.Ngay_qd_ban_hanh.StylePriority.UseBorders = False
        Me.Ngay_qd_ban_hanh.Text = "Ngày (dd/mm/yyyy) ban hành QĐ/văn bản cho phép đào tạo"
        Me.Ngay_qd_ban_hanh.Weight = 0.7776050275033641R
        '
        'So_qd_lien_ket
        '
        Me.So_qd_lien_ket.BackColor = System.Drawing.Color.Transparent
        Me.So_qd_lien_ket.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_qd_lien_ket.Dpi = 100.0!
        Me.So_qd_lien_ket.Name = "So_qd_lien_ket"
        Me.So_qd_lien_ket.StylePriority.UseBackColor = False
        Me.So_qd_lien_ket.StylePriority.UseBorders = False
        Me.So_qd_lien_ket.Text = "Số Quyết định/văn bản liên kết"
        Me.So_qd_lien_ket.Weight = 0.5858777281978906R
        '
        'Ngay_qd_lien_ket
        '
        Me.Ngay_qd_lien_ket.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_qd_lien_ket.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_qd_lien_ket.Dpi = 100.0!
        Me.Ngay_qd_lien_ket.Name = "Ngay_qd_lien_ket"
        Me.Ngay_qd_lien_ket.StylePriority.UseBackColor = False
        Me.Ngay_qd_lien_ket.StylePriority.UseBorders = False
        Me.Ngay_qd_lien_ket.Text = "Ngày (dd/mm/yyyy) ban hành QĐ/văn bản liên kết"
        Me.Ngay_qd_lien_ket.Weight = 0.8292207583696953R
        '
        'Ma_nganh_chuan
        '
        Me.Ma_nganh_chuan.BackColor = System.Drawing.Color.Transparent
        Me.Ma_nganh_chuan.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_nganh_chuan.Dpi = 100.0!
        Me.Ma_nganh_chuan.Name = "Ma_nganh_chuan"
        Me.Ma_nganh_chuan.StylePriority.UseBackColor = False
        Me.Ma_nganh_chuan.StylePriority.UseBorders = False
        Me.Ma_nganh_chuan.Text = "Mã ngành chuẩn (*)"
        Me.Ma_nganh_chuan.Weight = 0.5044321339098874R
        '
        'Ma_to_hop
        '
        Me.Ma_to_hop.BackColor = System.Drawing.Color.Transparent
        Me.Ma_to_hop.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_to_hop.Dpi = 100.0!
        Me.Ma_to_hop.Name = "Ma_to_hop"
        Me.Ma_to_hop.StylePriority.UseBackColor = False
        Me.Ma_to_hop.StylePriority.UseBorders = False
        Me.Ma_to_hop.Text = "Mã tổ hợp (nếu có)"
        Me.Ma_to_hop.Weight = 0.6894526827089453R
        '
        'Mon_xet_tuyen
        '
        Me.Mon_xet_tuyen.BackColor = System.Drawing.Color.Transparent
        Me.Mon_xet_tuyen.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Mon_xet_tuyen.Dpi = 100.0!
        Me.Mon_xet_tuyen.Name = "Mon_xet_tuyen"
        Me.Mon_xet_tuyen.StylePriority.UseBackColor = False
        Me.Mon_xet_tuyen.StylePriority.UseBorders = False
        Me.Mon_xet_tuyen.Text = "Môn xét tuyển (nếu có)"
        Me.Mon_xet_tuyen.Weight = 0.6522452857136201R
        '
        'Diem_xet_tuyen
        '
        Me.Diem_xet_tuyen.BackColor = System.Drawing.Color.Transparent
        Me.Diem_xet_tuyen.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Diem_xet_tuyen.Dpi = 100.0!
        Me.Diem_xet_tuyen.Name = "Diem_xet_tuyen"
        Me.Diem_xet_tuyen.StylePriority.UseBackColor = False
        Me.Diem_xet_tuyen.StylePriority.UseBorders = False
        Me.Diem_xet_tuyen.Text = "Điểm xét tuyển (thí sinh) (*)"
        Me.Diem_xet_tuyen.Weight = 0.5785088359519951R
        '
        'Muc_diem_trung_tuyen
        '
        Me.Muc_diem_trung_tuyen.BackColor = System.Drawing.Color.Transparent
        Me.Muc_diem_trung_tuyen.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Muc_diem_trung_tuyen.Dpi = 100.0!
        Me.Muc_diem_trung_tuyen.Name = "Muc_diem_trung_tuyen"
        Me.Muc_diem_trung_tuyen.StylePriority.UseBackColor = False
        Me.Muc_diem_trung_tuyen.StylePriority.UseBorders = False
        Me.Muc_diem_trung_tuyen.Text = "Mức điểm trúng tuyển (ngành) (*) "
        Me.Muc_diem_trung_tuyen.Weight = 0.541636290407304R
        '
        'Muc_tieu_chi_phu
        '
        Me.Muc_tieu_chi_phu.BackColor = System.Drawing.Color.Transparent
        Me.Muc_tieu_chi_phu.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Muc_tieu_chi_phu.Dpi = 100.0!
        Me.Muc_tieu_chi_phu.Name = "Muc_tieu_chi_phu"
        Me.Muc_tieu_chi_phu.StylePriority.UseBackColor = False
        Me.Muc_tieu_chi_phu.StylePriority.UseBorders = False
        Me.Muc_tieu_chi_phu.Text = "Mức tiêu chí phụ (nếu có)"
        Me.Muc_tieu_chi_phu.Weight = 0.5637602498005068R
        '
        'Thang_diem
        '
        Me.Thang_diem.BackColor = System.Drawing.Color.Transparent
        Me.Thang_diem.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Thang_diem.Dpi = 100.0!
        Me.Thang_diem.Name = "Thang_diem"
        Me.Thang_diem.StylePriority.UseBackColor = False
        Me.Thang_diem.StylePriority.UseBorders = False
        Me.Thang_diem.Text = "Thang điểm (*)"
        Me.Thang_diem.Weight = 0.39415690988823593R
        '
        'Nam_tot_nghiep
        '
        Me.Nam_tot_nghiep.BackColor = System.Drawing.Color.Transparent
        Me.Nam_tot_nghiep.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Nam_tot_nghiep.Dpi = 100.0!
        Me.Nam_tot_nghiep.Name = "Nam_tot_nghiep"
        Me.Nam_tot_nghiep.StylePriority.UseBackColor = False
        Me.Nam_tot_nghiep.StylePriority.UseBorders = False
        Me.Nam_tot_nghiep.Text = "Năm tốt nghiệp (*)"
        Me.Nam_tot_nghiep.Weight = 0.5785088359519952R
        '
        'Diem_nang_khieu_1
        '
        Me.Diem_nang_khieu_1.BackColor = System.Drawing.Color.Transparent
        Me.Diem_nang_khieu_1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Diem_nang_khieu_1.Dpi = 100.0!
        Me.Diem_nang_khieu_1.Name = "Diem_nang_khieu_1"
        Me.Diem_nang_khieu_1.StylePriority.UseBackColor = False
        Me.Diem_nang_khieu_1.StylePriority.UseBorders = False
        Me.Diem_nang_khieu_1.Text = "Điểm năng khiếu 1 (nếu có)"
        Me.Diem_nang_khieu_1.Weight = 0.5785066756200558R
        '
        'Diem_nang_khieu_2
        '
        Me.Diem_nang_khieu_2.BackColor = System.Drawing.Color.Transparent
        Me.Diem_nang_khieu_2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Diem_nang_khieu_2.Dpi = 100.0!
        Me.Diem_nang_khieu_2.Name = "Diem_nang_khieu_2"
        Me.Diem_nang_khieu_2.StylePriority.UseBackColor = False
        Me.Diem_nang_khieu_2.StylePriority.UseBorders = False
        Me.Diem_nang_khieu_2.Text = "Điểm năng khiếu 2 (nếu có)"
        Me.Diem_nang_khieu_2.Weight = 0.5932574221034836R
        '
        'Hoc_luc_lop
        '
        Me.Hoc_luc_lop.BackColor = System.Drawing.Color.Transparent
        Me.Hoc_luc_lop.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Hoc_luc_lop.Dpi = 100.0!
        Me.Hoc_luc_lop.Name = "Hoc_luc_lop"
        Me.Hoc_luc_lop.StylePriority.UseBackColor = False
        Me.Hoc_luc_lop.StylePriority.UseBorders = False
        Me.Hoc_luc_lop.Text = "Học lực lớp 12 (*) "
        Me.Hoc_luc_lop.Weight = 0.5785023549561769R
        '
        'Hanh_kiem_12
        '
        Me.Hanh_kiem_12.BackColor = System.Drawing.Color.Transparent
        Me.Hanh_kiem_12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Hanh_kiem_12.Dpi = 100.0!
        Me.Hanh_kiem_12.Name = "Hanh_kiem_12"
        Me.Hanh_kiem_12.StylePriority.UseBackColor = False
        Me.Hanh_kiem_12.StylePriority.UseBorders = False
        Me.Hanh_kiem_12.Text = "Hạnh kiểm lớp 12 (*)"
        Me.Hanh_kiem_12.Weight = 0.5490138239809577R
        '
        'Thang_dot_nhap
        '
        Me.Thang_dot_nhap.BackColor = System.Drawing.Color.Transparent
        Me.Thang_dot_nhap.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Thang_dot_nhap.Dpi = 100.0!
        Me.Thang_dot_nhap.Name = "Thang_dot_nhap"
        Me.Thang_dot_nhap.StylePriority.UseBackColor = False
        Me.Thang_dot_nhap.StylePriority.UseBorders = False
        Me.Thang_dot_nhap.Text = "Tháng (đợt nhập) (*)"
        Me.Thang_dot_nhap.Weight = 0.5858798885298302R
        '
        'Ngay_nhap
        '
        Me.Ngay_nhap.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_nhap.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_nhap.Dpi = 100.0!
        Me.Ngay_nhap.Name = "Ngay_nhap"
        Me.Ngay_nhap.StylePriority.UseBackColor = False
        Me.Ngay_nhap.StylePriority.UseBorders = False
        Me.Ngay_nhap.Text = "Ngày nhập (*)"
        Me.Ngay_nhap.Weight = 0.8734654366581913R
        '
        'Ma_vach
        '
        Me.Ma_vach.BackColor = System.Drawing.Color.Transparent
        Me.Ma_vach.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_vach.Dpi = 100.0!
        Me.Ma_vach.Name = "Ma_vach"
        Me.Ma_vach.StylePriority.UseBackColor = False
        Me.Ma_vach.StylePriority.UseBorders = False
        Me.Ma_vach.Text = "Mã vạch"
        Me.Ma_vach.Weight = 0.7038642570778606R
        '
        'Hinh_thuc_dt
        '
        Me.Hinh_thuc_dt.BackColor = System.Drawing.Color.Transparent
        Me.Hinh_thuc_dt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Hinh_thuc_dt.Dpi = 100.0!
        Me.Hinh_thuc_dt.Name = "Hinh_thuc_dt"
        Me.Hinh_thuc_dt.StylePriority.UseBackColor = False
        Me.Hinh_thuc_dt.StylePriority.UseBorders = False
        Me.Hinh_thuc_dt.Text = "Hình thức đào tạo (*)"
        Me.Hinh_thuc_dt.Weight = 0.7849739197492593R
        '
        'Ma_sv
        '
        Me.Ma_sv.BackColor = System.Drawing.Color.Transparent
        Me.Ma_sv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ma_sv.Dpi = 100.0!
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.StylePriority.UseBackColor = False
        Me.Ma_sv.StylePriority.UseBorders = False
        Me.Ma_sv.Text = "Mã Sinh viên (*)"
        Me.Ma_sv.Weight = 0.7259882164710634R
        '
        'Lop_sinh_vien
        '
        Me.Lop_sinh_vien.BackColor = System.Drawing.Color.Transparent
        Me.Lop_sinh_vien.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lop_sinh_vien.Dpi = 100.0!
        Me.Lop_sinh_vien.Name = "Lop_sinh_vien"
        Me.Lop_sinh_vien.StylePriority.UseBackColor = False
        Me.Lop_sinh_vien.StylePriority.UseBorders = False
        Me.Lop_sinh_vien.Text = "Lớp Sinh viên (*)"
        Me.Lop_sinh_vien.Weight = 0.578506675620056R
        '
        'ten_nguoi_nhap
        '
        Me.ten_nguoi_nhap.BackColor = System.Drawing.Color.Transparent
        Me.ten_nguoi_nhap.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ten_nguoi_nhap.Dpi = 100.0!
        Me.ten_nguoi_nhap.Name = "ten_nguoi_nhap"
        Me.ten_nguoi_nhap.StylePriority.UseBackColor = False
        Me.ten_nguoi_nhap.StylePriority.UseBorders = False
        Me.ten_nguoi_nhap.Text = "Tên người nhập (*)"
        Me.ten_nguoi_nhap.Weight = 0.7333592690488981R
        '
        'Dien_thoai_nguoi_nhap
        '
        Me.Dien_thoai_nguoi_nhap.BackColor = System.Drawing.Color.Transparent
        Me.Dien_thoai_nguoi_nhap.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Dien_thoai_nguoi_nhap.Dpi = 100.0!
        Me.Dien_thoai_nguoi_nhap.Name = "Dien_thoai_nguoi_nhap"
        Me.Dien_thoai_nguoi_nhap.StylePriority.UseBackColor = False
        Me.Dien_thoai_nguoi_nhap.StylePriority.UseBorders = False
        Me.Dien_thoai_nguoi_nhap.Text = "Điện thoại người nhập (*)"
        Me.Dien_thoai_nguoi_nhap.Weight = 0.6964888838361465R
        '
        'Email_nguoi_nhap
        '
        Me.Email_nguoi_nhap.BackColor = System.Drawing.Color.Transparent
        Me.Email_nguoi_nhap.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Email_nguoi_nhap.Dpi = 100.0!
        Me.Email_nguoi_nhap.Name = "Email_nguoi_nhap"
        Me.Email_nguoi_nhap.StylePriority.UseBackColor = False
        Me.Email_nguoi_nhap.StylePriority.UseBorders = False
        Me.Email_nguoi_nhap.Text = "Email người nhập (*)"
        Me.Email_nguoi_nhap.Weight = 0.6817424580165972R
        '
        'So_qd_trung_tuyen
        '
        Me.So_qd_trung_tuyen.BackColor = System.Drawing.Color.Transparent
        Me.So_qd_trung_tuyen.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_qd_trung_tuyen.Dpi = 100.0!
        Me.So_qd_trung_tuyen.Name = "So_qd_trung_tuyen"
        Me.So_qd_trung_tuyen.StylePriority.UseBackColor = False
        Me.So_qd_trung_tuyen.StylePriority.UseBorders = False
        Me.So_qd_trung_tuyen.Text = "Số Quyết định trúng tuyển – nhập học (*)"
        Me.So_qd_trung_tuyen.Weight = 0.6743692451068222R
        '
        'Ngay_ky_qd_trung_tuyen
        '
        Me.Ngay_ky_qd_trung_tuyen.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_ky_qd_trung_tuyen.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_ky_qd_trung_tuyen.Dpi = 100.0!
        Me.Ngay_ky_qd_trung_tuyen.Name = "Ngay_ky_qd_trung_tuyen"
        Me.Ngay_ky_qd_trung_tuyen.StylePriority.UseBackColor = False
        Me.Ngay_ky_qd_trung_tuyen.StylePriority.UseBorders = False
        Me.Ngay_ky_qd_trung_tuyen.Text = "Ngày (dd/mm/yyyy) ký Quyết định trúng tuyển - nhập học (nếu có)"
        Me.Ngay_ky_qd_trung_tuyen.Weight = 0.7481056948684472R
        '
        'Dia_diem_dt
        '
        Me.Dia_diem_dt.BackColor = System.Drawing.Color.Transparent
        Me.Dia_diem_dt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Dia_diem_dt.Dpi = 100.0!
        Me.Dia_diem_dt.Multiline = True
        Me.Dia_diem_dt.Name = "Dia_diem_dt"
        Me.Dia_diem_dt.StylePriority.UseBackColor = False
        Me.Dia_diem_dt.StylePriority.UseBorders = False
        Me.Dia_diem_dt.Text = "Địa điểm đào tạo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ghi ""Mã trường_Mã tỉnh"", với nước ngoài thì ghi tên nước)"
        Me.Dia_diem_dt.Weight = 0.8439704246871539R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.BackColor = System.Drawing.Color.Transparent
        Me.Ghi_chu.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.StylePriority.UseBackColor = False
        Me.Ghi_chu.StylePriority.UseBorders = False
        Me.Ghi_chu.Text = "Ghi chú (nếu có)"
        Me.Ghi_chu.Weight = 0.5811537028749031R
        '
        'rptGALRARO_BaoCaoNhanHocTheoKhoa
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(5, 5, 0, 0)
        Me.PageHeight = 1654
        Me.PageWidth = 3839
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.Version = "16.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
