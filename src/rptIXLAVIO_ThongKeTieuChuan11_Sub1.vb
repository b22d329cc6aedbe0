Imports DevExpress.XtraReports.UI

Namespace TorvoLor
''' <summary>
''' Table 11.1 (graduation and drop-out rates by intake): each row of dt prints its columns in the order of the parent's header.
''' </summary>
Public Class rptIXLAVIO_ThongKeTieuChuan11_Sub1
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        ' One cell per column of dt, in the table's column order.
        For Each col As DataColumn In dt.Columns
            Dim cell As New XRTableCell() With {.Name = col.ColumnName, .Weight = 1.0R}
            cell.DataBindings.Add("Text", Me.DataSource, col.ColumnName)
            Me.XrTableRow1.Cells.Add(cell)
        Next
    End Sub
End Class
End Namespace
