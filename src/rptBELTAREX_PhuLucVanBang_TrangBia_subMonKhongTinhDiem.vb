Namespace TorvoLor
''' <summary>
''' The courses that the grade point average leaves out (cover page of the diploma appendix),
''' one course a row.
''' </summary>
Public Class rptBELTAREX_PhuLucVanBang_TrangBia_subMonKhongTinhDiem
    Public Sub New(dt As DataTable)
        InitializeComponent()
        DataSource = dt
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        Diem_chu.DataBindings.Add("Text", DataSource, "Diem_chu")
    End Sub
End Class
End Namespace
