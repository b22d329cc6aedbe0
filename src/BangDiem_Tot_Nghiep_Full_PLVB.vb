' Fills two numbered rows of display controls from same-numbered fields of one DataSource record,
' so each record supplies two subjects at once.
Namespace TorvoLor
Public Class BangDiem_Tot_Nghiep_Full_PLVB
    ''' <summary>
    ''' Call after DataSource is set, because each Add receives the DataSource value at the moment
    ''' it runs.
    ''' </summary>
    Public Sub binding()
        Me.Ten_mon1.DataBindings.Add("Text", DataSource, "Ten_mon1")
        Me.So_hoc_trinh1.DataBindings.Add("Text", DataSource, "So_hoc_trinh1")
        ' "{0:n1}" shows numeric scores to one decimal, e.g. 7.26 appears as 7.3.
        Me.Diem101.DataBindings.Add("Text", DataSource, "TBCMH101", "{0:n1}")
        Me.Diem41.DataBindings.Add("Text", DataSource, "Diem_so1", "{0:n1}")
        Me.Diem_chu1.DataBindings.Add("Text", DataSource, "Diem_chu1")
        Me.So_thu_tu1.DataBindings.Add("Text", DataSource, "STT1")

        ' Row 2 mirrors row 1, reading the fields with suffix 2.
        Me.Ten_mon2.DataBindings.Add("Text", DataSource, "Ten_mon2")
        Me.So_hoc_trinh2.DataBindings.Add("Text", DataSource, "So_hoc_trinh2")
        Me.Diem102.DataBindings.Add("Text", DataSource, "TBCMH102", "{0:n1}")
        Me.Diem42.DataBindings.Add("Text", DataSource, "Diem_so2", "{0:n1}")
        Me.Diem_chu2.DataBindings.Add("Text", DataSource, "Diem_chu2")
        Me.So_thu_tu2.DataBindings.Add("Text", DataSource, "STT2")
    End Sub
End Class
End Namespace
