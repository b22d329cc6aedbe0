' Fills an invitation report once, in its constructor after InitializeComponent: signing and title
' labels come from shared ReportModel values, and the body labels come from the first row of the
' given DataTable.
Namespace TorvoLor
Public Class rpt_NCS_GiayMoiHopHoiDongDanhGia_QUABETRO
    Sub New(ByVal dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Ngay_ky.Text = ReportModel.Tieu_de_noi_ki + ReportModel.GetReportDate()
        Tieu_de_chuc_danh_4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh_3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4

        ' With no rows, the data labels keep their designer text; with several rows, only row 0 is
        ' read.
        If dt.Rows.Count > 0 Then
            ' Doubled quote characters put literal quotation marks around the thesis title inside
            ' the sentence.
            Thong_tin.Text = "          Trường Đại học Mẫu - ĐHMA tổ chức họp Hội đồng đánh giá luận văn thạc sĩ về đề tài """ _
                & dt.Rows(0).Item("Ten_luan_van_VN").ToString() _
                & """ cho học viên " & dt.Rows(0).Item("Ho_ten").ToString() & "."
            Chuyen_nganh.Text = dt.Rows(0).Item("Chuyen_nganh").ToString()
            Ma_chuyen_nganh.Text = dt.Rows(0).Item("Ma_chuyen_nganh").ToString()
            Ho_ten_can_bo.Text = dt.Rows(0).Item("Ho_ten_can_bo").ToString()
            Ngay_bao_ve.Text = dt.Rows(0).Item("Thoi_gian").ToString()
            Dia_diem.Text = dt.Rows(0).Item("Dia_diem").ToString()
        End If
    End Sub

    Private Sub Binding(ByVal dt As DataTable)

    End Sub
End Class
End Namespace
