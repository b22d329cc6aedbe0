Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBangDiem_TrungBinhChung
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim xrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_dem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh_tl = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCHT10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCHT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCTL10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCTL = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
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
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.txtTieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1123.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.Ma_sv, Me.Ho_dem, Me.Ten, Me.Ngay_sinh, Me.Ten_lop, Me.So_hoc_trinh, Me.So_hoc_trinh_tl, Me.TBCHT10, Me.TBCHT, Me.TBCTL10, Me.TBCTL, Me.Ghi_chu})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 100.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        xrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        xrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell13.Summary = xrSummary1
        Me.XrTableCell13.Text = "STT"
        Me.XrTableCell13.Weight = 0.34423646595502466R
        '
        'Ma_sv
        '
        Me.Ma_sv.Dpi = 100.0!
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Text = "Mã SINH VIÊN"
        Me.Ma_sv.Weight = 1.6557635340449752R
        '
        'Ho_dem
        '
        Me.Ho_dem.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ho_dem.Dpi = 100.0!
        Me.Ho_dem.Name = "Ho_dem"
        Me.Ho_dem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.Ho_dem.StylePriority.UseBorders = False
        Me.Ho_dem.StylePriority.UsePadding = False
        Me.Ho_dem.StylePriority.UseTextAlignment = False
        Me.Ho_dem.Text = "Ho_dem"
        Me.Ho_dem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ho_dem.Weight = 1.5941042909743153R
        '
        'Ten
        '
        Me.Ten.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ten.Dpi = 100.0!
        Me.Ten.Name = "Ten"
        Me.Ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Ten.StylePriority.UseBorders = False
        Me.Ten.StylePriority.UsePadding = False
        Me.Ten.StylePriority.UseTextAlignment = False
        Me.Ten.Text = "Lan"
        Me.Ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten.Weight = 0.7629970469328244R
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Text = "NGÀY SINH"
        Me.Ngay_sinh.Weight = 1.0082885870636424R
        '
        'Ten_lop
        '
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.StylePriority.UseTextAlignment = False
        Me.Ten_lop.Text = "LỚP QUẢN LÝ"
        Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_lop.Weight = 1.87068435791233R
        '
        'So_hoc_trinh
        '
        Me.So_hoc_trinh.Dpi = 100.0!
        Me.So_hoc_trinh.Name = "So_hoc_trinh"
        Me.So_hoc_trinh.Text = "TỔNG SỐ TC"
        Me.So_hoc_trinh.Weight = 0.49539829977686056R
        '
        'So_hoc_trinh_tl
        '
        Me.So_hoc_trinh_tl.Dpi = 100.0!
        Me.So_hoc_trinh_tl.Name = "So_hoc_trinh_tl"
        Me.So_hoc_trinh_tl.Text = "TỔNG SỐ TCTL"
        Me.So_hoc_trinh_tl.Weight = 0.5392346946872562R
        '
        'TBCHT10
        '
        Me.TBCHT10.Dpi = 100.0!
        Me.TBCHT10.Name = "TBCHT10"
        Me.TBCHT10.Text = "ĐIỂM TBC HỆ 10"
        Me.TBCHT10.Weight = 0.5999761022633987R
        '
        'TBCHT
        '
        Me.TBCHT.Dpi = 100.0!
        Me.TBCHT.Name = "TBCHT"
        Me.TBCHT.Text = "ĐIỂM TBC HỆ 4"
        Me.TBCHT.Weight = 0.6141282146993963R
        '
        'TBCTL10
        '
        Me.TBCTL10.Dpi = 100.0!
        Me.TBCTL10.Name = "TBCTL10"
        Me.TBCTL10.Text = "ĐIỂM TBC TÍCH LŨY HỆ 10"
        Me.TBCTL10.Weight = 0.8614839738963014R
        '
        'TBCTL
        '
        Me.TBCTL.Dpi = 100.0!
        Me.TBCTL.Name = "TBCTL"
        Me.TBCTL.Text = "ĐIỂM TBC TÍCH LŨY HỆ 4"
        Me.TBCTL.Weight = 0.9703167773524463R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.Weight = 0.683387654441229R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 49.0!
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.txtTieu_de, Me.XrLine2, Me.XrLine1, Me.XrLabel4, Me.XrLabel3, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 122.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.50002!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1123.0!, 25.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell12})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.Weight = 0.34423646595502466R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Mã SINH VIÊN"
        Me.XrTableCell2.Weight = 1.6557635340449752R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "HỌ VÀ TÊN"
        Me.XrTableCell3.Weight = 2.3571013379071397R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "NGÀY SINH"
        Me.XrTableCell4.Weight = 1.0082885870636424R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "LỚP QUẢN LÝ"
        Me.XrTableCell5.Weight = 1.87068435791233R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "TỔNG SỐ TC"
        Me.XrTableCell6.Weight = 0.49539829977686056R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "TỔNG SỐ TCTL"
        Me.XrTableCell7.Weight = 0.5392346946872562R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "ĐIỂM TBC HỆ 10"
        Me.XrTableCell8.Weight = 0.5999761022633987R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "ĐIỂM TBC HỆ 4"
        Me.XrTableCell9.Weight = 0.6141282146993963R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "ĐIỂM TBC TÍCH LŨY HỆ 10"
        Me.XrTableCell10.Weight = 0.8614839738963014R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "ĐIỂM TBC TÍCH LŨY HỆ 4"
        Me.XrTableCell11.Weight = 0.9703167773524463R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 100.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Ghi chú"
        Me.XrTableCell12.Weight = 0.683387654441229R
        '
        'txtTieu_de
        '
        Me.txtTieu_de.Dpi = 100.0!
        Me.txtTieu_de.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtTieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.3889013!, 56.83337!)
        Me.txtTieu_de.Multiline = True
        Me.txtTieu_de.Name = "txtTieu_de"
        Me.txtTieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTieu_de.SizeF = New System.Drawing.SizeF(1122.611!, 23.0!)
        Me.txtTieu_de.StylePriority.UseFont = False
        Me.txtTieu_de.StylePriority.UseTextAlignment = False
        Me.txtTieu_de.Text = "DANH SÁCH SINH VIÊN CÓ ĐIỂM TRUNG BÌNH CHUNG LẦN 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HỌC KỲ 2 NĂM HỌC 2020-2021"
        Me.txtTieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(774.0004!, 45.99999!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(199.1666!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(101.5!, 46.00001!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(250.0!, 2.0!)
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(622.1667!, 23.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(500.8333!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(622.0001!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(500.9999!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.333341!, 23.00001!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(450.0!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "TRƯỜNG ĐẠI HỌC KHOA HỌC"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.333341!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(450.0!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "ĐẠI HỌC MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_nguoi_ki1, Me.Tieu_de_nguoi_ki4, Me.Tieu_de_chuc_danh4, Me.XrLabel7, Me.Tieu_de_chuc_danh1})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 135.1481!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_nguoi_ki1
        '
        Me.Tieu_de_nguoi_ki1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(0.3889296!, 112.1481!)
        Me.Tieu_de_nguoi_ki1.Name = "Tieu_de_nguoi_ki1"
        Me.Tieu_de_nguoi_ki1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki1.SizeF = New System.Drawing.SizeF(351.1111!, 23.0!)
        Me.Tieu_de_nguoi_ki1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki1.Text = "Tieu_de_nguoi_ki1"
        Me.Tieu_de_nguoi_ki1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_nguoi_ki4
        '
        Me.Tieu_de_nguoi_ki4.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki4.LocationFloat = New DevExpress.Utils.PointFloat(730.1481!, 112.1481!)
        Me.Tieu_de_nguoi_ki4.Name = "Tieu_de_nguoi_ki4"
        Me.Tieu_de_nguoi_ki4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki4.SizeF = New System.Drawing.SizeF(392.8519!, 23.0!)
        Me.Tieu_de_nguoi_ki4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki4.Text = "Tieu_de_nguoi_ki4"
        Me.Tieu_de_nguoi_ki4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Dpi = 100.0!
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(723.537!, 23.0!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.NullValueText = "HIỆU TRƯỞNG"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(399.463!, 23.0!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 100.0!
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(723.537!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(399.463!, 23.0!)
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de_chuc_danh1
        '
        Me.Tieu_de_chuc_danh1.Dpi = 100.0!
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.NullValueText = "NGƯỜI LẬP"
        Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(351.5!, 23.0!)
        Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh1.Text = "NGƯỜI LẬP"
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'rptBangDiem_TrungBinhChung
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(25, 21, 49, 0)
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
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents txtTieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_dem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh_tl As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCHT10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCHT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCTL10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCTL As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
