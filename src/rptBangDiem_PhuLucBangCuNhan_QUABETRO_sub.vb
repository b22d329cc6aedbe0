' Fills a DevExpress subreport whose detail rows each show two subjects side by side, binding each
' column's sequence number, name, credits, average, grade point and letter grade to the data
' source. The caller must call binding with the expected row count before printing, because
' Detail_BeforePrint compares its running row counter against that count to style the last row.
Namespace TorvoLor
Public Class rptBangDiem_PhuLucBangCuNhan_QUABETRO_sub
    Private Rowcount As Integer = 0
    Private Index As Integer = 0
    Public Sub binding(ByVal Count As Integer)
        So_thu_tu1.DataBindings.Add("Text", DataSource, "STT1")
        Ten_mon1.DataBindings.Add("Text", DataSource, "Ten_mon1")
        So_hoc_trinh1.DataBindings.Add("Text", DataSource, "So_hoc_trinh1")
        ' The n1 format shows the average with one decimal, so 8.46 prints as 8.5.
        Diem1011.DataBindings.Add("Text", DataSource, "TBCMH1", "{0:n1}")
        Diem41.DataBindings.Add("Text", DataSource, "Diem_so1")
        DiemChu1.DataBindings.Add("Text", DataSource, "Diem_chu1")

        So_thu_tu2.DataBindings.Add("Text", DataSource, "STT2")
        Ten_mon2.DataBindings.Add("Text", DataSource, "Ten_mon2")
        So_hoc_trinh2.DataBindings.Add("Text", DataSource, "So_hoc_trinh2")
        Diem1021.DataBindings.Add("Text", DataSource, "TBCMH2", "{0:n1}")
        Diem42.DataBindings.Add("Text", DataSource, "Diem_so2")
        DiemChu2.DataBindings.Add("Text", DataSource, "Diem_chu2")

        Rowcount = Count
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Index += 1

        ' Index is never reset, so this matches only on the Count-th printed detail row; with
        ' Count 0 it never matches.
        If Rowcount = Index Then
            XrLine1.Visible = False
            XrLine2.Visible = False
            ' The table gets a closed bottom border here, since the separator lines are hidden on
            ' this row.
            XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        End If

    End Sub

    Private Sub So_thu_tu2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles So_thu_tu2.BeforePrint
    End Sub
End Class
End Namespace
