' Binds the two-column detail row of a report to paired data fields, so each data row prints two
' subjects side by side, and can set a fixed row height.
Namespace TorvoLor
Public Class rptLANNERIA_PhuLucVanBang_sub
    Private Rowcount As Int32 = 0
    Private Index As Int32 = 0

    Public Sub binding(HeightRow As Double)

        ' Me.DataSource must already be assigned before binding is called, because each binding
        ' uses it as its source.
        Me.So_thu_tu1.DataBindings.Add("Text", Me.DataSource, "STT1")
        Me.Ten_mon1.DataBindings.Add("Text", Me.DataSource, "Ten_mon1")
        Me.So_hoc_trinh1.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh1")
        ' The {0:n1} format shows the number with one decimal place, so 8.46 prints as 8.5.
        Me.TBCMH1.DataBindings.Add("Text", Me.DataSource, "TBCMH1", "{0:n1}")
        Me.Diem_so1.DataBindings.Add("Text", Me.DataSource, "Diem_so1", "{0:n1}")
        Me.Diem_chu1.DataBindings.Add("Text", Me.DataSource, "Diem_chu1")

        Me.So_thu_tu2.DataBindings.Add("Text", Me.DataSource, "STT2")
        Me.Ten_mon2.DataBindings.Add("Text", Me.DataSource, "Ten_mon2")
        Me.So_hoc_trinh2.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh2")
        Me.TBCMH2.DataBindings.Add("Text", Me.DataSource, "TBCMH2", "{0:n1}")
        Me.Diem_so2.DataBindings.Add("Text", Me.DataSource, "Diem_so2", "{0:n1}")
        Me.Diem_chu2.DataBindings.Add("Text", Me.DataSource, "Diem_chu2")

        ' A HeightRow of zero or less keeps the designer heights; otherwise the table row and the
        ' detail band get the same height.
        If HeightRow > 0 Then
            Me.TableRowDiem.HeightF = HeightRow
            Me.Detail.HeightF = HeightRow
        End If

    End Sub

End Class
End Namespace
