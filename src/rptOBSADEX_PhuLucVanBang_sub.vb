Namespace TorvoLor
''' <summary>
''' The course list of the OBSADEX diploma appendix, one course a row, numbered in order.
''' </summary>
Public Class rptOBSADEX_PhuLucVanBang_sub
    ''' <summary>A row height of zero or less keeps the designer height.</summary>
    Public Sub New(dt As DataTable, HeightRow As Double)
        InitializeComponent()
        DataSource = dt
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        TBCMH.DataBindings.Add("Text", DataSource, "TBCMH", "{0:n1}")
        TBCMH4.DataBindings.Add("Text", DataSource, "TBCMH4", "{0:n1}")
        Diem_chu.DataBindings.Add("Text", DataSource, "Diem_chu")
        If HeightRow > 0 Then
            TableRowDiem.HeightF = HeightRow
            Detail.HeightF = HeightRow
        End If
    End Sub
End Class
End Namespace
