Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BangDiem_Tot_Nghiep_Full_PLVB_CD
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.So_thu_tu1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem101 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_chu1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_thu_tu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem102 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_chu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 20.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(782.6801!, 20.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.So_thu_tu1, Me.Ten_mon1, Me.So_hoc_trinh1, Me.Diem101, Me.Diem41, Me.Diem_chu1, Me.XrTableCell1, Me.So_thu_tu2, Me.Ten_mon2, Me.So_hoc_trinh2, Me.Diem102, Me.Diem42, Me.Diem_chu2})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'So_thu_tu1
        '
        Me.So_thu_tu1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.So_thu_tu1.Name = "So_thu_tu1"
        Me.So_thu_tu1.StylePriority.UseFont = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        Me.So_thu_tu1.Summary = XrSummary1
        Me.So_thu_tu1.Weight = 0.26519671978876047R
        '
        'Ten_mon1
        '
        Me.Ten_mon1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Ten_mon1.Name = "Ten_mon1"
        Me.Ten_mon1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ten_mon1.StylePriority.UseFont = False
        Me.Ten_mon1.StylePriority.UsePadding = False
        Me.Ten_mon1.StylePriority.UseTextAlignment = False
        Me.Ten_mon1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_mon1.Weight = 2.245934122658281R
        '
        'So_hoc_trinh1
        '
        Me.So_hoc_trinh1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.So_hoc_trinh1.Name = "So_hoc_trinh1"
        Me.So_hoc_trinh1.StylePriority.UseFont = False
        Me.So_hoc_trinh1.Weight = 0.2934629044639096R
        '
        'Diem101
        '
        Me.Diem101.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Diem101.Name = "Diem101"
        Me.Diem101.StylePriority.UseFont = False
        Me.Diem101.Weight = 0.2551827587710976R
        '
        'Diem41
        '
        Me.Diem41.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Diem41.Multiline = True
        Me.Diem41.Name = "Diem41"
        Me.Diem41.StylePriority.UseFont = False
        Me.Diem41.Weight = 0.25518275877109764R
        '
        'Diem_chu1
        '
        Me.Diem_chu1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Diem_chu1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Diem_chu1.Multiline = True
        Me.Diem_chu1.Name = "Diem_chu1"
        Me.Diem_chu1.StylePriority.UseBorders = False
        Me.Diem_chu1.StylePriority.UseFont = False
        Me.Diem_chu1.Weight = 0.30308190610374575R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Weight = 0.024770925664625337R
        '
        'So_thu_tu2
        '
        Me.So_thu_tu2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.So_thu_tu2.Multiline = True
        Me.So_thu_tu2.Name = "So_thu_tu2"
        Me.So_thu_tu2.StylePriority.UseFont = False
        Me.So_thu_tu2.Weight = 0.26523028925640413R
        '
        'Ten_mon2
        '
        Me.Ten_mon2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ten_mon2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Ten_mon2.Multiline = True
        Me.Ten_mon2.Name = "Ten_mon2"
        Me.Ten_mon2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.Ten_mon2.StylePriority.UseBorders = False
        Me.Ten_mon2.StylePriority.UseFont = False
        Me.Ten_mon2.StylePriority.UsePadding = False
        Me.Ten_mon2.StylePriority.UseTextAlignment = False
        Me.Ten_mon2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_mon2.Weight = 2.2459689478380294R
        '
        'So_hoc_trinh2
        '
        Me.So_hoc_trinh2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.So_hoc_trinh2.Multiline = True
        Me.So_hoc_trinh2.Name = "So_hoc_trinh2"
        Me.So_hoc_trinh2.StylePriority.UseFont = False
        Me.So_hoc_trinh2.Weight = 0.29343243786767403R
        '
        'Diem102
        '
        Me.Diem102.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Diem102.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Diem102.Multiline = True
        Me.Diem102.Name = "Diem102"
        Me.Diem102.StylePriority.UseBorders = False
        Me.Diem102.StylePriority.UseFont = False
        Me.Diem102.Weight = 0.2552110990390697R
        '
        'Diem42
        '
        Me.Diem42.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Diem42.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Diem42.Multiline = True
        Me.Diem42.Name = "Diem42"
        Me.Diem42.StylePriority.UseBorders = False
        Me.Diem42.StylePriority.UseFont = False
        Me.Diem42.Weight = 0.25521109903906963R
        '
        'Diem_chu2
        '
        Me.Diem_chu2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Diem_chu2.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Diem_chu2.Multiline = True
        Me.Diem_chu2.Name = "Diem_chu2"
        Me.Diem_chu2.StylePriority.UseBorders = False
        Me.Diem_chu2.StylePriority.UseFont = False
        Me.Diem_chu2.Weight = 0.30308092531277464R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BangDiem_Tot_Nghiep_Full_PLVB_CD
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "20.1"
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
    Friend WithEvents Diem_chu1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem101 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_thu_tu2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_mon2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem102 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_chu2 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
