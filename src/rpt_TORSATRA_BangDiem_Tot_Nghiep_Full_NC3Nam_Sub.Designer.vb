Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_TORSATRA_BangDiem_Tot_Nghiep_Full_NC3Nam_Sub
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
    Me.So_thu_tu = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ten_mon = New DevExpress.XtraReports.UI.XRTableCell()
    Me.So_hoc_trinh = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky1_1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky1_1C = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky2_1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky2_1C = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky1_2 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky1_2C = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky2_2 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky2_2C = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky1_3 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky1_3C = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky2_3 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky2_3C = New DevExpress.XtraReports.UI.XRTableCell()
    Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
    Me.Detail.HeightF = 25.0!
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'XrTable2
    '
    Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
    Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.75!)
    Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.XrTable2.Name = "XrTable2"
    Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
    Me.XrTable2.SizeF = New System.Drawing.SizeF(782.0!, 25.0!)
    Me.XrTable2.StylePriority.UseBorders = False
    Me.XrTable2.StylePriority.UseFont = False
    Me.XrTable2.StylePriority.UseTextAlignment = False
    Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTableRow2
    '
    Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.So_thu_tu, Me.Ten_mon, Me.So_hoc_trinh, Me.Ky1_1, Me.Ky1_1C, Me.Ky2_1, Me.Ky2_1C, Me.Ky1_2, Me.Ky1_2C, Me.Ky2_2, Me.Ky2_2C, Me.Ky1_3, Me.Ky1_3C, Me.Ky2_3, Me.Ky2_3C})
    Me.XrTableRow2.Name = "XrTableRow2"
    Me.XrTableRow2.Weight = 1.0R
    '
    'So_thu_tu
    '
    Me.So_thu_tu.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.So_thu_tu.Name = "So_thu_tu"
    Me.So_thu_tu.StylePriority.UseFont = False
    XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
    XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
    Me.So_thu_tu.Summary = XrSummary1
    Me.So_thu_tu.Weight = 0.1567049634408686R
    '
    'Ten_mon
    '
    Me.Ten_mon.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ten_mon.Name = "Ten_mon"
    Me.Ten_mon.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
    Me.Ten_mon.StylePriority.UseFont = False
    Me.Ten_mon.StylePriority.UsePadding = False
    Me.Ten_mon.StylePriority.UseTextAlignment = False
    Me.Ten_mon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.Ten_mon.Weight = 1.106152751349723R
    '
    'So_hoc_trinh
    '
    Me.So_hoc_trinh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.So_hoc_trinh.Name = "So_hoc_trinh"
    Me.So_hoc_trinh.StylePriority.UseFont = False
    Me.So_hoc_trinh.Weight = 0.16421761514289318R
    '
    'Ky1_1
    '
    Me.Ky1_1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky1_1.Name = "Ky1_1"
    Me.Ky1_1.StylePriority.UseFont = False
    Me.Ky1_1.Text = "Ky1_1"
    Me.Ky1_1.Weight = 0.18258433683349018R
    '
    'Ky1_1C
    '
    Me.Ky1_1C.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky1_1C.Name = "Ky1_1C"
    Me.Ky1_1C.StylePriority.UseFont = False
    Me.Ky1_1C.Weight = 0.18258433683349018R
    '
    'Ky2_1
    '
    Me.Ky2_1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky2_1.Name = "Ky2_1"
    Me.Ky2_1.StylePriority.UseFont = False
    Me.Ky2_1.Text = "Ky2_1"
    Me.Ky2_1.Weight = 0.1825843368334902R
    '
    'Ky2_1C
    '
    Me.Ky2_1C.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky2_1C.Name = "Ky2_1C"
    Me.Ky2_1C.StylePriority.UseFont = False
    Me.Ky2_1C.Weight = 0.1825843368334902R
    '
    'Ky1_2
    '
    Me.Ky1_2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky1_2.Name = "Ky1_2"
    Me.Ky1_2.StylePriority.UseFont = False
    Me.Ky1_2.Text = "Ky1_2"
    Me.Ky1_2.Weight = 0.18258433683349024R
    '
    'Ky1_2C
    '
    Me.Ky1_2C.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky1_2C.Name = "Ky1_2C"
    Me.Ky1_2C.StylePriority.UseFont = False
    Me.Ky1_2C.Weight = 0.18258433683349024R
    '
    'Ky2_2
    '
    Me.Ky2_2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky2_2.Name = "Ky2_2"
    Me.Ky2_2.StylePriority.UseFont = False
    Me.Ky2_2.Text = "Ky2_2"
    Me.Ky2_2.Weight = 0.18258433683349018R
    '
    'Ky2_2C
    '
    Me.Ky2_2C.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky2_2C.Name = "Ky2_2C"
    Me.Ky2_2C.StylePriority.UseFont = False
    Me.Ky2_2C.Weight = 0.18258433683349018R
    '
    'Ky1_3
    '
    Me.Ky1_3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky1_3.Name = "Ky1_3"
    Me.Ky1_3.StylePriority.UseFont = False
    Me.Ky1_3.Text = "Ky1_3"
    Me.Ky1_3.Weight = 0.18258433683349024R
    '
    'Ky1_3C
    '
    Me.Ky1_3C.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky1_3C.Name = "Ky1_3C"
    Me.Ky1_3C.StylePriority.UseFont = False
    Me.Ky1_3C.Weight = 0.18258433683349024R
    '
    'Ky2_3
    '
    Me.Ky2_3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky2_3.Name = "Ky2_3"
    Me.Ky2_3.StylePriority.UseFont = False
    Me.Ky2_3.Text = "Ky2_3"
    Me.Ky2_3.Weight = 0.181939235169287R
    '
    'Ky2_3C
    '
    Me.Ky2_3C.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.Ky2_3C.Name = "Ky2_3C"
    Me.Ky2_3C.StylePriority.UseFont = False
    Me.Ky2_3C.Weight = 0.181939235169287R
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
    'rpt_TORSATRA_BangDiem_Tot_Nghiep_Full_NC3Nam_Sub
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
    Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
    Me.PageHeight = 1169
    Me.PageWidth = 827
    Me.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.Version = "10.1"
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
  Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
  Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents So_thu_tu As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ten_mon As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents So_hoc_trinh As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky2_1C As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky2_2C As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky2_3C As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky1_1C As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky1_2C As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky1_3C As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky1_1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky2_1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky1_2 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky2_2 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky1_3 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ky2_3 As DevExpress.XtraReports.UI.XRTableCell

End Class
End Namespace
