Namespace TorvoLor
Public Class rptBangDiemHocPhan_Lop_sub
    ' One legend line per course: its column number (STT) and its name.
    Public Sub Binding()
        STT.DataBindings.Add("Text", Me.DataSource, "STT")
        Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
    End Sub
End Class
End Namespace
