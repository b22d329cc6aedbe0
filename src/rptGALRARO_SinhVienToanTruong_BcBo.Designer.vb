Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGALRARO_SinhVienToanTruong_BcBo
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
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CMND = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Email = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dien_thoai_ca_nhan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Quoc_tich = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dan_toc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ton_giao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_quan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_xa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Thon_xom = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_the_bao_hiem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Loai_khuyet_tat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nhom_hinh_thuc_dao_tao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Hinh_thuc_dao_tao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Trang_thai_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_chuyen_tt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Trinh_do_dt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Thoi_gian_nhap_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Phan_loai_TN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten_cha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nghe_nghiep_cha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nam_sinh_cha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten_me = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nghe_nghiep_me = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nam_sinh_me = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten_nguoi_giam_ho = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nghe_nghiep_nguoi_giam_ho = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nam_sinh_nguoi_giam_ho = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_he_thong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 24.79175!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.Transparent
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(2319.3!, 24.79175!)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ho_ten, Me.Ngay_sinh, Me.Gioi_tinh, Me.CMND, Me.Email, Me.Dien_thoai_ca_nhan, Me.Quoc_tich, Me.Dan_toc, Me.Ton_giao, Me.Ten_tinh, Me.Ten_quan, Me.Ten_xa, Me.Thon_xom, Me.So_the_bao_hiem, Me.Loai_khuyet_tat, Me.Nhom_hinh_thuc_dao_tao, Me.Hinh_thuc_dao_tao, Me.Trang_thai_hoc, Me.Ngay_chuyen_tt, Me.Trinh_do_dt, Me.Ten_nganh, Me.Thoi_gian_nhap_hoc, Me.Ma_sv, Me.Phan_loai_TN, Me.Ho_ten_cha, Me.Nghe_nghiep_cha, Me.Nam_sinh_cha, Me.Ho_ten_me, Me.Nghe_nghiep_me, Me.Nam_sinh_me, Me.Ho_ten_nguoi_giam_ho, Me.Nghe_nghiep_nguoi_giam_ho, Me.Nam_sinh_nguoi_giam_ho, Me.Ma_he_thong})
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
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STT.Summary = XrSummary3
        Me.STT.Text = "STT"
        Me.STT.Weight = 0.219124569702274R
        '
        'Ho_ten
        '
        Me.Ho_ten.BackColor = System.Drawing.Color.Transparent
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.StylePriority.UseBackColor = False
        Me.Ho_ten.Text = "Họ và tên"
        Me.Ho_ten.Weight = 0.9705731613521609R
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.StylePriority.UseBackColor = False
        Me.Ngay_sinh.Text = "Ngày sinh"
        Me.Ngay_sinh.Weight = 0.5250582895815571R
        '
        'Gioi_tinh
        '
        Me.Gioi_tinh.BackColor = System.Drawing.Color.Transparent
        Me.Gioi_tinh.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Gioi_tinh.Dpi = 100.0!
        Me.Gioi_tinh.Name = "Gioi_tinh"
        Me.Gioi_tinh.StylePriority.UseBackColor = False
        Me.Gioi_tinh.StylePriority.UseBorders = False
        Me.Gioi_tinh.Text = "Giới tính"
        Me.Gioi_tinh.Weight = 0.30551374018076677R
        '
        'CMND
        '
        Me.CMND.BackColor = System.Drawing.Color.Transparent
        Me.CMND.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.CMND.Dpi = 100.0!
        Me.CMND.Name = "CMND"
        Me.CMND.StylePriority.UseBackColor = False
        Me.CMND.StylePriority.UseBorders = False
        Me.CMND.Text = "CMTND/Thẻ căn cước"
        Me.CMND.Weight = 0.5250444160944785R
        '
        'Email
        '
        Me.Email.BackColor = System.Drawing.Color.Transparent
        Me.Email.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Email.Dpi = 100.0!
        Me.Email.Name = "Email"
        Me.Email.StylePriority.UseBackColor = False
        Me.Email.StylePriority.UseBorders = False
        Me.Email.Text = "Email"
        Me.Email.Weight = 0.6022907410952238R
        '
        'Dien_thoai_ca_nhan
        '
        Me.Dien_thoai_ca_nhan.BackColor = System.Drawing.Color.Transparent
        Me.Dien_thoai_ca_nhan.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Dien_thoai_ca_nhan.Dpi = 100.0!
        Me.Dien_thoai_ca_nhan.Name = "Dien_thoai_ca_nhan"
        Me.Dien_thoai_ca_nhan.StylePriority.UseBackColor = False
        Me.Dien_thoai_ca_nhan.StylePriority.UseBorders = False
        Me.Dien_thoai_ca_nhan.Text = "Điện thoại"
        Me.Dien_thoai_ca_nhan.Weight = 0.5355500636334272R
        '
        'Quoc_tich
        '
        Me.Quoc_tich.BackColor = System.Drawing.Color.Transparent
        Me.Quoc_tich.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Quoc_tich.Dpi = 100.0!
        Me.Quoc_tich.Name = "Quoc_tich"
        Me.Quoc_tich.StylePriority.UseBackColor = False
        Me.Quoc_tich.StylePriority.UseBorders = False
        Me.Quoc_tich.Text = "Quốc tịch"
        Me.Quoc_tich.Weight = 0.3160997105403109R
        '
        'Dan_toc
        '
        Me.Dan_toc.BackColor = System.Drawing.Color.Transparent
        Me.Dan_toc.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Dan_toc.Dpi = 100.0!
        Me.Dan_toc.Name = "Dan_toc"
        Me.Dan_toc.StylePriority.UseBackColor = False
        Me.Dan_toc.StylePriority.UseBorders = False
        Me.Dan_toc.Text = "Dân tộc"
        Me.Dan_toc.Weight = 0.3722661775945547R
        '
        'Ton_giao
        '
        Me.Ton_giao.BackColor = System.Drawing.Color.Transparent
        Me.Ton_giao.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ton_giao.Dpi = 100.0!
        Me.Ton_giao.Name = "Ton_giao"
        Me.Ton_giao.StylePriority.UseBackColor = False
        Me.Ton_giao.StylePriority.UseBorders = False
        Me.Ton_giao.Text = "Tôn giáo"
        Me.Ton_giao.Weight = 0.46445265118034784R
        '
        'Ten_tinh
        '
        Me.Ten_tinh.BackColor = System.Drawing.Color.Transparent
        Me.Ten_tinh.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ten_tinh.Dpi = 100.0!
        Me.Ten_tinh.Name = "Ten_tinh"
        Me.Ten_tinh.StylePriority.UseBackColor = False
        Me.Ten_tinh.StylePriority.UseBorders = False
        Me.Ten_tinh.Text = "Tỉnh/thành phố"
        Me.Ten_tinh.Weight = 0.5688768342668181R
        '
        'Ten_quan
        '
        Me.Ten_quan.BackColor = System.Drawing.Color.Transparent
        Me.Ten_quan.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ten_quan.Dpi = 100.0!
        Me.Ten_quan.Name = "Ten_quan"
        Me.Ten_quan.StylePriority.UseBackColor = False
        Me.Ten_quan.StylePriority.UseBorders = False
        Me.Ten_quan.Text = "Quận/Huyện"
        Me.Ten_quan.Weight = 0.6316925933184246R
        '
        'Ten_xa
        '
        Me.Ten_xa.BackColor = System.Drawing.Color.Transparent
        Me.Ten_xa.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ten_xa.Dpi = 100.0!
        Me.Ten_xa.Name = "Ten_xa"
        Me.Ten_xa.StylePriority.UseBackColor = False
        Me.Ten_xa.StylePriority.UseBorders = False
        Me.Ten_xa.Text = "Xã/Phường"
        Me.Ten_xa.Weight = 0.6537733357513514R
        '
        'Thon_xom
        '
        Me.Thon_xom.BackColor = System.Drawing.Color.Transparent
        Me.Thon_xom.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Thon_xom.Dpi = 100.0!
        Me.Thon_xom.Name = "Thon_xom"
        Me.Thon_xom.StylePriority.UseBackColor = False
        Me.Thon_xom.StylePriority.UseBorders = False
        Me.Thon_xom.Text = "Thôn/Xóm"
        Me.Thon_xom.Weight = 0.5319825159754445R
        '
        'So_the_bao_hiem
        '
        Me.So_the_bao_hiem.BackColor = System.Drawing.Color.Transparent
        Me.So_the_bao_hiem.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.So_the_bao_hiem.Dpi = 100.0!
        Me.So_the_bao_hiem.Name = "So_the_bao_hiem"
        Me.So_the_bao_hiem.StylePriority.UseBackColor = False
        Me.So_the_bao_hiem.StylePriority.UseBorders = False
        Me.So_the_bao_hiem.Text = "Số thẻ bảo hiểm"
        Me.So_the_bao_hiem.Weight = 0.5169079491890329R
        '
        'Loai_khuyet_tat
        '
        Me.Loai_khuyet_tat.BackColor = System.Drawing.Color.Transparent
        Me.Loai_khuyet_tat.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Loai_khuyet_tat.Dpi = 100.0!
        Me.Loai_khuyet_tat.Name = "Loai_khuyet_tat"
        Me.Loai_khuyet_tat.StylePriority.UseBackColor = False
        Me.Loai_khuyet_tat.StylePriority.UseBorders = False
        Me.Loai_khuyet_tat.Text = "Loại khuyết tật"
        Me.Loai_khuyet_tat.Weight = 0.47381025702655705R
        '
        'Nhom_hinh_thuc_dao_tao
        '
        Me.Nhom_hinh_thuc_dao_tao.BackColor = System.Drawing.Color.Transparent
        Me.Nhom_hinh_thuc_dao_tao.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Nhom_hinh_thuc_dao_tao.Dpi = 100.0!
        Me.Nhom_hinh_thuc_dao_tao.Name = "Nhom_hinh_thuc_dao_tao"
        Me.Nhom_hinh_thuc_dao_tao.StylePriority.UseBackColor = False
        Me.Nhom_hinh_thuc_dao_tao.StylePriority.UseBorders = False
        Me.Nhom_hinh_thuc_dao_tao.Text = "Chính quy"
        Me.Nhom_hinh_thuc_dao_tao.Weight = 0.5373099719251961R
        '
        'Hinh_thuc_dao_tao
        '
        Me.Hinh_thuc_dao_tao.BackColor = System.Drawing.Color.Transparent
        Me.Hinh_thuc_dao_tao.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Hinh_thuc_dao_tao.Dpi = 100.0!
        Me.Hinh_thuc_dao_tao.Name = "Hinh_thuc_dao_tao"
        Me.Hinh_thuc_dao_tao.StylePriority.UseBackColor = False
        Me.Hinh_thuc_dao_tao.StylePriority.UseBorders = False
        Me.Hinh_thuc_dao_tao.Text = "Đào tạo thông thường"
        Me.Hinh_thuc_dao_tao.Weight = 0.4522872439800975R
        '
        'Trang_thai_hoc
        '
        Me.Trang_thai_hoc.BackColor = System.Drawing.Color.Transparent
        Me.Trang_thai_hoc.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Trang_thai_hoc.Dpi = 100.0!
        Me.Trang_thai_hoc.Name = "Trang_thai_hoc"
        Me.Trang_thai_hoc.StylePriority.UseBackColor = False
        Me.Trang_thai_hoc.StylePriority.UseBorders = False
        Me.Trang_thai_hoc.Text = "Trạng thái học"
        Me.Trang_thai_hoc.Weight = 0.34233394681570506R
        '
        'Ngay_chuyen_tt
        '
        Me.Ngay_chuyen_tt.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_chuyen_tt.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ngay_chuyen_tt.Dpi = 100.0!
        Me.Ngay_chuyen_tt.Name = "Ngay_chuyen_tt"
        Me.Ngay_chuyen_tt.StylePriority.UseBackColor = False
        Me.Ngay_chuyen_tt.StylePriority.UseBorders = False
        Me.Ngay_chuyen_tt.Text = "Ngày chuyển trạng thái"
        Me.Ngay_chuyen_tt.Weight = 0.3770328815340535R
        '
        'Trinh_do_dt
        '
        Me.Trinh_do_dt.BackColor = System.Drawing.Color.Transparent
        Me.Trinh_do_dt.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Trinh_do_dt.Dpi = 100.0!
        Me.Trinh_do_dt.Name = "Trinh_do_dt"
        Me.Trinh_do_dt.StylePriority.UseBackColor = False
        Me.Trinh_do_dt.StylePriority.UseBorders = False
        Me.Trinh_do_dt.Text = "Trình độ đào tạo"
        Me.Trinh_do_dt.Weight = 0.4613170835645008R
        '
        'Ten_nganh
        '
        Me.Ten_nganh.BackColor = System.Drawing.Color.Transparent
        Me.Ten_nganh.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ten_nganh.Dpi = 100.0!
        Me.Ten_nganh.Name = "Ten_nganh"
        Me.Ten_nganh.StylePriority.UseBackColor = False
        Me.Ten_nganh.StylePriority.UseBorders = False
        Me.Ten_nganh.Text = "Ngành học"
        Me.Ten_nganh.Weight = 0.4117382613381645R
        '
        'Thoi_gian_nhap_hoc
        '
        Me.Thoi_gian_nhap_hoc.BackColor = System.Drawing.Color.Transparent
        Me.Thoi_gian_nhap_hoc.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Thoi_gian_nhap_hoc.Dpi = 100.0!
        Me.Thoi_gian_nhap_hoc.Name = "Thoi_gian_nhap_hoc"
        Me.Thoi_gian_nhap_hoc.StylePriority.UseBackColor = False
        Me.Thoi_gian_nhap_hoc.StylePriority.UseBorders = False
        Me.Thoi_gian_nhap_hoc.Text = "Thời gian nhập học"
        Me.Thoi_gian_nhap_hoc.Weight = 0.6596202538930953R
        '
        'Ma_sv
        '
        Me.Ma_sv.BackColor = System.Drawing.Color.Transparent
        Me.Ma_sv.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ma_sv.Dpi = 100.0!
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.StylePriority.UseBackColor = False
        Me.Ma_sv.StylePriority.UseBorders = False
        Me.Ma_sv.Text = "Mã sinh viên"
        Me.Ma_sv.Weight = 0.4563565461480846R
        '
        'Phan_loai_TN
        '
        Me.Phan_loai_TN.BackColor = System.Drawing.Color.Transparent
        Me.Phan_loai_TN.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Phan_loai_TN.Dpi = 100.0!
        Me.Phan_loai_TN.Name = "Phan_loai_TN"
        Me.Phan_loai_TN.StylePriority.UseBackColor = False
        Me.Phan_loai_TN.StylePriority.UseBorders = False
        Me.Phan_loai_TN.Text = "Phân loại tốt nghiệp"
        Me.Phan_loai_TN.Weight = 0.4811454353000817R
        '
        'Ho_ten_cha
        '
        Me.Ho_ten_cha.BackColor = System.Drawing.Color.Transparent
        Me.Ho_ten_cha.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ho_ten_cha.Dpi = 100.0!
        Me.Ho_ten_cha.Name = "Ho_ten_cha"
        Me.Ho_ten_cha.StylePriority.UseBackColor = False
        Me.Ho_ten_cha.StylePriority.UseBorders = False
        Me.Ho_ten_cha.Text = "Họ tên cha"
        Me.Ho_ten_cha.Weight = 0.5356763074003158R
        '
        'Nghe_nghiep_cha
        '
        Me.Nghe_nghiep_cha.BackColor = System.Drawing.Color.Transparent
        Me.Nghe_nghiep_cha.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Nghe_nghiep_cha.Dpi = 100.0!
        Me.Nghe_nghiep_cha.Name = "Nghe_nghiep_cha"
        Me.Nghe_nghiep_cha.StylePriority.UseBackColor = False
        Me.Nghe_nghiep_cha.StylePriority.UseBorders = False
        Me.Nghe_nghiep_cha.Text = "Nghề nghiệp cha"
        Me.Nghe_nghiep_cha.Weight = 0.4117403945707758R
        '
        'Nam_sinh_cha
        '
        Me.Nam_sinh_cha.BackColor = System.Drawing.Color.Transparent
        Me.Nam_sinh_cha.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Nam_sinh_cha.Dpi = 100.0!
        Me.Nam_sinh_cha.Name = "Nam_sinh_cha"
        Me.Nam_sinh_cha.StylePriority.UseBackColor = False
        Me.Nam_sinh_cha.StylePriority.UseBorders = False
        Me.Nam_sinh_cha.Text = "Năm sinh cha"
        Me.Nam_sinh_cha.Weight = 0.5158470932941045R
        '
        'Ho_ten_me
        '
        Me.Ho_ten_me.BackColor = System.Drawing.Color.Transparent
        Me.Ho_ten_me.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ho_ten_me.Dpi = 100.0!
        Me.Ho_ten_me.Name = "Ho_ten_me"
        Me.Ho_ten_me.StylePriority.UseBackColor = False
        Me.Ho_ten_me.StylePriority.UseBorders = False
        Me.Ho_ten_me.Text = "Họ tên mẹ"
        Me.Ho_ten_me.Weight = 0.5158470932941045R
        '
        'Nghe_nghiep_me
        '
        Me.Nghe_nghiep_me.BackColor = System.Drawing.Color.Transparent
        Me.Nghe_nghiep_me.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Nghe_nghiep_me.Dpi = 100.0!
        Me.Nghe_nghiep_me.Name = "Nghe_nghiep_me"
        Me.Nghe_nghiep_me.StylePriority.UseBackColor = False
        Me.Nghe_nghiep_me.StylePriority.UseBorders = False
        Me.Nghe_nghiep_me.Text = "Nghề nghiệp mẹ"
        Me.Nghe_nghiep_me.Weight = 0.5158470932941045R
        '
        'Nam_sinh_me
        '
        Me.Nam_sinh_me.BackColor = System.Drawing.Color.Transparent
        Me.Nam_sinh_me.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Nam_sinh_me.Dpi = 100.0!
        Me.Nam_sinh_me.Name = "Nam_sinh_me"
        Me.Nam_sinh_me.StylePriority.UseBackColor = False
        Me.Nam_sinh_me.StylePriority.UseBorders = False
        Me.Nam_sinh_me.Text = "Năm sinh mẹ"
        Me.Nam_sinh_me.Weight = 0.5158470932941045R
        '
        'Ho_ten_nguoi_giam_ho
        '
        Me.Ho_ten_nguoi_giam_ho.BackColor = System.Drawing.Color.Transparent
        Me.Ho_ten_nguoi_giam_ho.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ho_ten_nguoi_giam_ho.Dpi = 100.0!
        Me.Ho_ten_nguoi_giam_ho.Name = "Ho_ten_nguoi_giam_ho"
        Me.Ho_ten_nguoi_giam_ho.StylePriority.UseBackColor = False
        Me.Ho_ten_nguoi_giam_ho.StylePriority.UseBorders = False
        Me.Ho_ten_nguoi_giam_ho.Text = "Họ tên người giám hộ"
        Me.Ho_ten_nguoi_giam_ho.Weight = 0.5158470932941045R
        '
        'Nghe_nghiep_nguoi_giam_ho
        '
        Me.Nghe_nghiep_nguoi_giam_ho.BackColor = System.Drawing.Color.Transparent
        Me.Nghe_nghiep_nguoi_giam_ho.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Nghe_nghiep_nguoi_giam_ho.Dpi = 100.0!
        Me.Nghe_nghiep_nguoi_giam_ho.Name = "Nghe_nghiep_nguoi_giam_ho"
        Me.Nghe_nghiep_nguoi_giam_ho.StylePriority.UseBackColor = False
        Me.Nghe_nghiep_nguoi_giam_ho.StylePriority.UseBorders = False
        Me.Nghe_nghiep_nguoi_giam_ho.Text = "Nghề nghiệp người giám hộ"
        Me.Nghe_nghiep_nguoi_giam_ho.Weight = 0.5158470932941045R
        '
        'Nam_sinh_nguoi_giam_ho
        '
        Me.Nam_sinh_nguoi_giam_ho.BackColor = System.Drawing.Color.Transparent
        Me.Nam_sinh_nguoi_giam_ho.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Nam_sinh_nguoi_giam_ho.Dpi = 100.0!
        Me.Nam_sinh_nguoi_giam_ho.Name = "Nam_sinh_nguoi_giam_ho"
        Me.Nam_sinh_nguoi_giam_ho.StylePriority.UseBackColor = False
        Me.Nam_sinh_nguoi_giam_ho.StylePriority.UseBorders = False
        Me.Nam_sinh_nguoi_giam_ho.Text = "Năm sinh người giám hộ"
        Me.Nam_sinh_nguoi_giam_ho.Weight = 0.5158470932941045R
        '
        'Ma_he_thong
        '
        Me.Ma_he_thong.BackColor = System.Drawing.Color.Transparent
        Me.Ma_he_thong.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ma_he_thong.Dpi = 100.0!
        Me.Ma_he_thong.Name = "Ma_he_thong"
        Me.Ma_he_thong.StylePriority.UseBackColor = False
        Me.Ma_he_thong.StylePriority.UseBorders = False
        Me.Ma_he_thong.Text = "Mã hệ thống"
        Me.Ma_he_thong.Weight = 0.5158470932941045R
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
        Me.PageHeader.HeightF = 38.12508!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.BackColor = System.Drawing.Color.Transparent
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(2319.3!, 38.12508!)
        Me.XrTable1.StylePriority.UseBackColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell3, Me.XrTableCell10, Me.XrTableCell2, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell4, Me.XrTableCell18, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36})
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
        'XrTableCell5
        '
        Me.XrTableCell5.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBackColor = False
        Me.XrTableCell5.Text = "Họ và tên"
        Me.XrTableCell5.Weight = 0.9705731613521609R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBackColor = False
        Me.XrTableCell6.Text = "Ngày sinh"
        Me.XrTableCell6.Weight = 0.5250582895815571R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBackColor = False
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Text = "Giới tính"
        Me.XrTableCell7.Weight = 0.30551374018076677R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBackColor = False
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.Text = "CMTND/Thẻ căn cước"
        Me.XrTableCell8.Weight = 0.5250444160944785R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBackColor = False
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "Email"
        Me.XrTableCell3.Weight = 0.6022907410952238R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBackColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.Text = "Điện thoại"
        Me.XrTableCell10.Weight = 0.5355500636334272R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBackColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.Text = "Quốc tịch"
        Me.XrTableCell2.Weight = 0.3160997105403109R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseBackColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.Text = "Dân tộc"
        Me.XrTableCell11.Weight = 0.3722661775945547R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseBackColor = False
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "Tôn giáo"
        Me.XrTableCell12.Weight = 0.46445265118034784R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell13.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseBackColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Text = "Tỉnh/thành phố"
        Me.XrTableCell13.Weight = 0.5688768342668181R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBackColor = False
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.Text = "Quận/Huyện"
        Me.XrTableCell14.Weight = 0.6316925933184246R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell15.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBackColor = False
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Text = "Xã/Phường"
        Me.XrTableCell15.Weight = 0.6537733357513514R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell16.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBackColor = False
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Text = "Thôn/Xóm"
        Me.XrTableCell16.Weight = 0.5319825159754445R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBackColor = False
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Text = "Số thẻ bảo hiểm"
        Me.XrTableCell17.Weight = 0.5169079491890329R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBackColor = False
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.Text = "Loại khuyết tật"
        Me.XrTableCell19.Weight = 0.47381025702655705R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBackColor = False
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.Text = "Nhóm hình thức đào tạo"
        Me.XrTableCell20.Weight = 0.5373099719251961R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBackColor = False
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.Text = "Hình thức đào tạo"
        Me.XrTableCell21.Weight = 0.4522872439800975R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBackColor = False
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.Text = "Trạng thái học"
        Me.XrTableCell22.Weight = 0.34233394681570506R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell23.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBackColor = False
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.Text = "Ngày chuyển trạng thái"
        Me.XrTableCell23.Weight = 0.3770328815340535R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell24.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseBackColor = False
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.Text = "Trình độ đào tạo"
        Me.XrTableCell24.Weight = 0.4613170835645008R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell25.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseBackColor = False
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.Text = "Ngành học"
        Me.XrTableCell25.Weight = 0.4117382613381645R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell26.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseBackColor = False
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.Text = "Thời gian nhập học"
        Me.XrTableCell26.Weight = 0.6596202538930953R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell27.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBackColor = False
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.Text = "Mã sinh viên"
        Me.XrTableCell27.Weight = 0.4563565461480846R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell28.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseBackColor = False
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "Phân loại tốt nghiệp"
        Me.XrTableCell28.Weight = 0.4811454353000817R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell29.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseBackColor = False
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.Text = "Họ tên cha"
        Me.XrTableCell29.Weight = 0.5356763074003158R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell30.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBackColor = False
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = "Nghề nghiệp cha"
        Me.XrTableCell30.Weight = 0.4117403945707758R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell31.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell31.Dpi = 100.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseBackColor = False
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.Text = "Năm sinh cha"
        Me.XrTableCell31.Weight = 0.5158470932941045R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBackColor = False
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "Họ tên mẹ"
        Me.XrTableCell4.Weight = 0.5158470932941045R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseBackColor = False
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.Text = "Nghề nghiệp mẹ"
        Me.XrTableCell18.Weight = 0.5158470932941045R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell32.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell32.Dpi = 100.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseBackColor = False
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.Text = "Năm sinh mẹ"
        Me.XrTableCell32.Weight = 0.5158470932941045R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell33.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell33.Dpi = 100.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBackColor = False
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = "Họ tên người giám hộ"
        Me.XrTableCell33.Weight = 0.5158470932941045R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell34.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell34.Dpi = 100.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseBackColor = False
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.Text = "Nghề nghiệp người giám hộ"
        Me.XrTableCell34.Weight = 0.5158470932941045R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell35.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBackColor = False
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.Text = "Năm sinh người giám hộ"
        Me.XrTableCell35.Weight = 0.5158470932941045R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell36.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell36.Dpi = 100.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.StylePriority.UseBackColor = False
        Me.XrTableCell36.StylePriority.UseBorders = False
        Me.XrTableCell36.Text = "Mã hệ thống"
        Me.XrTableCell36.Weight = 0.5158470932941045R
        '
        'ReportFooter
        '
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptGALRARO_SinhVienToanTruong_BcBo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(5, 5, 0, 0)
        Me.PageHeight = 1654
        Me.PageWidth = 2339
        Me.PaperKind = System.Drawing.Printing.PaperKind.A2
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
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
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CMND As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Email As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Dien_thoai_ca_nhan As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Quoc_tich As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Dan_toc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ton_giao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_tinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_quan As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_xa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Thon_xom As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_the_bao_hiem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Loai_khuyet_tat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nhom_hinh_thuc_dao_tao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Hinh_thuc_dao_tao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Trang_thai_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_chuyen_tt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Trinh_do_dt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Thoi_gian_nhap_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Phan_loai_TN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten_cha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nghe_nghiep_cha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nam_sinh_cha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten_me As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nghe_nghiep_me As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nam_sinh_me As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten_nguoi_giam_ho As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nghe_nghiep_nguoi_giam_ho As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nam_sinh_nguoi_giam_ho As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_he_thong As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
