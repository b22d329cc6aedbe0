Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rpt_PhuLucVanBangThacSi_sub_ENG

    Public Sub New(ByVal dtLuanAn As DataTable)
        InitializeComponent()
        ' One line for each thesis row of the parent's thesis table.
        Me.DataSource = dtLuanAn
        Ten_de_tai_en.DataBindings.Add("Text", Me.DataSource, "Ten_de_tai_en")
    End Sub
End Class
End Namespace
