' The constructor fills the header titles from ReportModel's shared values and the candidate's
' name, thesis topic, specialization and code from its arguments, then sets the given table as the
' report's data source. A private routine turns the first row of a table into four rows, one each
' for the chair, two reviewers and secretary, but the constructor does not call it.
Namespace TorvoLor
Public Class rpt_NCS_BienBanHopHoiDongLuanAnTienSiCapCoSo
    ''' <summary>
    ''' Filled only by Binding, with one row per council role taken from a single input row.
    ''' </summary>
    Dim subData As New DataTable()
    Public Sub New(ByVal dt As DataTable, ByVal ho_ten_sv As String, ByVal tenDetai As String, ByVal chuyenNganh As String, ByVal MaSo As String, ByVal NguoiHuongDan As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ky2.Text = ReportModel.Tieu_de_nguoi_ki2

        'gán giá trị vào phần đầu và tiêu đề
        'cách viết inline value
        rtTenHocVien.Text = ho_ten_sv
        lblTenDeTai.Text = tenDetai
        lblChuyenNganh.Text = chuyenNganh
        lblMaSo.Text = MaSo
        'Gán datasource: Binding data vào report
        Me.DataSource = dt
    End Sub

    ''' <summary>
    ''' Reads only dt.Rows(0), so dt must have at least one row and the name and unit columns for
    ''' the chair, both reviewers and the secretary. Rows are added in a fixed order: chair,
    ''' reviewer 1, reviewer 2, secretary.
    ''' </summary>
    Private Sub Binding(ByVal dt As DataTable)
        subData.Columns.Add("Ho_ten", GetType(String))
        subData.Columns.Add("Co_quan_cong_tac", GetType(String))
        subData.Columns.Add("Trach_nhiem_cong_dong", GetType(String))
        'CHu tich
        Dim objChuTich As DataRow = subData.NewRow()
        objChuTich("Ho_ten") = dt.Rows(0).Item("Ho_ten_chu_tich")
        objChuTich("Co_quan_cong_tac") = dt.Rows(0).Item("Don_vi_chu_tich")
        objChuTich("Trach_nhiem_cong_dong") = "Chủ tịch"
        subData.Rows.Add(objChuTich)
        'Phan bien 1
        Dim objPhanBien1 As DataRow = subData.NewRow()
        objPhanBien1("Ho_ten") = dt.Rows(0).Item("Ho_ten_phan_bien1")
        objPhanBien1("Co_quan_cong_tac") = dt.Rows(0).Item("Don_vi_phan_bien1")
        objPhanBien1("Trach_nhiem_cong_dong") = "Phản biện 1"
        subData.Rows.Add(objPhanBien1)
        'Phan bien 2
        Dim objPhanBien2 As DataRow = subData.NewRow()
        objPhanBien2("Ho_ten") = dt.Rows(0).Item("Ho_ten_phan_bien2")
        objPhanBien2("Co_quan_cong_tac") = dt.Rows(0).Item("Don_vi_phan_bien2")
        objPhanBien2("Trach_nhiem_cong_dong") = "Phản biện 2"
        subData.Rows.Add(objPhanBien2)
        'Thu ky
        Dim objThuKy As DataRow = subData.NewRow()
        objThuKy("Ho_ten") = dt.Rows(0).Item("Ho_ten_thu_ky")
        objThuKy("Co_quan_cong_tac") = dt.Rows(0).Item("Don_vi_thu_ky")
        objThuKy("Trach_nhiem_cong_dong") = "Thư ký"
        subData.Rows.Add(objThuKy)
    End Sub
End Class
End Namespace
