Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptTongHopKetQuaHocTapRenLuyen
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_xuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_tb_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ngay = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTong_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTong_xuat_sac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTong_gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTong_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTong_tb_kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTong_trung_binh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTong_yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ZTong_kem = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 28.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 100.0!
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(11.45838!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1062.75!, 28.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.Ten_khoa, Me.Tong_sv, Me.Tong_xuat_sac, Me.Tong_gioi, Me.Tong_kha, Me.Tong_tb_kha, Me.Tong_trung_binh, Me.Tong_yeu, Me.Tong_kem})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 100.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell11.Summary = XrSummary1
        Me.XrTableCell11.Weight = 0.3437804625818921R
        '
        'Ten_khoa
        '
        Me.Ten_khoa.Dpi = 100.0!
        Me.Ten_khoa.Name = "Ten_khoa"
        Me.Ten_khoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.Ten_khoa.StylePriority.UsePadding = False
        Me.Ten_khoa.StylePriority.UseTextAlignment = False
        Me.Ten_khoa.Text = "A"
        Me.Ten_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_khoa.Weight = 2.8413321217836423R
        '
        'Tong_sv
        '
        Me.Tong_sv.Dpi = 100.0!
        Me.Tong_sv.Name = "Tong_sv"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.DSum
        Me.Tong_sv.Summary = XrSummary2
        Me.Tong_sv.Weight = 1.0342801427552701R
        '
        'Tong_xuat_sac
        '
        Me.Tong_xuat_sac.Dpi = 100.0!
        Me.Tong_xuat_sac.Name = "Tong_xuat_sac"
        Me.Tong_xuat_sac.Weight = 0.8368266582175357R
        '
        'Tong_gioi
        '
        Me.Tong_gioi.Dpi = 100.0!
        Me.Tong_gioi.Name = "Tong_gioi"
        Me.Tong_gioi.Weight = 0.8368266582175353R
        '
        'Tong_kha
        '
        Me.Tong_kha.Dpi = 100.0!
        Me.Tong_kha.Name = "Tong_kha"
        Me.Tong_kha.Weight = 0.8368266582175357R
        '
        'Tong_tb_kha
        '
        Me.Tong_tb_kha.Dpi = 100.0!
        Me.Tong_tb_kha.Name = "Tong_tb_kha"
        Me.Tong_tb_kha.Weight = 0.8368266582175357R
        '
        'Tong_trung_binh
        '
        Me.Tong_trung_binh.Dpi = 100.0!
        Me.Tong_trung_binh.Name = "Tong_trung_binh"
        Me.Tong_trung_binh.Weight = 0.8368266582175348R
        '
        'Tong_yeu
        '
        Me.Tong_yeu.Dpi = 100.0!
        Me.Tong_yeu.Name = "Tong_yeu"
        Me.Tong_yeu.Weight = 0.8368266582175361R
        '
        'Tong_kem
        '
        Me.Tong_kem.Dpi = 100.0!
        Me.Tong_kem.Name = "Tong_kem"
        Me.Tong_kem.Weight = 0.836826945160495R
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(632.9453!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(442.0547!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(11.45833!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(444.9816!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(11.45833!, 46.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(80, 80, 0, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(444.9816!, 2.000004!)
        Me.XrLine1.StylePriority.UsePadding = False
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(632.9453!, 46.00001!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(90, 90, 0, 0, 100.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(442.0547!, 2.0!)
        Me.XrLine2.StylePriority.UsePadding = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 100.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(632.9453!, 23.00003!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(442.0547!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(11.45833!, 22.99999!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(444.9816!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "CƠ SỞ ĐÀO TẠO MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ngay
        '
        Me.Tieu_de_ngay.Dpi = 100.0!
        Me.Tieu_de_ngay.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_ngay.LocationFloat = New DevExpress.Utils.PointFloat(632.9453!, 48.54167!)
        Me.Tieu_de_ngay.Name = "Tieu_de_ngay"
        Me.Tieu_de_ngay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay.SizeF = New System.Drawing.SizeF(442.0547!, 23.0!)
        Me.Tieu_de_ngay.StylePriority.UseFont = False
        Me.Tieu_de_ngay.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay.Text = "Hà Nội, Ngày    tháng    năm"
        Me.Tieu_de_ngay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 51.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 49.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.Tieu_de_2, Me.Tieu_de_1, Me.XrLabel1, Me.Tieu_de_ten_truong, Me.XrLabel2, Me.XrLine2, Me.XrLine1, Me.Tieu_de_ten_bo, Me.Tieu_de_ngay})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 163.4167!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 100.0!
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(11.45838!, 135.4167!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1062.75!, 28.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell10, Me.XrTableCell9, Me.XrTableCell8, Me.XrTableCell7, Me.XrTableCell6, Me.XrTableCell5, Me.XrTableCell4})
        Me.XrTableRow1.Dpi = 100.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "TT"
        Me.XrTableCell1.Weight = 0.3437804625818921R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Khoa"
        Me.XrTableCell2.Weight = 2.8413321217836423R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 100.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Tổng số HSSV"
        Me.XrTableCell3.Weight = 1.0342801427552701R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 100.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Xuất sắc"
        Me.XrTableCell10.Weight = 0.8368266582175357R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 100.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Giỏi"
        Me.XrTableCell9.Weight = 0.8368266582175353R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 100.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "Khá"
        Me.XrTableCell8.Weight = 0.8368266582175357R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 100.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "TB khá"
        Me.XrTableCell7.Weight = 0.8368266582175357R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 100.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Trung bình"
        Me.XrTableCell6.Weight = 0.8368266582175348R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 100.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Yếu"
        Me.XrTableCell5.Weight = 0.8368266582175361R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 100.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Kém"
        Me.XrTableCell4.Weight = 0.836826945160495R
        '
        'Tieu_de_2
        '
        Me.Tieu_de_2.Dpi = 100.0!
        Me.Tieu_de_2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_2.LocationFloat = New DevExpress.Utils.PointFloat(11.45838!, 102.1667!)
        Me.Tieu_de_2.Name = "Tieu_de_2"
        Me.Tieu_de_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_2.SizeF = New System.Drawing.SizeF(1063.542!, 23.0!)
        Me.Tieu_de_2.StylePriority.UseFont = False
        Me.Tieu_de_2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_1
        '
        Me.Tieu_de_1.Dpi = 100.0!
        Me.Tieu_de_1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_1.LocationFloat = New DevExpress.Utils.PointFloat(11.45833!, 79.16666!)
        Me.Tieu_de_1.Name = "Tieu_de_1"
        Me.Tieu_de_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_1.SizeF = New System.Drawing.SizeF(1063.542!, 23.0!)
        Me.Tieu_de_1.StylePriority.UseFont = False
        Me.Tieu_de_1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_1.Text = "THỐNG KÊ KẾT QUẢ HỌC TẬP VÀ KẾT QUẢ RÈN LUYỆN CỦA SINH VIÊN"
        Me.Tieu_de_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 28.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 100.0!
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(11.45833!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1062.75!, 28.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell22, Me.ZTong_sv, Me.ZTong_xuat_sac, Me.ZTong_gioi, Me.ZTong_kha, Me.ZTong_tb_kha, Me.ZTong_trung_binh, Me.ZTong_yeu, Me.ZTong_kem})
        Me.XrTableRow3.Dpi = 100.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.XrTableCell21.Summary = XrSummary3
        Me.XrTableCell21.Weight = 0.3437804625818921R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 100.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.XrTableCell22.StylePriority.UsePadding = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "Tổng"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell22.Weight = 2.8413321217836423R
        '
        'ZTong_sv
        '
        Me.ZTong_sv.Dpi = 100.0!
        Me.ZTong_sv.Name = "ZTong_sv"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZTong_sv.Summary = XrSummary4
        Me.ZTong_sv.Weight = 1.0342801427552701R
        '
        'ZTong_xuat_sac
        '
        Me.ZTong_xuat_sac.Dpi = 100.0!
        Me.ZTong_xuat_sac.Name = "ZTong_xuat_sac"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZTong_xuat_sac.Summary = XrSummary5
        Me.ZTong_xuat_sac.Weight = 0.8368266582175357R
        '
        'ZTong_gioi
        '
        Me.ZTong_gioi.Dpi = 100.0!
        Me.ZTong_gioi.Name = "ZTong_gioi"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZTong_gioi.Summary = XrSummary6
        Me.ZTong_gioi.Weight = 0.8368266582175353R
        '
        'ZTong_kha
        '
        Me.ZTong_kha.Dpi = 100.0!
        Me.ZTong_kha.Name = "ZTong_kha"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZTong_kha.Summary = XrSummary7
        Me.ZTong_kha.Weight = 0.8368266582175357R
        '
        'ZTong_tb_kha
        '
        Me.ZTong_tb_kha.Dpi = 100.0!
        Me.ZTong_tb_kha.Name = "ZTong_tb_kha"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZTong_tb_kha.Summary = XrSummary8
        Me.ZTong_tb_kha.Weight = 0.8368266582175357R
        '
        'ZTong_trung_binh
        '
        Me.ZTong_trung_binh.Dpi = 100.0!
        Me.ZTong_trung_binh.Name = "ZTong_trung_binh"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZTong_trung_binh.Summary = XrSummary9
        Me.ZTong_trung_binh.Weight = 0.8368266582175348R
        '
        'ZTong_yeu
        '
        Me.ZTong_yeu.Dpi = 100.0!
        Me.ZTong_yeu.Name = "ZTong_yeu"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZTong_yeu.Summary = XrSummary10
        Me.ZTong_yeu.Weight = 0.8368266582175361R
        '
        'ZTong_kem
        '
        Me.ZTong_kem.Dpi = 100.0!
        Me.ZTong_kem.Name = "ZTong_kem"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.ZTong_kem.Summary = XrSummary11
        Me.ZTong_kem.Weight = 0.836826945160495R
        '
        'rptTongHopKetQuaHocTapRenLuyen
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.ExportOptions.Xls.ShowGridLines = True
        Me.ExportOptions.Xlsx.ShowGridLines = True
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 44, 51, 49)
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
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_tb_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTong_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTong_xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTong_gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTong_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTong_tb_kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTong_trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTong_yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTong_kem As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
