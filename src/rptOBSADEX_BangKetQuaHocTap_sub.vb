' Prints study results as a report with two subjects per detail row, each showing ordinal, subject
' name, credit count, two averages to one decimal place and a letter grade. The constructor takes
' an optional row height from the first data row. The caller sets DataSource and then calls
' binding, which attaches the fields and stores the row count that Detail_BeforePrint uses to
' restyle the last row.
Namespace TorvoLor
Public Class rptOBSADEX_BangKetQuaHocTap_sub
    Dim Rowcount As Integer = 0
    Dim Index As Integer = 0
    Dim mHeightRowDiem As Double = 0

    Public Sub New(dtBaoCao As DataTable)
        InitializeComponent()
        If dtBaoCao.Rows.Count > 0 Then
            ' The height is applied only when the first row's value is non-empty and positive;
            ' otherwise it stays 0 and the designer heights are kept.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString
        End If

        If mHeightRowDiem > 0 Then
            TableRow_Auto.HeightF = mHeightRowDiem
            Detail.HeightF = mHeightRowDiem
        End If
    End Sub

    Public Sub binding(Count As Integer)
        So_thu_tu1.DataBindings.Add("Text", DataSource, "STT1")
        Ten_mon1.DataBindings.Add("Text", DataSource, "Ten_mon1")
        So_hoc_trinh1.DataBindings.Add("Text", DataSource, "So_hoc_trinh1")
        Diem101.DataBindings.Add("Text", DataSource, "TBCMH1", "{0:n1}")
        Diem41.DataBindings.Add("Text", DataSource, "TBCMH41", "{0:n1}")
        DiemChu1.DataBindings.Add("Text", DataSource, "Diem_chu1")

        So_thu_tu2.DataBindings.Add("Text", DataSource, "STT2")
        Ten_mon2.DataBindings.Add("Text", DataSource, "Ten_mon2")
        So_hoc_trinh2.DataBindings.Add("Text", DataSource, "So_hoc_trinh2")
        Diem102.DataBindings.Add("Text", DataSource, "TBCMH2", "{0:n1}")
        Diem42.DataBindings.Add("Text", DataSource, "TBCMH42", "{0:n1}")
        DiemChu2.DataBindings.Add("Text", DataSource, "Diem_chu2")
        ' Without a row count, Index never matches, and the last row keeps its inner lines.
        Rowcount = Count
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Try
            ' Index counts printed rows from 1, so with Count 5 the fifth row hides both lines and
            ' gets a bottom border.
            Index += 1
            If Rowcount = Index Then
                XrLine1.Visible = False
                XrLine2.Visible = False
                XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
