' Binds the text of one grade row's controls to fields of the class's DataSource, with one set of
' bindings per subject and numeric scores shown to one decimal place.
Namespace TorvoLor
Public Class BangDiem_Tot_Nghiep_Full_PLVB_CD
    ''' <summary>
    ''' Me.DataSource is read when this runs, so it must be assigned before the call.
    ''' </summary>
    Public Sub binding()
        Ten_mon1.DataBindings.Add("Text", Me.DataSource, "Ten_mon1")
        So_hoc_trinh1.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh1")
        ' The n1 format rounds to one decimal, so 8.46 displays as 8.5.
        Diem101.DataBindings.Add("Text", Me.DataSource, "TBCMH101", "{0:n1}")
        Diem41.DataBindings.Add("Text", Me.DataSource, "Diem_so1", "{0:n1}")
        Diem_chu1.DataBindings.Add("Text", Me.DataSource, "Diem_chu1")

        So_thu_tu1.DataBindings.Add("Text", Me.DataSource, "STT1")
        ' The second subject repeats the first subject's pattern, using fields ending in 2.
        Ten_mon2.DataBindings.Add("Text", Me.DataSource, "Ten_mon2")
        So_hoc_trinh2.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh2")
        Diem102.DataBindings.Add("Text", Me.DataSource, "TBCMH102", "{0:n1}")
        Diem42.DataBindings.Add("Text", Me.DataSource, "Diem_so2", "{0:n1}")
        Diem_chu2.DataBindings.Add("Text", Me.DataSource, "Diem_chu2")
        So_thu_tu2.DataBindings.Add("Text", Me.DataSource, "STT2")
    End Sub
End Class
End Namespace
