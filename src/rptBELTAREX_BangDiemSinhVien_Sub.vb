' Prints a DevExpress score subreport with two subjects side by side in each detail row. The
' constructor sets the row height from the first data row, and binding then ties the cells to
' DataSource.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptBELTAREX_BangDiemSinhVien_Sub
    Dim mHeightRowDiem As Double = 0

    Public Sub New(dtBaoCao As DataTable)
        InitializeComponent()
        If dtBaoCao.Rows.Count > 0 Then
            ' AndAlso skips the numeric test when the value is blank; only the first row is read.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                ' The text converts implicitly to Double, so "7.5" gives a height of 7.5.
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString
            End If
        End If

        ' With zero or no rows, the designer heights stay.
        If mHeightRowDiem > 0 Then
            TableRow_Auto.HeightF = mHeightRowDiem
            Detail.HeightF = mHeightRowDiem
        End If
    End Sub

    Public Sub binding(ByVal Count As Integer)
        ' Binds against DataSource as it is at call time.
        So_thu_tu1.DataBindings.Add("Text", DataSource, "STT1")
        Ky_thu1.DataBindings.Add("Text", DataSource, "Ky_thu1")
        Ten_mon1.DataBindings.Add("Text", DataSource, "Ten_mon1")
        So_hoc_trinh1.DataBindings.Add("Text", DataSource, "So_hoc_trinh1")
        ' n1 shows one decimal, so 8.46 prints 8.5.
        Diem101.DataBindings.Add("Text", DataSource, "TBCMH1", "{0:n1}")
        Diem41.DataBindings.Add("Text", DataSource, "TBCMH41", "{0:n1}")
        DiemChu1.DataBindings.Add("Text", DataSource, "Diem_chu1")

        ' The second subject's cells in the same row.
        So_thu_tu2.DataBindings.Add("Text", DataSource, "STT2")
        Ky_thu2.DataBindings.Add("Text", DataSource, "Ky_thu2")
        Ten_mon2.DataBindings.Add("Text", DataSource, "Ten_mon2")
        So_hoc_trinh2.DataBindings.Add("Text", DataSource, "So_hoc_trinh2")
        Diem102.DataBindings.Add("Text", DataSource, "TBCMH2", "{0:n1}")
        Diem42.DataBindings.Add("Text", DataSource, "TBCMH42", "{0:n1}")
        DiemChu2.DataBindings.Add("Text", DataSource, "Diem_chu2")
    End Sub

End Class
End Namespace
