Namespace TorvoLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_PhuLucVanBangThacSi_sub_ENG
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Ten_de_tai_en = New DevExpress.XtraReports.UI.XRLabel()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Ten_de_tai_en})
        Me.Detail.HeightF = 23.0!
        Me.Detail.Name = "Detail"
        '
        'Ten_de_tai_en
        '
        Me.Ten_de_tai_en.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Ten_de_tai_en.Name = "Ten_de_tai_en"
        Me.Ten_de_tai_en.SizeF = New System.Drawing.SizeF(400.0!, 23.0!)
        Me.Ten_de_tai_en.CanGrow = True
        Me.Ten_de_tai_en.Multiline = True
        '
        'rpt_PhuLucVanBangThacSi_sub_ENG
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Ten_de_tai_en As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
