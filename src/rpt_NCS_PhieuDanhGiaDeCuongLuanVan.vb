' Fills a report's header from shared ReportModel settings and its body labels from constructor
' arguments; a non-null Ho_ten in the row overrides the reviewer.
Namespace TorvoLor
Public Class rpt_NCS_PhieuDanhGiaDeCuongLuanVan
    Dim subData As New DataTable
    Sub New(dt As DataRow, ho_ten_sv As String, tenDetai As String, chuyenNganh As String, Co_quan As String, NguoiHuongDan As String, NguoiNhanXet As String)

        ' This call is required by the designer.
        InitializeComponent()
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_nguoi_ky2.Text = ReportModel.Tieu_de_nguoi_ki2
        ' The place text and the date are joined with no separator, so any spacing must already be
        ' in Tieu_de_noi_ki.
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate()
        lblTen_Hoc_Vien.Text = ho_ten_sv
        Co_quan_CT.Text = Co_quan
        lbl_Chuyen_Nganh.Text = chuyenNganh
        lblNguoi_Huong_Dan.Text = NguoiHuongDan
        Nguoi_nhan_xet.Text = NguoiNhanXet
        lblTen_de_tai.Text = tenDetai
        If Not IsDBNull(dt("Ho_ten")) Then
            Nguoi_nhan_xet.Text = dt("Ho_ten")
            ' Because this check is nested, the row's workplace is used only when Ho_ten is also
            ' non-null; otherwise Co_quan is kept.
            If Not IsDBNull(dt("Co_quan_cong_tac")) Then
                Co_quan_CT.Text = dt("Co_quan_cong_tac")
            End If
        End If

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
End Namespace
