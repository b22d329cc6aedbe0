Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptIXLAVIO_PhuLucVanBangCuNhan_ENG_Sub
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblSTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblKy_thu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTen_mon = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSo_tin_chi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblThang_diem10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblDiem_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblThang_diem4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TableRowDiem = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ky_thu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_tieng_anh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_tin_chi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCMH_CaoNhat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemChu_CaoNhat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemSo_CaoNhat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.ReportHeader.HeightF = 40.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(785.0!, 40.0!)
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblSTT, Me.lblKy_thu, Me.lblTen_mon, Me.lblSo_tin_chi, Me.lblThang_diem10, Me.lblDiem_chu, Me.lblThang_diem4})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        Me.lblSTT.Name = "lblSTT"
        Me.lblSTT.Text = "No."
        Me.lblSTT.Weight = 0.2R
        Me.lblKy_thu.Name = "lblKy_thu"
        Me.lblKy_thu.Text = "Semester"
        Me.lblKy_thu.Weight = 0.21R
        Me.lblTen_mon.Name = "lblTen_mon"
        Me.lblTen_mon.Text = "Course name"
        Me.lblTen_mon.Weight = 2.49R
        Me.lblSo_tin_chi.Name = "lblSo_tin_chi"
        Me.lblSo_tin_chi.Text = "Number of credit hours"
        Me.lblSo_tin_chi.Weight = 0.25R
        Me.lblThang_diem10.Name = "lblThang_diem10"
        Me.lblThang_diem10.Text = "10-point scale"
        Me.lblThang_diem10.Weight = 0.3R
        Me.lblDiem_chu.Name = "lblDiem_chu"
        Me.lblDiem_chu.Text = "Letter grade"
        Me.lblDiem_chu.Weight = 0.29R
        Me.lblThang_diem4.Name = "lblThang_diem4"
        Me.lblThang_diem4.Text = "4-point scale"
        Me.lblThang_diem4.Weight = 0.26R
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TableRowDiem})
        Me.Detail.HeightF = 22.0!
        Me.Detail.Name = "Detail"
        Me.TableRowDiem.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TableRowDiem.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.TableRowDiem.Name = "TableRowDiem"
        Me.TableRowDiem.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.TableRowDiem.SizeF = New System.Drawing.SizeF(785.0!, 22.0!)
        Me.TableRowDiem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ky_thu, Me.Ten_tieng_anh, Me.So_tin_chi, Me.TBCMH_CaoNhat, Me.DiemChu_CaoNhat, Me.DiemSo_CaoNhat})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        Me.STT.Name = "STT"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STT.Summary = XrSummary1
        Me.STT.Weight = 0.2R
        Me.Ky_thu.Name = "Ky_thu"
        Me.Ky_thu.ProcessDuplicatesMode = DevExpress.XtraReports.UI.ProcessDuplicatesMode.Merge
        Me.Ky_thu.Weight = 0.21R
        Me.Ten_tieng_anh.Name = "Ten_tieng_anh"
        Me.Ten_tieng_anh.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ten_tieng_anh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_tieng_anh.Weight = 2.49R
        Me.So_tin_chi.Name = "So_tin_chi"
        Me.So_tin_chi.Weight = 0.25R
        Me.TBCMH_CaoNhat.Name = "TBCMH_CaoNhat"
        Me.TBCMH_CaoNhat.Weight = 0.3R
        Me.DiemChu_CaoNhat.Name = "DiemChu_CaoNhat"
        Me.DiemChu_CaoNhat.Weight = 0.29R
        Me.DiemSo_CaoNhat.Name = "DiemSo_CaoNhat"
        Me.DiemSo_CaoNhat.Weight = 0.26R
        '
        'TopMargin, BottomMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'rptIXLAVIO_PhuLucVanBangCuNhan_ENG_Sub
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.Detail, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "16.1"
    End Sub
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblSTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblKy_thu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTen_mon As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSo_tin_chi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblThang_diem10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDiem_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblThang_diem4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TableRowDiem As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ky_thu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_tieng_anh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_tin_chi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemChu_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemSo_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
End Class
End Namespace
