Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPRIRIZA_PhuLucVanBang_sub
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.So_thu_tu1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem1011 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem1012 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_thu_tu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem1021 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem1022 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DiemChu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DiemChu1 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(768.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.So_thu_tu1, Me.Ten_mon1, Me.So_hoc_trinh1, Me.Diem1011, Me.Diem1012, Me.Diem41, Me.DiemChu1, Me.XrTableCell2, Me.So_thu_tu2, Me.Ten_mon2, Me.So_hoc_trinh2, Me.Diem1021, Me.Diem1022, Me.Diem42, Me.DiemChu2})
        Me.XrTableRow2.Dpi = 100.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'So_thu_tu1
        '
        Me.So_thu_tu1.Dpi = 100.0!
        Me.So_thu_tu1.Name = "So_thu_tu1"
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        Me.So_thu_tu1.Summary = XrSummary4
        Me.So_thu_tu1.Text = "STT"
        Me.So_thu_tu1.Weight = 0.2663321455900215R
        '
        'Ten_mon1
        '
        Me.Ten_mon1.Dpi = 100.0!
        Me.Ten_mon1.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Ten_mon1.Name = "Ten_mon1"
        Me.Ten_mon1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Ten_mon1.StylePriority.UseFont = False
        Me.Ten_mon1.StylePriority.UsePadding = False
        Me.Ten_mon1.StylePriority.UseTextAlignment = False
        Me.Ten_mon1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_mon1.Weight = 1.976464779798622R
        '
        'So_hoc_trinh1
        '
        Me.So_hoc_trinh1.Dpi = 100.0!
        Me.So_hoc_trinh1.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.So_hoc_trinh1.Name = "So_hoc_trinh1"
        Me.So_hoc_trinh1.StylePriority.UseFont = False
        Me.So_hoc_trinh1.Weight = 0.2289521844533203R
        '
        'Diem1011
        '
        Me.Diem1011.Dpi = 100.0!
        Me.Diem1011.Name = "Diem1011"
        Me.Diem1011.Text = "Diem1011"
        Me.Diem1011.Weight = 0.2896946066715704R
        '
        'Diem1012
        '
        Me.Diem1012.Dpi = 100.0!
        Me.Diem1012.Name = "Diem1012"
        Me.Diem1012.Weight = 0.2896946066715704R
        '
        'Diem41
        '
        Me.Diem41.Dpi = 100.0!
        Me.Diem41.Multiline = True
        Me.Diem41.Name = "Diem41"
        Me.Diem41.Weight = 0.28969460867620983R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell2.Dpi = 100.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.Weight = 0.03850722716753603R
        '
        'So_thu_tu2
        '
        Me.So_thu_tu2.Dpi = 100.0!
        Me.So_thu_tu2.Name = "So_thu_tu2"
        Me.So_thu_tu2.Text = "STT"
        Me.So_thu_tu2.Weight = 0.2663728032567008R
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
        Me.Ten_mon2.Weight = 1.9764113031223267R
        '
        'So_hoc_trinh2
        '
        Me.So_hoc_trinh2.Dpi = 100.0!
        Me.So_hoc_trinh2.Name = "So_hoc_trinh2"
        Me.So_hoc_trinh2.Text = "So_hoc_trinh2"
        Me.So_hoc_trinh2.Weight = 0.2289521964921084R
        '
        'Diem1021
        '
        Me.Diem1021.Dpi = 100.0!
        Me.Diem1021.Name = "Diem1021"
        Me.Diem1021.Text = "Diem1021"
        Me.Diem1021.Weight = 0.2896946101194182R
        '
        'Diem1022
        '
        Me.Diem1022.Dpi = 100.0!
        Me.Diem1022.Name = "Diem1022"
        Me.Diem1022.Text = "Diem1022"
        Me.Diem1022.Weight = 0.28969461011941816R
        '
        'Diem42
        '
        Me.Diem42.Dpi = 100.0!
        Me.Diem42.Name = "Diem42"
        Me.Diem42.Text = "Diem42"
        Me.Diem42.Weight = 0.289694604286755R
        '
        'DiemChu2
        '
        Me.DiemChu2.Dpi = 100.0!
        Me.DiemChu2.Name = "DiemChu2"
        Me.DiemChu2.Text = "DiemChu2"
        Me.DiemChu2.Weight = 0.2896946709273739R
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
        'DiemChu1
        '
        Me.DiemChu1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DiemChu1.Dpi = 100.0!
        Me.DiemChu1.Multiline = True
        Me.DiemChu1.Name = "DiemChu1"
        Me.DiemChu1.StylePriority.UseBorders = False
        Me.DiemChu1.Weight = 0.2896946050017151R
        '
        'rptPRIRIZA_PhuLucVanBang_sub
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.Version = "16.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents So_thu_tu1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_mon1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem1012 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_thu_tu2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemChu2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_mon2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem1022 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem1011 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem1021 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemChu1 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
