' Builds a DevExpress sub-report over dt, adding one header cell and one bound detail cell for
' each row of dtDiemQuyDoi, so the table gets one column per Diem_chu value.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptThongKe_BangDiemHocPhan_sub

    Public Sub New(ByVal dt As DataTable, ByVal dtDiemQuyDoi As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        Tong.DataBindings.Add("Text", Me.DataSource, "Tong")
        Ky_hieu.DataBindings.Add("Text", Me.DataSource, "Ky_hieu")

        ' HKy_hieu's width is split into row count plus one equal shares; for example, a width of
        ' 300 with 2 rows gives 100 each.
        Dim da As Double = (HKy_hieu.WidthF / (dtDiemQuyDoi.Rows.Count + 1))

        Dim H_ky_hieu As Integer = 1
        For i As Integer = 0 To dtDiemQuyDoi.Rows.Count - 1 Step 1
            ' Header
            Dim clHeader As New XRTableCell()
            clHeader.Text = CStr(dtDiemQuyDoi.Rows(i).Item("Diem_chu"))
            ' Starting the insert index at 1 keeps every new cell after the first cell, in row
            ' order.
            XrTableRow3.InsertCell(clHeader, H_ky_hieu)
            clHeader.Width = CInt(da)

            ' Detail
            Dim cl As New XRTableCell()
            ' Each Diem_chu value is used as the name of a column in dt.
            cl.DataBindings.Add("Text", Me.DataSource, CStr(dtDiemQuyDoi.Rows(i).Item("Diem_chu")))
            XrTableRow1.InsertCell(cl, H_ky_hieu)
            cl.Width = CInt(da)
            H_ky_hieu += 1
        Next
    End Sub


End Class
End Namespace
