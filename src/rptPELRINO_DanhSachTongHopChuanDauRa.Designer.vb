Namespace TorvoLor
Partial Class rptPELRINO_DanhSachTongHopChuanDauRa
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDTC_Diem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDTC_XepLoai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDTC_SoQD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDTC_NgayQD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDTC_GhiChu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDQP_Diem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDQP_XepLoai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDQP_SoQD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDQP_NgayQD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GDQP_GhiChu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRTH_DiemLT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRTH_DiemTH = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRTH_Diem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRTH_XepLoai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRTH_HoiDongThi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRTH_SoQD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRTH_NgayQD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRTH_GhiChu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRNN_Diem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRNN_XepLoai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRNN_HoiDongThi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRNN_SoQD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRNN_NgayQD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CDRNN_GhiChu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Trang_thai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell86 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell85 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell87 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell89 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell90 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell91 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell93 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell92 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell94 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell95 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell83 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Tieu_de2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_he = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell96 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell97 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell98 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell99 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell100 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell101 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell104 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell107 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell109 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell110 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(2289.659!, 24.99999!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.Ma_sv, Me.Ho_ten, Me.Ngay_sinh, Me.Ten_lop, Me.GDTC_Diem, Me.GDTC_XepLoai, Me.GDTC_SoQD, Me.GDTC_NgayQD, Me.GDTC_GhiChu, Me.GDQP_Diem, Me.GDQP_XepLoai, Me.GDQP_SoQD, Me.GDQP_NgayQD, Me.GDQP_GhiChu, Me.CDRTH_DiemLT, Me.CDRTH_DiemTH, Me.CDRTH_Diem, Me.CDRTH_XepLoai, Me.CDRTH_HoiDongThi, Me.CDRTH_SoQD, Me.CDRTH_NgayQD, Me.CDRTH_GhiChu, Me.CDRNN_Diem, Me.CDRNN_XepLoai, Me.CDRNN_HoiDongThi, Me.CDRNN_SoQD, Me.CDRNN_NgayQD, Me.CDRNN_GhiChu, Me.Trang_thai})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseFont = False
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell20.Summary = XrSummary1
        Me.XrTableCell20.Weight = 0.11544141708810292R
        '
        'Ma_sv
        '
        Me.Ma_sv.Dpi = 100.0!
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.Ma_sv.StylePriority.UsePadding = False
        Me.Ma_sv.StylePriority.UseTextAlignment = False
        Me.Ma_sv.Text = "Mã SV"
        Me.Ma_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ma_sv.Weight = 0.4188068684482062R
        '
        'Ho_ten
        '
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.Ho_ten.StylePriority.UsePadding = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = "Họ tên"
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ho_ten.Weight = 0.5379886851953998R
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Text = "Ngày sinh"
        Me.Ngay_sinh.Weight = 0.2875204771463664R
        '
        'Ten_lop
        '
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Ten_lop.StylePriority.UsePadding = False
        Me.Ten_lop.StylePriority.UseTextAlignment = False
        Me.Ten_lop.Text = "Lớp"
        Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_lop.Weight = 0.6692750764972395R
        '
        'GDTC_Diem
        '
        Me.GDTC_Diem.Dpi = 100.0!
        Me.GDTC_Diem.Name = "GDTC_Diem"
        Me.GDTC_Diem.Text = "Điểm"
        Me.GDTC_Diem.Weight = 0.1371384721056576R
        '
        'GDTC_XepLoai
        '
        Me.GDTC_XepLoai.Dpi = 100.0!
        Me.GDTC_XepLoai.Name = "GDTC_XepLoai"
        Me.GDTC_XepLoai.Text = "Xếp loại"
        Me.GDTC_XepLoai.Weight = 0.19096006927802406R
        '
        'GDTC_SoQD
        '
        Me.GDTC_SoQD.Dpi = 100.0!
        Me.GDTC_SoQD.Name = "GDTC_SoQD"
        Me.GDTC_SoQD.Text = "Số QĐ"
        Me.GDTC_SoQD.Weight = 0.17887989242990548R
        '
        'GDTC_NgayQD
        '
        Me.GDTC_NgayQD.Dpi = 100.0!
        Me.GDTC_NgayQD.Name = "GDTC_NgayQD"
        Me.GDTC_NgayQD.Text = "Ngày QĐ"
        Me.GDTC_NgayQD.Weight = 0.22674434904866406R
        '
        'GDTC_GhiChu
        '
        Me.GDTC_GhiChu.Dpi = 100.0!
        Me.GDTC_GhiChu.Name = "GDTC_GhiChu"
        Me.GDTC_GhiChu.Text = "Ghi chú"
        Me.GDTC_GhiChu.Weight = 0.18403707343798967R
        '
        'GDQP_Diem
        '
        Me.GDQP_Diem.Dpi = 100.0!
        Me.GDQP_Diem.Name = "GDQP_Diem"
        Me.GDQP_Diem.Text = "Điểm"
        Me.GDQP_Diem.Weight = 0.1376758747427478R
        '
        'GDQP_XepLoai
        '
        Me.GDQP_XepLoai.Dpi = 100.0!
        Me.GDQP_XepLoai.Name = "GDQP_XepLoai"
        Me.GDQP_XepLoai.Text = "Xếp loại"
        Me.GDQP_XepLoai.Weight = 0.19020145454847892R
        '
        'GDQP_SoQD
        '
        Me.GDQP_SoQD.Dpi = 100.0!
        Me.GDQP_SoQD.Name = "GDQP_SoQD"
        Me.GDQP_SoQD.Text = "Số QĐ"
        Me.GDQP_SoQD.Weight = 0.17964988964586126R
        '
        'GDQP_NgayQD
        '
        Me.GDQP_NgayQD.Dpi = 100.0!
        Me.GDQP_NgayQD.Name = "GDQP_NgayQD"
        Me.GDQP_NgayQD.Text = "Ngày QĐ"
        Me.GDQP_NgayQD.Weight = 0.22598526782377418R
        '
        'GDQP_GhiChu
        '
        Me.GDQP_GhiChu.Dpi = 100.0!
        Me.GDQP_GhiChu.Name = "GDQP_GhiChu"
        Me.GDQP_GhiChu.Text = "Ghi chú"
        Me.GDQP_GhiChu.Weight = 0.18400665794151547R
        '
        'CDRTH_DiemLT
        '
        Me.CDRTH_DiemLT.Dpi = 100.0!
        Me.CDRTH_DiemLT.Name = "CDRTH_DiemLT"
        Me.CDRTH_DiemLT.Text = "Điểm LT"
        Me.CDRTH_DiemLT.Weight = 0.1383127158607244R
        '
        'CDRTH_DiemTH
        '
        Me.CDRTH_DiemTH.Dpi = 100.0!
        Me.CDRTH_DiemTH.Name = "CDRTH_DiemTH"
        Me.CDRTH_DiemTH.Text = "Điểm TH"
        Me.CDRTH_DiemTH.Weight = 0.1517220604009109R
        '
        'CDRTH_Diem
        '
        Me.CDRTH_Diem.Dpi = 100.0!
        Me.CDRTH_Diem.Name = "CDRTH_Diem"
        Me.CDRTH_Diem.Text = "Điểm"
        Me.CDRTH_Diem.Weight = 0.14961027929289542R
        '
        'CDRTH_XepLoai
        '
        Me.CDRTH_XepLoai.Dpi = 100.0!
        Me.CDRTH_XepLoai.Name = "CDRTH_XepLoai"
        Me.CDRTH_XepLoai.Text = "Đánh giá"
        Me.CDRTH_XepLoai.Weight = 0.16033703069102195R
        '
        'CDRTH_HoiDongThi
        '
        Me.CDRTH_HoiDongThi.Dpi = 100.0!
        Me.CDRTH_HoiDongThi.Name = "CDRTH_HoiDongThi"
        Me.CDRTH_HoiDongThi.Text = "Hội đồng thi"
        Me.CDRTH_HoiDongThi.Weight = 0.27431270691067805R
        '
        'CDRTH_SoQD
        '
        Me.CDRTH_SoQD.Dpi = 100.0!
        Me.CDRTH_SoQD.Name = "CDRTH_SoQD"
        Me.CDRTH_SoQD.Text = "Số QĐ"
        Me.CDRTH_SoQD.Weight = 0.2133092856204916R
        '
        'CDRTH_NgayQD
        '
        Me.CDRTH_NgayQD.Dpi = 100.0!
        Me.CDRTH_NgayQD.Name = "CDRTH_NgayQD"
        Me.CDRTH_NgayQD.Text = "Ngày QĐ"
        Me.CDRTH_NgayQD.Weight = 0.17404010819013344R
        '
        'CDRTH_GhiChu
        '
        Me.CDRTH_GhiChu.Dpi = 100.0!
        Me.CDRTH_GhiChu.Name = "CDRTH_GhiChu"
        Me.CDRTH_GhiChu.Text = "Ghi chú"
        Me.CDRTH_GhiChu.Weight = 0.2762436052818149R
        '
        'CDRNN_Diem
        '
        Me.CDRNN_Diem.Dpi = 100.0!
        Me.CDRNN_Diem.Name = "CDRNN_Diem"
        Me.CDRNN_Diem.Text = "Điểm"
        Me.CDRNN_Diem.Weight = 0.22030334952720834R
        '
        'CDRNN_XepLoai
        '
        Me.CDRNN_XepLoai.Dpi = 100.0!
        Me.CDRNN_XepLoai.Name = "CDRNN_XepLoai"
        Me.CDRNN_XepLoai.Text = "Đánh giá"
        Me.CDRNN_XepLoai.Weight = 0.17566348200069032R
        '
        'CDRNN_HoiDongThi
        '
        Me.CDRNN_HoiDongThi.Dpi = 100.0!
        Me.CDRNN_HoiDongThi.Name = "CDRNN_HoiDongThi"
        Me.CDRNN_HoiDongThi.Text = "Hội đồng thi"
        Me.CDRNN_HoiDongThi.Weight = 0.27474000248495406R
        '
        'CDRNN_SoQD
        '
        Me.CDRNN_SoQD.Dpi = 100.0!
        Me.CDRNN_SoQD.Name = "CDRNN_SoQD"
        Me.CDRNN_SoQD.Text = "Số QĐ"
        Me.CDRNN_SoQD.Weight = 0.21261998460192172R
        '
        'CDRNN_NgayQD
        '
        Me.CDRNN_NgayQD.Dpi = 100.0!
        Me.CDRNN_NgayQD.Name = "CDRNN_NgayQD"
        Me.CDRNN_NgayQD.Text = "Ngày QĐ"
        Me.CDRNN_NgayQD.Weight = 0.2152939409158855R
        '
        'CDRNN_GhiChu
        '
        Me.CDRNN_GhiChu.Dpi = 100.0!
        Me.CDRNN_GhiChu.Name = "CDRNN_GhiChu"
        Me.CDRNN_GhiChu.Text = "Ghi chú"
        Me.CDRNN_GhiChu.Weight = 0.17566348200069032R
        '
        'Trang_thai
        '
        Me.Trang_thai.Dpi = 100.0!
        Me.Trang_thai.Name = "Trang_thai"
        Me.Trang_thai.Text = "XrTableCell84"
        Me.Trang_thai.Weight = 0.3235164408420459R
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.3410198!, 141.3889!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(2289.659!, 49.99998!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell71, Me.XrTableCell72, Me.XrTableCell73, Me.XrTableCell74, Me.XrTableCell75, Me.XrTableCell76, Me.XrTableCell77})
        Me.XrTableRow5.Dpi = 100.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell71
        '
        Me.XrTableCell71.Dpi = 100.0!
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.RowSpan = 2
        Me.XrTableCell71.Text = "STT"
        Me.XrTableCell71.Weight = 0.11544141708810292R
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Dpi = 100.0!
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Text = "THÔNG TIN SINH VIÊN"
        Me.XrTableCell72.Weight = 1.9135911072872118R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.Dpi = 100.0!
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Text = "GIÁO DỤC THỂ CHẤT"
        Me.XrTableCell73.Weight = 0.9177598563002408R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.Dpi = 100.0!
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Text = "GIÁO DỤC QUỐC PHÒNG"
        Me.XrTableCell74.Weight = 0.9175191447023776R
        '
        'XrTableCell75
        '
        Me.XrTableCell75.Dpi = 100.0!
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Text = "CHUẨN ĐẦU RA TIN HỌC"
        Me.XrTableCell75.Weight = 1.5378877922486707R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.Dpi = 100.0!
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.Text = "CHUẨN ĐẦU RA NGOẠI NGỮ"
        Me.XrTableCell76.Weight = 1.2742842415313502R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.Dpi = 100.0!
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.RowSpan = 2
        Me.XrTableCell77.Text = "Tình trạng SV"
        Me.XrTableCell77.Weight = 0.3235164408420459R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell78, Me.XrTableCell86, Me.XrTableCell85, Me.XrTableCell87, Me.XrTableCell79, Me.XrTableCell89, Me.XrTableCell88, Me.XrTableCell90, Me.XrTableCell91, Me.XrTableCell80, Me.XrTableCell93, Me.XrTableCell92, Me.XrTableCell94, Me.XrTableCell95, Me.XrTableCell81, Me.XrTableCell6, Me.XrTableCell2, Me.XrTableCell7, Me.XrTableCell4, Me.XrTableCell12, Me.XrTableCell1, Me.XrTableCell3, Me.XrTableCell82, Me.XrTableCell8, Me.XrTableCell10, Me.XrTableCell5, Me.XrTableCell9, Me.XrTableCell11, Me.XrTableCell83, Me.XrTableCell84})
        Me.XrTableRow6.Dpi = 100.0!
        Me.XrTableRow6.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.StylePriority.UseFont = False
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.Dpi = 100.0!
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.Text = "XrTableCell78"
        Me.XrTableCell78.Weight = 0.11544141708810292R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.Dpi = 100.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.Text = "Mã SV"
        Me.XrTableCell86.Weight = 0.4188068684482062R
        '
        'XrTableCell85
        '
        Me.XrTableCell85.Dpi = 100.0!
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.Text = "Họ tên"
        Me.XrTableCell85.Weight = 0.5379886851953998R
        '
        'XrTableCell87
        '
        Me.XrTableCell87.Dpi = 100.0!
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.Text = "Ngày sinh"
        Me.XrTableCell87.Weight = 0.2875204771463664R
        '
        'XrTableCell79
        '
        Me.XrTableCell79.Dpi = 100.0!
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Text = "Lớp"
        Me.XrTableCell79.Weight = 0.6692750764972395R
        '
        'XrTableCell89
        '
        Me.XrTableCell89.Dpi = 100.0!
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.Text = "Điểm"
        Me.XrTableCell89.Weight = 0.1371384721056576R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.Dpi = 100.0!
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.Text = "Xếp loại"
        Me.XrTableCell88.Weight = 0.19096006927802406R
        '
        'XrTableCell90
        '
        Me.XrTableCell90.Dpi = 100.0!
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.Text = "Số QĐ"
        Me.XrTableCell90.Weight = 0.17887989242990548R
        '
        'XrTableCell91
        '
        Me.XrTableCell91.Dpi = 100.0!
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.Text = "Ngày QĐ"
        Me.XrTableCell91.Weight = 0.22674434904866406R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Dpi = 100.0!
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Text = "Ghi chú"
        Me.XrTableCell80.Weight = 0.18403707343798967R
        '
        'XrTableCell93
        '
        Me.XrTableCell93.Dpi = 100.0!
        Me.XrTableCell93.Name = "XrTableCell93"
        Me.XrTableCell93.Text = "Điểm"
        Me.XrTableCell93.Weight = 0.1376758747427478R
        '
        'XrTableCell92
        '
        Me.XrTableCell92.Dpi = 100.0!
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.Text = "Xếp loại"
        Me.XrTableCell92.Weight = 0.19020145454847892R
        '
        'XrTableCell94
        '
        Me.XrTableCell94.Dpi = 100.0!
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.Text = "Số QĐ"
        Me.XrTableCell94.Weight = 0.17964988964586126R
        '
        'XrTableCell95
        '
        Me.XrTableCell95.Dpi = 100.0!
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.Text = "Ngày QĐ"
        Me.XrTableCell95.Weight = 0.22598526782377418R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.Dpi = 100.0!
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Text = "Ghi chú"
        Me.XrTableCell81.Weight = 0.18400665794151547R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Điểm LT"
        Me.XrTableCell6.Weight = 0.1383127158607244R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Điểm TH"
        Me.XrTableCell2.Weight = 0.1517220604009109R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Điểm"
        Me.XrTableCell7.Weight = 0.14961027929289542R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Đánh giá"
        Me.XrTableCell4.Weight = 0.16033703069102195R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Hội đồng thi"
        Me.XrTableCell12.Weight = 0.27431270691067805R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Số QĐ"
        Me.XrTableCell1.Weight = 0.2133092856204916R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Ngày QĐ"
        Me.XrTableCell3.Weight = 0.17404010819013344R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.Dpi = 100.0!
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Text = "Ghi chú"
        Me.XrTableCell82.Weight = 0.2762436052818149R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "Điểm"
        Me.XrTableCell8.Weight = 0.22030334952720834R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Đánh giá"
        Me.XrTableCell10.Weight = 0.17566348200069032R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Hội đồng thi"
        Me.XrTableCell5.Weight = 0.27474000248495406R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Số QĐ"
        Me.XrTableCell9.Weight = 0.21261998460192172R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Ngày QĐ"
        Me.XrTableCell11.Weight = 0.2152939409158855R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.Dpi = 100.0!
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Text = "Ghi chú"
        Me.XrTableCell83.Weight = 0.17566348200069032R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.Dpi = 100.0!
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Text = "XrTableCell84"
        Me.XrTableCell84.Weight = 0.3235164408420459R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 44.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 27.26183!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de2, Me.XrLabel3, Me.XrLabel1, Me.XrLabel2, Me.XrLine2, Me.XrLine1, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo, Me.XrTable3})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 191.3889!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tieu_de2
        '
        Me.Tieu_de2.Dpi = 100.0!
        Me.Tieu_de2.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 89.99999!)
        Me.Tieu_de2.Name = "Tieu_de2"
        Me.Tieu_de2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de2.SizeF = New System.Drawing.SizeF(2290.0!, 29.25002!)
        Me.Tieu_de2.StylePriority.UseFont = False
        Me.Tieu_de2.StylePriority.UseTextAlignment = False
        Me.Tieu_de2.Text = "Thời điểm xuất dữ liệu: (ngày, giờ)"
        Me.Tieu_de2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.75001!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(2290.0!, 29.25!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "DANH SÁCH TỔNG HỢP CHUẨN ĐẦU RA SINH VIÊN"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1575.396!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(450.6945!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CỘNG HOÀ XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1575.396!, 23.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(450.6945!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Độc lập – Tự do – Hạnh phúc"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(950.9999!, 45.99999!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(130, 130, 0, 0, 100.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(450.9445!, 2.0!)
        Me.XrLine2.StylePriority.UsePadding = False
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(322.8889!, 46.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(110, 110, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(450.9445!, 2.0!)
        Me.XrLine1.StylePriority.UsePadding = False
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(322.8889!, 23.0!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(450.6945!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "VIỆN KỸ THUẬT SAO MAI"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(322.8889!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(450.6945!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "TỔ CHỨC GIÁO DỤC MINH PHÚ"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.GroupHeader1.Dpi = 100.0!
        Me.GroupHeader1.HeightF = 24.99999!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(2289.659!, 24.99999!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.Ten_khoa, Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38, Me.XrTableCell39, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseFont = False
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell13.Summary = XrSummary2
        Me.XrTableCell13.Weight = 0.11544141708810292R
        '
        'Ten_khoa
        '
        Me.Ten_khoa.Dpi = 100.0!
        Me.Ten_khoa.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Ten_khoa.Name = "Ten_khoa"
        Me.Ten_khoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Ten_khoa.StylePriority.UseFont = False
        Me.Ten_khoa.StylePriority.UsePadding = False
        Me.Ten_khoa.StylePriority.UseTextAlignment = False
        Me.Ten_khoa.Text = "Lớp"
        Me.Ten_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_khoa.Weight = 1.9135911072872118R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Dpi = 100.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Weight = 0.1371384721056576R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Weight = 0.19096006927802406R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Weight = 0.17887989242990548R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Weight = 0.22674434904866406R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 100.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Weight = 0.18403707343798967R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 100.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Weight = 0.1376758747427478R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 100.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Weight = 0.19020145454847892R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Dpi = 100.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Weight = 0.17964988964586126R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 100.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Weight = 0.22598526782377418R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 100.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Weight = 0.18400665794151547R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Dpi = 100.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Weight = 0.1383127158607244R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Dpi = 100.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Weight = 0.1517220604009109R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Dpi = 100.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Weight = 0.14961027929289542R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Dpi = 100.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Weight = 0.16033703069102195R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Dpi = 100.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Weight = 0.27431270691067805R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Dpi = 100.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Weight = 0.2133092856204916R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Weight = 0.17404010819013344R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Dpi = 100.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Weight = 0.2762436052818149R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Weight = 0.22030334952720834R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Weight = 0.17566348200069032R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Dpi = 100.0!
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Weight = 0.27474000248495406R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Weight = 0.21261998460192172R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 100.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Weight = 0.2152939409158855R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 100.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Weight = 0.17566348200069032R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Dpi = 100.0!
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Weight = 0.3235164408420459R
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.GroupHeader2.Dpi = 100.0!
        Me.GroupHeader2.HeightF = 24.99999!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Dpi = 100.0!
        Me.XrTable4.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(2289.659!, 24.99999!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.Ten_he, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell44, Me.XrTableCell45, Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48, Me.XrTableCell49, Me.XrTableCell50, Me.XrTableCell51, Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell54, Me.XrTableCell55, Me.XrTableCell56, Me.XrTableCell57, Me.XrTableCell58, Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell62, Me.XrTableCell63, Me.XrTableCell64, Me.XrTableCell65, Me.XrTableCell66})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 100.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell14.Summary = XrSummary3
        Me.XrTableCell14.Weight = 0.11544141708810292R
        '
        'Ten_he
        '
        Me.Ten_he.Dpi = 100.0!
        Me.Ten_he.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Ten_he.Name = "Ten_he"
        Me.Ten_he.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Ten_he.StylePriority.UseFont = False
        Me.Ten_he.StylePriority.UsePadding = False
        Me.Ten_he.StylePriority.UseTextAlignment = False
        Me.Ten_he.Text = "Lớp"
        Me.Ten_he.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_he.Weight = 1.9135911072872118R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Weight = 0.1371384721056576R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Weight = 0.19096006927802406R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Dpi = 100.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Weight = 0.17887989242990548R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Dpi = 100.0!
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Weight = 0.22674434904866406R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Dpi = 100.0!
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Weight = 0.18403707343798967R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Dpi = 100.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Weight = 0.1376758747427478R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Dpi = 100.0!
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Weight = 0.19020145454847892R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Dpi = 100.0!
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Weight = 0.17964988964586126R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Dpi = 100.0!
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Weight = 0.22598526782377418R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Dpi = 100.0!
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Weight = 0.18400665794151547R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Dpi = 100.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Weight = 0.1383127158607244R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Dpi = 100.0!
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Weight = 0.1517220604009109R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Dpi = 100.0!
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Weight = 0.14961027929289542R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Dpi = 100.0!
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Weight = 0.16033703069102195R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Dpi = 100.0!
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Weight = 0.27431270691067805R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Dpi = 100.0!
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Weight = 0.2133092856204916R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Dpi = 100.0!
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Weight = 0.17404010819013344R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Dpi = 100.0!
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Weight = 0.2762436052818149R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Dpi = 100.0!
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Weight = 0.22030334952720834R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Dpi = 100.0!
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.17566348200069032R
        '
        'XrTableCell62
        '
        Me.XrTableCell62.Dpi = 100.0!
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.Weight = 0.27474000248495406R
        '
        'XrTableCell63
        '
        Me.XrTableCell63.Dpi = 100.0!
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.Weight = 0.21261998460192172R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.Dpi = 100.0!
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Weight = 0.2152939409158855R
        '
        'XrTableCell65
        '
        Me.XrTableCell65.Dpi = 100.0!
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.Weight = 0.17566348200069032R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Dpi = 100.0!
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Weight = 0.3235164408420459R
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.GroupHeader3.Dpi = 100.0!
        Me.GroupHeader3.HeightF = 24.99999!
        Me.GroupHeader3.Level = 2
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Dpi = 100.0!
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(2289.659!, 24.99999!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.Khoa_hoc, Me.XrTableCell68, Me.XrTableCell69, Me.XrTableCell70, Me.XrTableCell96, Me.XrTableCell97, Me.XrTableCell98, Me.XrTableCell99, Me.XrTableCell100, Me.XrTableCell101, Me.XrTableCell102, Me.XrTableCell103, Me.XrTableCell104, Me.XrTableCell105, Me.XrTableCell106, Me.XrTableCell107, Me.XrTableCell108, Me.XrTableCell109, Me.XrTableCell110, Me.XrTableCell111, Me.XrTableCell112, Me.XrTableCell113, Me.XrTableCell114, Me.XrTableCell115, Me.XrTableCell116, Me.XrTableCell117})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.StylePriority.UseFont = False
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell15.Summary = XrSummary4
        Me.XrTableCell15.Weight = 0.11544141708810292R
        '
        'Khoa_hoc
        '
        Me.Khoa_hoc.Dpi = 100.0!
        Me.Khoa_hoc.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Khoa_hoc.Name = "Khoa_hoc"
        Me.Khoa_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Khoa_hoc.StylePriority.UseFont = False
        Me.Khoa_hoc.StylePriority.UsePadding = False
        Me.Khoa_hoc.StylePriority.UseTextAlignment = False
        Me.Khoa_hoc.Text = "Lớp"
        Me.Khoa_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Khoa_hoc.Weight = 1.9135911072872118R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Dpi = 100.0!
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.Weight = 0.1371384721056576R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.Dpi = 100.0!
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.Weight = 0.19096006927802406R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.Dpi = 100.0!
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.Weight = 0.17887989242990548R
        '
        'XrTableCell96
        '
        Me.XrTableCell96.Dpi = 100.0!
        Me.XrTableCell96.Name = "XrTableCell96"
        Me.XrTableCell96.Weight = 0.22674434904866406R
        '
        'XrTableCell97
        '
        Me.XrTableCell97.Dpi = 100.0!
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.Weight = 0.18403707343798967R
        '
        'XrTableCell98
        '
        Me.XrTableCell98.Dpi = 100.0!
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.Weight = 0.1376758747427478R
        '
        'XrTableCell99
        '
        Me.XrTableCell99.Dpi = 100.0!
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Weight = 0.19020145454847892R
        '
        'XrTableCell100
        '
        Me.XrTableCell100.Dpi = 100.0!
        Me.XrTableCell100.Name = "XrTableCell100"
        Me.XrTableCell100.Weight = 0.17964988964586126R
        '
        'XrTableCell101
        '
        Me.XrTableCell101.Dpi = 100.0!
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Weight = 0.22598526782377418R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.Dpi = 100.0!
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Weight = 0.18400665794151547R
        '
        'XrTableCell103
        '
        Me.XrTableCell103.Dpi = 100.0!
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.Weight = 0.1383127158607244R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.Dpi = 100.0!
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Weight = 0.1517220604009109R
        '
        'XrTableCell105
        '
        Me.XrTableCell105.Dpi = 100.0!
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.Weight = 0.14961027929289542R
        '
        'XrTableCell106
        '
        Me.XrTableCell106.Dpi = 100.0!
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.Weight = 0.16033703069102195R
        '
        'XrTableCell107
        '
        Me.XrTableCell107.Dpi = 100.0!
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.Weight = 0.27431270691067805R
        '
        'XrTableCell108
        '
        Me.XrTableCell108.Dpi = 100.0!
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Weight = 0.2133092856204916R
        '
        'XrTableCell109
        '
        Me.XrTableCell109.Dpi = 100.0!
        Me.XrTableCell109.Name = "XrTableCell109"
        Me.XrTableCell109.Weight = 0.17404010819013344R
        '
        'XrTableCell110
        '
        Me.XrTableCell110.Dpi = 100.0!
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell110.Weight = 0.2762436052818149R
        '
        'XrTableCell111
        '
        Me.XrTableCell111.Dpi = 100.0!
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell111.Weight = 0.22030334952720834R
        '
        'XrTableCell112
        '
        Me.XrTableCell112.Dpi = 100.0!
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.Weight = 0.17566348200069032R
        '
        'XrTableCell113
        '
        Me.XrTableCell113.Dpi = 100.0!
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.Weight = 0.27474000248495406R
        '
        'XrTableCell114
        '
        Me.XrTableCell114.Dpi = 100.0!
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.Weight = 0.21261998460192172R
        '
        'XrTableCell115
        '
        Me.XrTableCell115.Dpi = 100.0!
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Weight = 0.2152939409158855R
        '
        'XrTableCell116
        '
        Me.XrTableCell116.Dpi = 100.0!
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.Weight = 0.17566348200069032R
        '
        'XrTableCell117
        '
        Me.XrTableCell117.Dpi = 100.0!
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.Weight = 0.3235164408420459R
        '
        'rptPELRINO_DanhSachTongHopChuanDauRa
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupHeader3})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(22, 27, 44, 27)
        Me.PageHeight = 1654
        Me.PageWidth = 2339
        Me.PaperKind = System.Drawing.Printing.PaperKind.A2
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
