Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Microsoft Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Microsoft Report Designer
    'It can be modified using the Microsoft Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
		Me.Detail = New DevExpress.XtraReports.UI.DetailBand
		Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
		Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
		Me.Ten_chung_chi = New DevExpress.XtraReports.UI.XRTableCell
		Me.Xep_loai = New DevExpress.XtraReports.UI.XRTableCell
		Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
		Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
		Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
		Me.lblTieu_de = New DevExpress.XtraReports.UI.XRLabel
		CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
		Me.Detail.Dpi = 100.0!
		Me.Detail.HeightF = 23.0!
		Me.Detail.Name = "Detail"
		Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'XrTable1
		'
		Me.XrTable1.Dpi = 100.0!
		Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
		Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(39.0!, 0.0!)
		Me.XrTable1.Name = "XrTable1"
		Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
		Me.XrTable1.SizeF = New System.Drawing.SizeF(612.4956!, 23.0!)
		Me.XrTable1.StylePriority.UseFont = False
		'
		'XrTableRow1
		'
		Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Ten_chung_chi, Me.Xep_loai})
		Me.XrTableRow1.Dpi = 100.0!
		Me.XrTableRow1.Name = "XrTableRow1"
		Me.XrTableRow1.Weight = 1.0R
		'
		'Ten_chung_chi
		'
		Me.Ten_chung_chi.Dpi = 100.0!
		Me.Ten_chung_chi.Name = "Ten_chung_chi"
		Me.Ten_chung_chi.Text = "- Giáo dục quốc phòng và an ninh (8 tín chỉ)"
		Me.Ten_chung_chi.Weight = 2.3880274666283579R
		'
		'Xep_loai
		'
		Me.Xep_loai.Dpi = 100.0!
		Me.Xep_loai.Name = "Xep_loai"
		Me.Xep_loai.Weight = 1.6749066545424274R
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
		Me.BottomMargin.HeightF = 16.06625!
		Me.BottomMargin.Name = "BottomMargin"
		Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'ReportHeader
		'
		Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTieu_de})
		Me.ReportHeader.Dpi = 100.0!
		Me.ReportHeader.HeightF = 38.0!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'lblTieu_de
		'
		Me.lblTieu_de.Dpi = 100.0!
		Me.lblTieu_de.Font = New System.Drawing.Font("Times New Roman", 10.0!)
		Me.lblTieu_de.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 13.0!)
		Me.lblTieu_de.Name = "lblTieu_de"
		Me.lblTieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblTieu_de.SizeF = New System.Drawing.SizeF(224.23!, 25.0!)
		Me.lblTieu_de.StylePriority.UseFont = False
		Me.lblTieu_de.Text = "* Required subject:"
		'
		'rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi
		'
		Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
		Me.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Margins = New System.Drawing.Printing.Margins(0, 100, 0, 16)
		Me.PageHeight = 1169
		Me.PageWidth = 827
		Me.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
		Me.Version = "16.1"
		CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
	Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
	Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
	Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
	Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
	Friend WithEvents Ten_chung_chi As DevExpress.XtraReports.UI.XRTableCell
	Friend WithEvents Xep_loai As DevExpress.XtraReports.UI.XRTableCell
	Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
	Friend WithEvents lblTieu_de As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
