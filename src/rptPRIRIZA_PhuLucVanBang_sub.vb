' Fills a report row with two subjects side by side: the first set of labels reads the fields
' ending in 1 and the second set reads those ending in 2. Call binding after DataSource is set,
' because each binding is given the DataSource value at the time of the call.
Namespace TorvoLor
Public Class rptPRIRIZA_PhuLucVanBang_sub
    Public Sub binding()
        So_thu_tu1.DataBindings.Add("Text", DataSource, "STT1")
        Ten_mon1.DataBindings.Add("Text", DataSource, "Ten_mon1")
        So_hoc_trinh1.DataBindings.Add("Text", DataSource, "So_hoc_trinh1")
        ' The "{0:n1}" format prints a score with one decimal place, so 7 shows as "7.0".
        Diem1011.DataBindings.Add("Text", DataSource, "TBCMH11", "{0:n1}")
        Diem1012.DataBindings.Add("Text", DataSource, "TBCMH12", "{0:n1}")
        Diem41.DataBindings.Add("Text", DataSource, "Diem_so1", "{0:n1}")
        DiemChu1.DataBindings.Add("Text", DataSource, "Diem_chu1")
        ' The second subject's labels mirror the first, with the same fields and formats.
        So_thu_tu2.DataBindings.Add("Text", DataSource, "STT2")
        Ten_mon2.DataBindings.Add("Text", DataSource, "Ten_mon2")
        So_hoc_trinh2.DataBindings.Add("Text", DataSource, "So_hoc_trinh2")
        Diem1021.DataBindings.Add("Text", DataSource, "TBCMH21", "{0:n1}")
        Diem1022.DataBindings.Add("Text", DataSource, "TBCMH22", "{0:n1}")
        Diem42.DataBindings.Add("Text", DataSource, "Diem_so2", "{0:n1}")
        DiemChu2.DataBindings.Add("Text", DataSource, "Diem_chu2")
    End Sub
End Class
End Namespace
