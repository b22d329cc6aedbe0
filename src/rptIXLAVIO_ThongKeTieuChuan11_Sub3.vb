Namespace TorvoLor
''' <summary>
''' The third slot of standard 11. Its caller passes no data, so it prints nothing.
''' </summary>
Public Class rptIXLAVIO_ThongKeTieuChuan11_Sub3
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
