Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGALRARO_SinhVienToanTruong_SvNamCu
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_nhap_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MaKhung = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_khung = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Trang_thai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.dia_diem_dt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_qd_baoLuu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ngay_qd_baoLuu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_qd_thoiHoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_qd_ThoiHoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_QD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_QD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.NgayQuyetDinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_Hieu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_vao_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Xep_hang = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_qd_thoiHoc1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_qd_ThoiHoc1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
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
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.Transparent
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(2319.0!, 24.0!)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ho_ten, Me.Ngay_sinh, Me.Gioi_tinh, Me.Ma_sv, Me.Ngay_nhap_hoc, Me.Ma_nganh, Me.MaKhung, Me.Ten_khung, Me.Trang_thai, Me.dia_diem_dt, Me.So_qd_baoLuu, Me.ngay_qd_baoLuu, Me.So_qd_thoiHoc, Me.Ngay_qd_ThoiHoc, Me.Ngay_QD, Me.So_QD, Me.NgayQuyetDinh, Me.So_Hieu, Me.So_vao_so, Me.Xep_hang, Me.So_qd_thoiHoc1, Me.Ngay_qd_ThoiHoc1})
        Me.XrTableRow6.Dpi = 100.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'STT
        '
        Me.STT.BackColor = System.Drawing.Color.Transparent
        Me.STT.Dpi = 100.0!
        Me.STT.Name = "STT"
        Me.STT.StylePriority.UseBackColor = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STT.Summary = XrSummary1
        Me.STT.Text = "STT"
        Me.STT.Weight = 0.21912456970227396R
        '
        'Ho_ten
        '
        Me.Ho_ten.BackColor = System.Drawing.Color.Transparent
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.StylePriority.UseBackColor = False
        Me.Ho_ten.Text = "Họ tên(*)"
        Me.Ho_ten.Weight = 0.97057316135216086R
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.StylePriority.UseBackColor = False
        Me.Ngay_sinh.Text = "Ngày sinh"
        Me.Ngay_sinh.Weight = 0.52505828958155709R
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
        Me.Gioi_tinh.Text = "Giới tính"
        Me.Gioi_tinh.Weight = 0.24377018886068738R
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
        Me.Ma_sv.Text = "Mã sinh viên"
        Me.Ma_sv.Weight = 0.45724627713548371R
        '
        'Ngay_nhap_hoc
        '
        Me.Ngay_nhap_hoc.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_nhap_hoc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_nhap_hoc.Dpi = 100.0!
        Me.Ngay_nhap_hoc.Name = "Ngay_nhap_hoc"
        Me.Ngay_nhap_hoc.StylePriority.UseBackColor = False
        Me.Ngay_nhap_hoc.StylePriority.UseBorders = False
        Me.Ngay_nhap_hoc.Text = "Năm trúng tuyển"
        Me.Ngay_nhap_hoc.Weight = 0.32389446129143122R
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
        Me.Ma_nganh.Text = "Mã ngành học tại trường"
        Me.Ma_nganh.Weight = 0.37133144262916684R
        '
        'MaKhung
        '
        Me.MaKhung.BackColor = System.Drawing.Color.Transparent
        Me.MaKhung.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MaKhung.Dpi = 100.0!
        Me.MaKhung.Name = "MaKhung"
        Me.MaKhung.StylePriority.UseBackColor = False
        Me.MaKhung.StylePriority.UseBorders = False
        Me.MaKhung.Text = "Mã chương trình đào tạo"
        Me.MaKhung.Weight = 0.35993785017516483R
        '
        'Ten_khung
        '
        Me.Ten_khung.BackColor = System.Drawing.Color.Transparent
        Me.Ten_khung.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ten_khung.Dpi = 100.0!
        Me.Ten_khung.Name = "Ten_khung"
        Me.Ten_khung.StylePriority.UseBackColor = False
        Me.Ten_khung.StylePriority.UseBorders = False
        Me.Ten_khung.Text = "Tên chương trình đào tạo"
        Me.Ten_khung.Weight = 0.90058462904682784R
        '
        'Trang_thai
        '
        Me.Trang_thai.BackColor = System.Drawing.Color.Transparent
        Me.Trang_thai.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Trang_thai.Dpi = 100.0!
        Me.Trang_thai.Name = "Trang_thai"
        Me.Trang_thai.StylePriority.UseBackColor = False
        Me.Trang_thai.StylePriority.UseBorders = False
        Me.Trang_thai.Text = "Trạng thái học"
        Me.Trang_thai.Weight = 0.29568713517739764R
        '
        'dia_diem_dt
        '
        Me.dia_diem_dt.BackColor = System.Drawing.Color.Transparent
        Me.dia_diem_dt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.dia_diem_dt.Dpi = 100.0!
        Me.dia_diem_dt.Name = "dia_diem_dt"
        Me.dia_diem_dt.StylePriority.UseBackColor = False
        Me.dia_diem_dt.StylePriority.UseBorders = False
        Me.dia_diem_dt.Text = "Địa điểm đào tạo"
        Me.dia_diem_dt.Weight = 0.95991877324365387R
        '
        'So_qd_baoLuu
        '
        Me.So_qd_baoLuu.BackColor = System.Drawing.Color.Transparent
        Me.So_qd_baoLuu.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_qd_baoLuu.Dpi = 100.0!
        Me.So_qd_baoLuu.Name = "So_qd_baoLuu"
        Me.So_qd_baoLuu.StylePriority.UseBackColor = False
        Me.So_qd_baoLuu.StylePriority.UseBorders = False
        Me.So_qd_baoLuu.Text = "Số QĐ bảo lưu"
        Me.So_qd_baoLuu.Weight = 0.40884576640021742R
        '
        'ngay_qd_baoLuu
        '
        Me.ngay_qd_baoLuu.BackColor = System.Drawing.Color.Transparent
        Me.ngay_qd_baoLuu.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ngay_qd_baoLuu.Dpi = 100.0!
        Me.ngay_qd_baoLuu.Name = "ngay_qd_baoLuu"
        Me.ngay_qd_baoLuu.StylePriority.UseBackColor = False
        Me.ngay_qd_baoLuu.StylePriority.UseBorders = False
        Me.ngay_qd_baoLuu.Text = "Ngày ký QĐ bảo lưu"
        Me.ngay_qd_baoLuu.Weight = 0.47183139818996844R
        '
        'So_qd_thoiHoc
        '
        Me.So_qd_thoiHoc.BackColor = System.Drawing.Color.Transparent
        Me.So_qd_thoiHoc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_qd_thoiHoc.Dpi = 100.0!
        Me.So_qd_thoiHoc.Name = "So_qd_thoiHoc"
        Me.So_qd_thoiHoc.StylePriority.UseBackColor = False
        Me.So_qd_thoiHoc.StylePriority.UseBorders = False
        Me.So_qd_thoiHoc.Text = "Số QĐ buộc thôi học"
        Me.So_qd_thoiHoc.Weight = 0.40798553190249814R
        '
        'Ngay_qd_ThoiHoc
        '
        Me.Ngay_qd_ThoiHoc.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_qd_ThoiHoc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_qd_ThoiHoc.Dpi = 100.0!
        Me.Ngay_qd_ThoiHoc.Name = "Ngay_qd_ThoiHoc"
        Me.Ngay_qd_ThoiHoc.StylePriority.UseBackColor = False
        Me.Ngay_qd_ThoiHoc.StylePriority.UseBorders = False
        Me.Ngay_qd_ThoiHoc.Text = "Ngày ký QĐ buộc thôi học"
        Me.Ngay_qd_ThoiHoc.Weight = 0.48588579053878341R
        '
        'Ngay_QD
        '
        Me.Ngay_QD.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_QD.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_QD.Dpi = 100.0!
        Me.Ngay_QD.Name = "Ngay_QD"
        Me.Ngay_QD.StylePriority.UseBackColor = False
        Me.Ngay_QD.StylePriority.UseBorders = False
        Me.Ngay_QD.Text = "Thời gian tốt nghiệp"
        Me.Ngay_QD.Weight = 0.48204290137570105R
        '
        'So_QD
        '
        Me.So_QD.BackColor = System.Drawing.Color.Transparent
        Me.So_QD.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_QD.Dpi = 100.0!
        Me.So_QD.Name = "So_QD"
        Me.So_QD.StylePriority.UseBackColor = False
        Me.So_QD.StylePriority.UseBorders = False
        Me.So_QD.Text = "Số QĐ công nhận tốt nghiệp/cấp bằng thạc sĩ/tiến sĩ"
        Me.So_QD.Weight = 0.59561843733533766R
        '
        'NgayQuyetDinh
        '
        Me.NgayQuyetDinh.BackColor = System.Drawing.Color.Transparent
        Me.NgayQuyetDinh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.NgayQuyetDinh.Dpi = 100.0!
        Me.NgayQuyetDinh.Name = "NgayQuyetDinh"
        Me.NgayQuyetDinh.StylePriority.UseBackColor = False
        Me.NgayQuyetDinh.StylePriority.UseBorders = False
        Me.NgayQuyetDinh.Text = "Ngày ký QĐ công nhận tốt nghiệp/cấp bằng thạc sĩ/tiến sĩ (ngày /tháng/năm)"
        Me.NgayQuyetDinh.Weight = 0.42690867763203155R
        '
        'So_Hieu
        '
        Me.So_Hieu.BackColor = System.Drawing.Color.Transparent
        Me.So_Hieu.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_Hieu.Dpi = 100.0!
        Me.So_Hieu.Name = "So_Hieu"
        Me.So_Hieu.StylePriority.UseBackColor = False
        Me.So_Hieu.StylePriority.UseBorders = False
        Me.So_Hieu.Text = "Số hiệu văn bằng"
        Me.So_Hieu.Weight = 0.44935542159032562R
        '
        'So_vao_so
        '
        Me.So_vao_so.BackColor = System.Drawing.Color.Transparent
        Me.So_vao_so.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_vao_so.Dpi = 100.0!
        Me.So_vao_so.Name = "So_vao_so"
        Me.So_vao_so.StylePriority.UseBackColor = False
        Me.So_vao_so.StylePriority.UseBorders = False
        Me.So_vao_so.Text = "Số vào sổ văn bằng gốc"
        Me.So_vao_so.Weight = 0.40882423382248684R
        '
        'Xep_hang
        '
        Me.Xep_hang.BackColor = System.Drawing.Color.Transparent
        Me.Xep_hang.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Xep_hang.Dpi = 100.0!
        Me.Xep_hang.Name = "Xep_hang"
        Me.Xep_hang.StylePriority.UseBackColor = False
        Me.Xep_hang.StylePriority.UseBorders = False
        Me.Xep_hang.Text = "Xếp loại tốt nghiệp "
        Me.Xep_hang.Weight = 0.49126981018964705R
        '
        'So_qd_thoiHoc1
        '
        Me.So_qd_thoiHoc1.BackColor = System.Drawing.Color.Transparent
        Me.So_qd_thoiHoc1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.So_qd_thoiHoc1.Dpi = 100.0!
        Me.So_qd_thoiHoc1.Name = "So_qd_thoiHoc1"
        Me.So_qd_thoiHoc1.StylePriority.UseBackColor = False
        Me.So_qd_thoiHoc1.StylePriority.UseBorders = False
        Me.So_qd_thoiHoc1.Text = "Số QĐ thôi học"
        Me.So_qd_thoiHoc1.Weight = 0.53934164846764517R
        '
        'Ngay_qd_ThoiHoc1
        '
        Me.Ngay_qd_ThoiHoc1.BackColor = System.Drawing.Color.Transparent
        Me.Ngay_qd_ThoiHoc1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ngay_qd_ThoiHoc1.Dpi = 100.0!
        Me.Ngay_qd_ThoiHoc1.Name = "Ngay_qd_ThoiHoc1"
        Me.Ngay_qd_ThoiHoc1.StylePriority.UseBackColor = False
        Me.Ngay_qd_ThoiHoc1.StylePriority.UseBorders = False
        Me.Ngay_qd_ThoiHoc1.Text = "Ngày ký QĐ thôi học (ngày /tháng/năm)"
        Me.Ngay_qd_ThoiHoc1.Weight = 0.65962025389309532R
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
        Me.PageHeader.HeightF = 149.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow1, Me.XrTableRow5})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(2319.0!, 149.0!)
        Me.XrTable1.StylePriority.UseBackColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.XrTableCell35, Me.XrTableCell37, Me.XrTableCell39, Me.XrTableCell45, Me.XrTableCell47})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.311472643767837R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell28.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseBackColor = False
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "Thông tin chung"
        Me.XrTableCell28.Weight = 1.9585262094966793R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell35.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBackColor = False
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.Text = "Thông tin học tập"
        Me.XrTableCell35.Weight = 3.6686005686991258R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell37.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Multiline = True
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.StylePriority.UseBackColor = False
        Me.XrTableCell37.StylePriority.UseBorders = False
        Me.XrTableCell37.Text = "Trạng thái bảo lưu " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (bắt buộc nếu trạng thái là bảo lưu)"
        Me.XrTableCell37.Weight = 0.88067716459018589R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell39.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell39.Dpi = 100.0!
        Me.XrTableCell39.Multiline = True
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.StylePriority.UseBackColor = False
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.Text = "Trạng thái buộc thôi học" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(bắt buộc nếu trạng thái là buộc t" & _
    "hôi học)"
        Me.XrTableCell39.Weight = 0.89387132244128151R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell45.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell45.Dpi = 100.0!
        Me.XrTableCell45.Multiline = True
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.StylePriority.UseBackColor = False
        Me.XrTableCell45.StylePriority.UseBorders = False
        Me.XrTableCell45.Text = "Trạng thái tốt nghiệp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(bắt buộc nếu trạng thái là tốt n" & _
    "ghiệp)"
        Me.XrTableCell45.Weight = 2.8540194819455293R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell47.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell47.Dpi = 100.0!
        Me.XrTableCell47.Multiline = True
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.StylePriority.UseBackColor = False
        Me.XrTableCell47.StylePriority.UseBorders = False
        Me.XrTableCell47.Text = "Trạng thái thôi học" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(bắt buộc nếu trạng thái là thôi họ" & _
    "c)"
        Me.XrTableCell47.Weight = 1.1989619023607405R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell3, Me.XrTableCell10, Me.XrTableCell2, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.9672089888685051R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBackColor = False
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.21912456970227396R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBackColor = False
        Me.XrTableCell5.Text = "Họ tên(*)"
        Me.XrTableCell5.Weight = 0.97057316135216086R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBackColor = False
        Me.XrTableCell6.Text = "Ngày sinh"
        Me.XrTableCell6.Weight = 0.52505828958155709R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBackColor = False
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Text = "Giới tính"
        Me.XrTableCell7.Weight = 0.24377018886068738R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBackColor = False
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.Text = "Mã sinh viên"
        Me.XrTableCell8.Weight = 0.45724627713548371R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBackColor = False
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "Năm trúng tuyển"
        Me.XrTableCell3.Weight = 0.32389446129143122R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBackColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.Text = "Mã ngành học tại trường"
        Me.XrTableCell10.Weight = 0.37133144262916684R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBackColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.Text = "Mã chương trình đào tạo"
        Me.XrTableCell2.Weight = 0.35993785017516483R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseBackColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.Text = "Tên chương trình đào tạo"
        Me.XrTableCell11.Weight = 0.90058462904682784R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseBackColor = False
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "Trạng thái học"
        Me.XrTableCell12.Weight = 0.29568713517739764R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseBackColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Text = "Địa điểm đào tạo"
        Me.XrTableCell13.Weight = 0.95991877324365387R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBackColor = False
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.Text = "Số QĐ bảo lưu"
        Me.XrTableCell14.Weight = 0.40884576640021742R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBackColor = False
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Text = "Ngày ký QĐ bảo lưu"
        Me.XrTableCell15.Weight = 0.47183139818996844R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBackColor = False
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Text = "Số QĐ buộc thôi học"
        Me.XrTableCell16.Weight = 0.40798553190249814R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBackColor = False
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Text = "Ngày ký QĐ buộc thôi học"
        Me.XrTableCell17.Weight = 0.48588579053878341R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBackColor = False
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.Text = "Thời gian tốt nghiệp"
        Me.XrTableCell19.Weight = 0.48204290137570105R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell20.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBackColor = False
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.Text = "Số QĐ công nhận tốt nghiệp/cấp bằng thạc sĩ/tiến sĩ"
        Me.XrTableCell20.Weight = 0.59561843733533766R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBackColor = False
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.Text = "Ngày ký QĐ công nhận tốt nghiệp/cấp bằng thạc sĩ/tiến sĩ (ngày /tháng/năm)"
        Me.XrTableCell21.Weight = 0.42690867763203155R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell22.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBackColor = False
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.Text = "Số hiệu văn bằng"
        Me.XrTableCell22.Weight = 0.4493554215903256R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell23.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBackColor = False
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.Text = "Số vào sổ văn bằng gốc"
        Me.XrTableCell23.Weight = 0.40882423382248684R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell24.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseBackColor = False
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.Text = "Xếp loại tốt nghiệp "
        Me.XrTableCell24.Weight = 0.49126981018964705R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseBackColor = False
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.Text = "Số QĐ thôi học"
        Me.XrTableCell25.Weight = 0.53934164846764517R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell26.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseBackColor = False
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.Text = "Ngày ký QĐ thôi học (ngày /tháng/năm)"
        Me.XrTableCell26.Weight = 0.65962025389309532R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell48, Me.XrTableCell49, Me.XrTableCell50, Me.XrTableCell51, Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell54, Me.XrTableCell55, Me.XrTableCell56, Me.XrTableCell57, Me.XrTableCell58, Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell62, Me.XrTableCell63, Me.XrTableCell64, Me.XrTableCell65, Me.XrTableCell66, Me.XrTableCell67, Me.XrTableCell68, Me.XrTableCell69, Me.XrTableCell70})
        Me.XrTableRow5.Dpi = 100.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 0.62950693970504997R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell48.Dpi = 100.0!
        Me.XrTableCell48.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.StylePriority.UseBackColor = False
        Me.XrTableCell48.StylePriority.UseFont = False
        Me.XrTableCell48.Text = "1"
        Me.XrTableCell48.Weight = 0.21912456970227396R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell49.Dpi = 100.0!
        Me.XrTableCell49.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.StylePriority.UseBackColor = False
        Me.XrTableCell49.StylePriority.UseFont = False
        Me.XrTableCell49.Text = "2"
        Me.XrTableCell49.Weight = 0.97057316135216086R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell50.Dpi = 100.0!
        Me.XrTableCell50.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.StylePriority.UseBackColor = False
        Me.XrTableCell50.StylePriority.UseFont = False
        Me.XrTableCell50.Text = "3"
        Me.XrTableCell50.Weight = 0.52505828958155709R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell51.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell51.Dpi = 100.0!
        Me.XrTableCell51.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.StylePriority.UseBackColor = False
        Me.XrTableCell51.StylePriority.UseBorders = False
        Me.XrTableCell51.StylePriority.UseFont = False
        Me.XrTableCell51.Text = "4"
        Me.XrTableCell51.Weight = 0.24377018886068738R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell52.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell52.Dpi = 100.0!
        Me.XrTableCell52.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.StylePriority.UseBackColor = False
        Me.XrTableCell52.StylePriority.UseBorders = False
        Me.XrTableCell52.StylePriority.UseFont = False
        Me.XrTableCell52.Text = "5"
        Me.XrTableCell52.Weight = 0.45724627713548371R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell53.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell53.Dpi = 100.0!
        Me.XrTableCell53.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.StylePriority.UseBackColor = False
        Me.XrTableCell53.StylePriority.UseBorders = False
        Me.XrTableCell53.StylePriority.UseFont = False
        Me.XrTableCell53.Text = "6"
        Me.XrTableCell53.Weight = 0.32389446129143122R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell54.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell54.Dpi = 100.0!
        Me.XrTableCell54.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBackColor = False
        Me.XrTableCell54.StylePriority.UseBorders = False
        Me.XrTableCell54.StylePriority.UseFont = False
        Me.XrTableCell54.Text = "7"
        Me.XrTableCell54.Weight = 0.37133144262916684R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell55.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell55.Dpi = 100.0!
        Me.XrTableCell55.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.StylePriority.UseBackColor = False
        Me.XrTableCell55.StylePriority.UseBorders = False
        Me.XrTableCell55.StylePriority.UseFont = False
        Me.XrTableCell55.Text = "8"
        Me.XrTableCell55.Weight = 0.35993785017516483R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell56.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell56.Dpi = 100.0!
        Me.XrTableCell56.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.StylePriority.UseBackColor = False
        Me.XrTableCell56.StylePriority.UseBorders = False
        Me.XrTableCell56.StylePriority.UseFont = False
        Me.XrTableCell56.Text = "9"
        Me.XrTableCell56.Weight = 0.90058462904682784R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell57.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell57.Dpi = 100.0!
        Me.XrTableCell57.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.StylePriority.UseBackColor = False
        Me.XrTableCell57.StylePriority.UseBorders = False
        Me.XrTableCell57.StylePriority.UseFont = False
        Me.XrTableCell57.Text = "10"
        Me.XrTableCell57.Weight = 0.29568713517739764R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell58.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell58.Dpi = 100.0!
        Me.XrTableCell58.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.StylePriority.UseBackColor = False
        Me.XrTableCell58.StylePriority.UseBorders = False
        Me.XrTableCell58.StylePriority.UseFont = False
        Me.XrTableCell58.Text = "11"
        Me.XrTableCell58.Weight = 0.95991877324365387R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell59.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell59.Dpi = 100.0!
        Me.XrTableCell59.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.StylePriority.UseBackColor = False
        Me.XrTableCell59.StylePriority.UseBorders = False
        Me.XrTableCell59.StylePriority.UseFont = False
        Me.XrTableCell59.Text = "12"
        Me.XrTableCell59.Weight = 0.40884576640021742R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell60.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell60.Dpi = 100.0!
        Me.XrTableCell60.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.StylePriority.UseBackColor = False
        Me.XrTableCell60.StylePriority.UseBorders = False
        Me.XrTableCell60.StylePriority.UseFont = False
        Me.XrTableCell60.Text = "13"
        Me.XrTableCell60.Weight = 0.47183139818996844R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell61.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell61.Dpi = 100.0!
        Me.XrTableCell61.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.StylePriority.UseBackColor = False
        Me.XrTableCell61.StylePriority.UseBorders = False
        Me.XrTableCell61.StylePriority.UseFont = False
        Me.XrTableCell61.Text = "14"
        Me.XrTableCell61.Weight = 0.40798553190249814R
        '
        'XrTableCell62
        '
        Me.XrTableCell62.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell62.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell62.Dpi = 100.0!
        Me.XrTableCell62.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.StylePriority.UseBackColor = False
        Me.XrTableCell62.StylePriority.UseBorders = False
        Me.XrTableCell62.StylePriority.UseFont = False
        Me.XrTableCell62.Text = "15"
        Me.XrTableCell62.Weight = 0.48588579053878341R
        '
        'XrTableCell63
        '
        Me.XrTableCell63.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell63.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell63.Dpi = 100.0!
        Me.XrTableCell63.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.StylePriority.UseBackColor = False
        Me.XrTableCell63.StylePriority.UseBorders = False
        Me.XrTableCell63.StylePriority.UseFont = False
        Me.XrTableCell63.Text = "16"
        Me.XrTableCell63.Weight = 0.48204290137570105R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell64.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell64.Dpi = 100.0!
        Me.XrTableCell64.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.StylePriority.UseBackColor = False
        Me.XrTableCell64.StylePriority.UseBorders = False
        Me.XrTableCell64.StylePriority.UseFont = False
        Me.XrTableCell64.Text = "17"
        Me.XrTableCell64.Weight = 0.59561843733533766R
        '
        'XrTableCell65
        '
        Me.XrTableCell65.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell65.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell65.Dpi = 100.0!
        Me.XrTableCell65.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.StylePriority.UseBackColor = False
        Me.XrTableCell65.StylePriority.UseBorders = False
        Me.XrTableCell65.StylePriority.UseFont = False
        Me.XrTableCell65.Text = "18"
        Me.XrTableCell65.Weight = 0.42690867763203155R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell66.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell66.Dpi = 100.0!
        Me.XrTableCell66.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.StylePriority.UseBackColor = False
        Me.XrTableCell66.StylePriority.UseBorders = False
        Me.XrTableCell66.StylePriority.UseFont = False
        Me.XrTableCell66.Text = "19"
        Me.XrTableCell66.Weight = 0.4493554215903256R
        '
        'XrTableCell67
        '
        Me.XrTableCell67.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell67.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell67.Dpi = 100.0!
        Me.XrTableCell67.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.StylePriority.UseBackColor = False
        Me.XrTableCell67.StylePriority.UseBorders = False
        Me.XrTableCell67.StylePriority.UseFont = False
        Me.XrTableCell67.Text = "20"
        Me.XrTableCell67.Weight = 0.40882423382248684R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell68.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell68.Dpi = 100.0!
        Me.XrTableCell68.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.StylePriority.UseBackColor = False
        Me.XrTableCell68.StylePriority.UseBorders = False
        Me.XrTableCell68.StylePriority.UseFont = False
        Me.XrTableCell68.Text = "21"
        Me.XrTableCell68.Weight = 0.49126981018964705R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell69.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell69.Dpi = 100.0!
        Me.XrTableCell69.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.StylePriority.UseBackColor = False
        Me.XrTableCell69.StylePriority.UseBorders = False
        Me.XrTableCell69.StylePriority.UseFont = False
        Me.XrTableCell69.Text = "22"
        Me.XrTableCell69.Weight = 0.53934164846764517R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell70.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell70.Dpi = 100.0!
        Me.XrTableCell70.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.StylePriority.UseBackColor = False
        Me.XrTableCell70.StylePriority.UseBorders = False
        Me.XrTableCell70.StylePriority.UseFont = False
        Me.XrTableCell70.Text = "23"
        Me.XrTableCell70.Weight = 0.65962025389309532R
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
        Me.XrTableCell71.Weight = 0.21912456970227396R
        '
        'XrTableCell72
        '
        Me.XrTableCell72.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell72.Dpi = 100.0!
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.StylePriority.UseBackColor = False
        Me.XrTableCell72.Text = "XrTableCell18"
        Me.XrTableCell72.Weight = 0.97057316135216086R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell73.Dpi = 100.0!
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.StylePriority.UseBackColor = False
        Me.XrTableCell73.Text = "XrTableCell27"
        Me.XrTableCell73.Weight = 0.52505828958155709R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell74.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell75.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell75.Dpi = 100.0!
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.StylePriority.UseBackColor = False
        Me.XrTableCell75.StylePriority.UseBorders = False
        Me.XrTableCell75.Text = "XrTableCell29"
        Me.XrTableCell75.Weight = 0.45724627713548371R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell76.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell76.Dpi = 100.0!
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.StylePriority.UseBackColor = False
        Me.XrTableCell76.StylePriority.UseBorders = False
        Me.XrTableCell76.Text = "XrTableCell30"
        Me.XrTableCell76.Weight = 0.32389446129143122R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell77.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell78.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell79.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell79.Dpi = 100.0!
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.StylePriority.UseBackColor = False
        Me.XrTableCell79.StylePriority.UseBorders = False
        Me.XrTableCell79.Text = "XrTableCell33"
        Me.XrTableCell79.Weight = 0.90058462904682784R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell80.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell81.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell81.Dpi = 100.0!
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.StylePriority.UseBackColor = False
        Me.XrTableCell81.StylePriority.UseBorders = False
        Me.XrTableCell81.Text = "XrTableCell35"
        Me.XrTableCell81.Weight = 0.95991877324365387R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell82.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell82.Dpi = 100.0!
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.StylePriority.UseBackColor = False
        Me.XrTableCell82.StylePriority.UseBorders = False
        Me.XrTableCell82.Text = "XrTableCell36"
        Me.XrTableCell82.Weight = 0.40884576640021742R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell83.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell84.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell85.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell85.Dpi = 100.0!
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.StylePriority.UseBackColor = False
        Me.XrTableCell85.StylePriority.UseBorders = False
        Me.XrTableCell85.Text = "XrTableCell39"
        Me.XrTableCell85.Weight = 0.48588579053878341R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell86.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell87.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell87.Dpi = 100.0!
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.StylePriority.UseBackColor = False
        Me.XrTableCell87.StylePriority.UseBorders = False
        Me.XrTableCell87.Text = "XrTableCell41"
        Me.XrTableCell87.Weight = 0.59561843733533766R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell88.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell89.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell90.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell91.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell92.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell92.Dpi = 100.0!
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.StylePriority.UseBackColor = False
        Me.XrTableCell92.StylePriority.UseBorders = False
        Me.XrTableCell92.Text = "XrTableCell46"
        Me.XrTableCell92.Weight = 0.53934164846764517R
        '
        'XrTableCell93
        '
        Me.XrTableCell93.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell93.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell93.Dpi = 100.0!
        Me.XrTableCell93.Name = "XrTableCell93"
        Me.XrTableCell93.StylePriority.UseBackColor = False
        Me.XrTableCell93.StylePriority.UseBorders = False
        Me.XrTableCell93.Text = "XrTableCell47"
        Me.XrTableCell93.Weight = 0.65962025389309532R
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
        Me.XrTableCell117.Weight = 0.21912456970227396R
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
        Me.XrTableCell118.Weight = 0.97057316135216086R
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
        Me.XrTableCell119.Weight = 0.52505828958155709R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell120.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell121.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell121.Dpi = 100.0!
        Me.XrTableCell121.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.StylePriority.UseBackColor = False
        Me.XrTableCell121.StylePriority.UseBorders = False
        Me.XrTableCell121.StylePriority.UseFont = False
        Me.XrTableCell121.Text = "5"
        Me.XrTableCell121.Weight = 0.45724627713548371R
        '
        'XrTableCell122
        '
        Me.XrTableCell122.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell122.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell122.Dpi = 100.0!
        Me.XrTableCell122.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell122.Name = "XrTableCell122"
        Me.XrTableCell122.StylePriority.UseBackColor = False
        Me.XrTableCell122.StylePriority.UseBorders = False
        Me.XrTableCell122.StylePriority.UseFont = False
        Me.XrTableCell122.Text = "6"
        Me.XrTableCell122.Weight = 0.32389446129143122R
        '
        'XrTableCell123
        '
        Me.XrTableCell123.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell123.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell124.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell125.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell125.Dpi = 100.0!
        Me.XrTableCell125.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.StylePriority.UseBackColor = False
        Me.XrTableCell125.StylePriority.UseBorders = False
        Me.XrTableCell125.StylePriority.UseFont = False
        Me.XrTableCell125.Text = "9"
        Me.XrTableCell125.Weight = 0.90058462904682784R
        '
        'XrTableCell126
        '
        Me.XrTableCell126.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell126.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell127.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell127.Dpi = 100.0!
        Me.XrTableCell127.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell127.Name = "XrTableCell127"
        Me.XrTableCell127.StylePriority.UseBackColor = False
        Me.XrTableCell127.StylePriority.UseBorders = False
        Me.XrTableCell127.StylePriority.UseFont = False
        Me.XrTableCell127.Text = "11"
        Me.XrTableCell127.Weight = 0.95991877324365387R
        '
        'XrTableCell128
        '
        Me.XrTableCell128.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell128.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell128.Dpi = 100.0!
        Me.XrTableCell128.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell128.Name = "XrTableCell128"
        Me.XrTableCell128.StylePriority.UseBackColor = False
        Me.XrTableCell128.StylePriority.UseBorders = False
        Me.XrTableCell128.StylePriority.UseFont = False
        Me.XrTableCell128.Text = "12"
        Me.XrTableCell128.Weight = 0.40884576640021742R
        '
        'XrTableCell129
        '
        Me.XrTableCell129.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell129.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell130.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell131.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell131.Dpi = 100.0!
        Me.XrTableCell131.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.StylePriority.UseBackColor = False
        Me.XrTableCell131.StylePriority.UseBorders = False
        Me.XrTableCell131.StylePriority.UseFont = False
        Me.XrTableCell131.Text = "15"
        Me.XrTableCell131.Weight = 0.48588579053878341R
        '
        'XrTableCell132
        '
        Me.XrTableCell132.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell132.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell133.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell133.Dpi = 100.0!
        Me.XrTableCell133.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell133.Name = "XrTableCell133"
        Me.XrTableCell133.StylePriority.UseBackColor = False
        Me.XrTableCell133.StylePriority.UseBorders = False
        Me.XrTableCell133.StylePriority.UseFont = False
        Me.XrTableCell133.Text = "17"
        Me.XrTableCell133.Weight = 0.59561843733533766R
        '
        'XrTableCell134
        '
        Me.XrTableCell134.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell134.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell135.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell136.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell137.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
        Me.XrTableCell138.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell138.Dpi = 100.0!
        Me.XrTableCell138.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell138.Name = "XrTableCell138"
        Me.XrTableCell138.StylePriority.UseBackColor = False
        Me.XrTableCell138.StylePriority.UseBorders = False
        Me.XrTableCell138.StylePriority.UseFont = False
        Me.XrTableCell138.Text = "22"
        Me.XrTableCell138.Weight = 0.53934164846764517R
        '
        'XrTableCell139
        '
        Me.XrTableCell139.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell139.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell139.Dpi = 100.0!
        Me.XrTableCell139.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell139.Name = "XrTableCell139"
        Me.XrTableCell139.StylePriority.UseBackColor = False
        Me.XrTableCell139.StylePriority.UseBorders = False
        Me.XrTableCell139.StylePriority.UseFont = False
        Me.XrTableCell139.Text = "23"
        Me.XrTableCell139.Weight = 0.65962025389309532R
        '
        'rptGALRARO_SinhVienToanTruong_SvNamCu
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
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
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
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell51 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell55 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell59 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell62 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell63 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell65 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell67 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell70 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTableCell71 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell72 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell73 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell76 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell80 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell81 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell82 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell83 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell84 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell85 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell86 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell87 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell88 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell89 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell90 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell91 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell92 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell93 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell117 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell118 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell119 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell120 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell121 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell122 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell123 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell124 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell125 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell126 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell127 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell128 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell129 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell130 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell131 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell132 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell133 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell134 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell135 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell136 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell137 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell138 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell139 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
