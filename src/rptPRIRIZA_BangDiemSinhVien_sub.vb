' Lays out a report section whose row height may come from the first data row, and that shows two
' subjects per row, each with order number, name, credits, two averages at one decimal and a
' letter grade. DataSource must be set before binding is called, because each binding uses the
' DataSource set at that moment.
Namespace TorvoLor
Public Class rptPRIRIZA_BangDiemSinhVien_sub
    Dim Rowcount As Integer = 0
    Dim Index As Integer = 0
    Dim mHeightRowDiem As Double = 0
    Public Sub New(ByVal dtBaoCao As DataTable)
        InitializeComponent()
        If dtBaoCao.Rows.Count > 0 Then
            ' The blank check comes first so that AndAlso skips the numeric comparison on an empty
            ' value.
            If dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB").ToString
            End If
        End If
        ' A height of zero means no usable value was found, so the designer heights stay.
        If mHeightRowDiem > 0 Then
            TableRow_Auto.HeightF = mHeightRowDiem
            Detail.HeightF = mHeightRowDiem
        End If
    End Sub
    Public Sub binding(ByVal Count As Integer)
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

        Rowcount = Count
    End Sub
End Class
End Namespace
