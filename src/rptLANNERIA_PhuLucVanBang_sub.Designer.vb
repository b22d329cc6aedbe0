Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptLANNERIA_PhuLucVanBang_sub
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TableRowDiem = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.So_thu_tu1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCMH1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_chu1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_so1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_thu_tu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBCMH2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_chu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_so2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.TableRowDiem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TableRowDiem})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 22.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TableRowDiem
        '
        Me.TableRowDiem.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.TableRowDiem.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TableRowDiem.Dpi = 100.0!
        Me.TableRowDiem.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.TableRowDiem.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.TableRowDiem.Name = "TableRowDiem"
        Me.TableRowDiem.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.TableRowDiem.SizeF = New System.Drawing.SizeF(750.0!, 22.0!)
        Me.TableRowDiem.StylePriority.UseBorderDashStyle = False
        Me.TableRowDiem.StylePriority.UseBorders = False
        Me.TableRowDiem.StylePriority.UseFont = False
        Me.TableRowDiem.StylePriority.UseTextAlignment = False
        Me.TableRowDiem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.So_thu_tu1, Me.Ten_mon1, Me.So_hoc_trinh1, Me.TBCMH1, Me.Diem_chu1, Me.Diem_so1, Me.XrTableCell1, Me.So_thu_tu2, Me.Ten_mon2, Me.So_hoc_trinh2, Me.TBCMH2, Me.Diem_chu2, Me.Diem_so2})
        Me.XrTableRow12.Dpi = 100.0!
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 1.0R
        '
        'So_thu_tu1
        '
        Me.So_thu_tu1.Dpi = 100.0!
        Me.So_thu_tu1.Name = "So_thu_tu1"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.So_thu_tu1.Summary = XrSummary1
        Me.So_thu_tu1.Text = "XrTableCell21"
        Me.So_thu_tu1.Weight = 0.2527001196972173R
        '
        'Ten_mon1
        '
        Me.Ten_mon1.Dpi = 100.0!
        Me.Ten_mon1.Name = "Ten_mon1"
        Me.Ten_mon1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Ten_mon1.StylePriority.UsePadding = False
        Me.Ten_mon1.StylePriority.UseTextAlignment = False
        Me.Ten_mon1.Text = "XrTableCell34"
        Me.Ten_mon1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_mon1.Weight = 3.1801137102837145R
        '
        'So_hoc_trinh1
        '
        Me.So_hoc_trinh1.Dpi = 100.0!
        Me.So_hoc_trinh1.Name = "So_hoc_trinh1"
        Me.So_hoc_trinh1.Text = "XrTableCell35"
        Me.So_hoc_trinh1.Weight = 0.24274038446715485R
        '
        'TBCMH1
        '
        Me.TBCMH1.Dpi = 100.0!
        Me.TBCMH1.Name = "TBCMH1"
        Me.TBCMH1.Text = "Hệ 10"
        Me.TBCMH1.Weight = 0.4325870501992024R
        '
        'Diem_chu1
        '
        Me.Diem_chu1.Dpi = 100.0!
        Me.Diem_chu1.Name = "Diem_chu1"
        Me.Diem_chu1.StylePriority.UseFont = False
        Me.Diem_chu1.Text = "Hệ 4"
        Me.Diem_chu1.Weight = 0.4420347549173809R
        '
        'Diem_so1
        '
        Me.Diem_so1.Dpi = 100.0!
        Me.Diem_so1.Name = "Diem_so1"
        Me.Diem_so1.StylePriority.UseFont = False
        Me.Diem_so1.Text = "XrTableCell38"
        Me.Diem_so1.Weight = 0.37974673619581245R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell1.Dpi = 100.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Weight = 0.07594961378476969R
        '
        'So_thu_tu2
        '
        Me.So_thu_tu2.Dpi = 100.0!
        Me.So_thu_tu2.Name = "So_thu_tu2"
        Me.So_thu_tu2.Text = "So_thu_tu2"
        Me.So_thu_tu2.Weight = 0.2560493821778838R
        '
        'Ten_mon2
        '
        Me.Ten_mon2.Dpi = 100.0!
        Me.Ten_mon2.Name = "Ten_mon2"
        Me.Ten_mon2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Ten_mon2.StylePriority.UsePadding = False
        Me.Ten_mon2.StylePriority.UseTextAlignment = False
        Me.Ten_mon2.Text = "Ten_mon2"
        Me.Ten_mon2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_mon2.Weight = 3.180114080310319R
        '
        'So_hoc_trinh2
        '
        Me.So_hoc_trinh2.Dpi = 100.0!
        Me.So_hoc_trinh2.Name = "So_hoc_trinh2"
        Me.So_hoc_trinh2.Text = "So_hoc_trinh2"
        Me.So_hoc_trinh2.Weight = 0.24274153410477728R
        '
        'TBCMH2
        '
        Me.TBCMH2.Dpi = 100.0!
        Me.TBCMH2.Name = "TBCMH2"
        Me.TBCMH2.Text = "TBCMH2"
        Me.TBCMH2.Weight = 0.43258651666974623R
        '
        'Diem_chu2
        '
        Me.Diem_chu2.Dpi = 100.0!
        Me.Diem_chu2.Name = "Diem_chu2"
        Me.Diem_chu2.StylePriority.UseFont = False
        Me.Diem_chu2.Text = "Diem_chu2"
        Me.Diem_chu2.Weight = 0.4420361516571977R
        '
        'Diem_so2
        '
        Me.Diem_so2.Dpi = 100.0!
        Me.Diem_so2.Name = "Diem_so2"
        Me.Diem_so2.StylePriority.UseFont = False
        Me.Diem_so2.Text = "Diem_so2"
        Me.Diem_so2.Weight = 0.3797462873799747R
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrTable5, Me.XrTable6})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 69.00001!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(750.0!, 23.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "DANH SÁCH HỌC PHẦN TÍCH LŨY"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Dpi = 100.0!
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow7})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(372.0!, 46.0!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell20})
        Me.XrTableRow4.Dpi = 100.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Dpi = 100.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.RowSpan = 2
        Me.XrTableCell19.Text = "TT"
        Me.XrTableCell19.Weight = 0.2527001196972173R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 100.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.RowSpan = 2
        Me.XrTableCell15.Text = "TÊN HỌC PHẦN"
        Me.XrTableCell15.Weight = 3.1801137102837145R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 100.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.RowSpan = 2
        Me.XrTableCell16.Text = "Số tín chỉ"
        Me.XrTableCell16.Weight = 0.24274038446715485R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 100.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "Điểm số"
        Me.XrTableCell20.Weight = 1.2543685413123957R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38})
        Me.XrTableRow7.Dpi = 100.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Dpi = 100.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.Weight = 0.2527001196972173R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Dpi = 100.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "XrTableCell34"
        Me.XrTableCell34.Weight = 3.1801137102837145R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Dpi = 100.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Text = "XrTableCell35"
        Me.XrTableCell35.Weight = 0.24274038446715485R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Dpi = 100.0!
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "10"
        Me.XrTableCell36.Weight = 0.4325870501992024R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Dpi = 100.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Text = "Chữ"
        Me.XrTableCell37.Weight = 0.4420347549173809R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 100.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Text = "4"
        Me.XrTableCell38.Weight = 0.37974673619581245R
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Dpi = 100.0!
        Me.XrTable6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(377.7391!, 22.99999!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow10})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(372.0!, 46.0!)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42})
        Me.XrTableRow9.Dpi = 100.0!
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 100.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.RowSpan = 2
        Me.XrTableCell17.Text = "TT"
        Me.XrTableCell17.Weight = 0.2527001196972173R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Dpi = 100.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.RowSpan = 2
        Me.XrTableCell40.Text = "TÊN HỌC PHẦN"
        Me.XrTableCell40.Weight = 3.1801137102837145R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 100.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.RowSpan = 2
        Me.XrTableCell41.Text = "Số tín chỉ"
        Me.XrTableCell41.Weight = 0.24274038446715485R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Dpi = 100.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = "Điểm số"
        Me.XrTableCell42.Weight = 1.2543685413123957R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell44, Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48, Me.XrTableCell49, Me.XrTableCell50})
        Me.XrTableRow10.Dpi = 100.0!
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Dpi = 100.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Text = "XrTableCell21"
        Me.XrTableCell44.Weight = 0.2527001196972173R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Dpi = 100.0!
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Text = "XrTableCell34"
        Me.XrTableCell46.Weight = 3.1801137102837145R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Dpi = 100.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Text = "XrTableCell35"
        Me.XrTableCell47.Weight = 0.24274038446715485R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Dpi = 100.0!
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Text = "10"
        Me.XrTableCell48.Weight = 0.4325870501992024R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Dpi = 100.0!
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Text = "Chữ"
        Me.XrTableCell49.Weight = 0.4420347549173809R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Dpi = 100.0!
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Text = "4"
        Me.XrTableCell50.Weight = 0.37974673619581245R
        '
        'rptLANNERIA_PhuLucVanBang_sub
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Margins = New System.Drawing.Printing.Margins(0, 100, 0, 0)
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.TableRowDiem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TableRowDiem As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents So_thu_tu1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_mon1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_chu1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_so1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_thu_tu2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_mon2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_chu2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_so2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
