Namespace TorvoLor
''' <summary>
''' The course list of the PELRINO diploma appendix, one course a row, numbered in order.
''' </summary>
Public Class rptPELRINO_PhuLucVanBang_sub
    Public Sub New(dt As DataTable)
        InitializeComponent()
        DataSource = dt
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        TBCMH.DataBindings.Add("Text", DataSource, "TBCMH", "{0:n1}")
        Diem_chu.DataBindings.Add("Text", DataSource, "Diem_chu")
        Diem_so.DataBindings.Add("Text", DataSource, "Diem_so", "{0:n1}")
    End Sub
End Class
End Namespace
