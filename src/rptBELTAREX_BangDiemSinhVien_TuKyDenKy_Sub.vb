' Reads an optional row height from the first row of the given table to size the score row and
' detail band, then binds two sets of cells to columns suffixed 1 and 2, so each row shows two
' subjects side by side.
Namespace TorvoLor
Public Class rptBELTAREX_BangDiemSinhVien_TuKyDenKy_Sub
    Dim mHeightRowDiem As Double = 0
    Sub New(ByVal dtBaoCao As DataTable)
        ' This call is required by the designer.
        InitializeComponent()
        If dtBaoCao.Rows.Count > 0 Then
            ' AndAlso skips the numeric comparison when the value is blank, since a blank value
            ' cannot be converted to a number.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString
            End If
        End If

        ' A zero height, from an empty table or a blank value, leaves the designer's row and band
        ' heights as they are.
        If mHeightRowDiem > 0 Then
            TableRow_Auto.HeightF = mHeightRowDiem
            Detail.HeightF = mHeightRowDiem
        End If

    End Sub

    Sub binding(ByVal Count As Integer)
        So_thu_tu1.DataBindings.Add("Text", DataSource, "STT1")
        Ky_thu1.DataBindings.Add("Text", DataSource, "Ky_thu1")
        Ten_mon1.DataBindings.Add("Text", DataSource, "Ten_mon1")
        So_hoc_trinh1.DataBindings.Add("Text", DataSource, "So_hoc_trinh1")
        ' The n1 format shows one decimal place, so a score of 8 prints as 8.0.
        Diem101.DataBindings.Add("Text", DataSource, "TBCMH1", "{0:n1}")
        Diem41.DataBindings.Add("Text", DataSource, "TBCMH41", "{0:n1}")
        DiemChu1.DataBindings.Add("Text", DataSource, "Diem_chu1")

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
