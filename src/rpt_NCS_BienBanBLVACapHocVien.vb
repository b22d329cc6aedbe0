' Fills a report's header, student and thesis labels from the constructor arguments and the shared
' ReportModel titles, and binds the given table as the report's data source. Binding turns the
' single record of a defense committee into four rows held in subData, in the order chair, first
' reviewer, second reviewer and secretary.
Namespace TorvoLor
Public Class rpt_NCS_BienBanBLVACapHocVien
    ''' <summary>
    ''' Binding adds its own columns here, so it expects this table to have none yet.
    ''' </summary>
    Dim subData As New DataTable



    ''' <summary>
    ''' InitializeComponent must run first so the labels exist before their texts are set.
    ''' </summary>
    Sub New(ByVal dt As DataTable, ByVal ho_ten_sv As String, ByVal tenDetai As String, ByVal chuyenNganh As String, ByVal MaSo As String, ByVal NguoiHuongDan As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.Tieu_de_nguoi_ky2.Text = ReportModel.Tieu_de_nguoi_ki2
        Me.rtTenHocVien.Text = ho_ten_sv
        Me.lblTenDeTai.Text = tenDetai
        Me.lblChuyenNganh.Text = chuyenNganh
        Me.lblMaSo.Text = MaSo
        ' The same table passed in becomes the report's data source unchanged.
        Me.DataSource = dt
    End Sub
    ''' <summary>
    ''' Only the first row of dt is read, so an empty table makes this throw.
    ''' </summary>
    Private Sub Binding(ByVal dt As DataTable)

        subData.Columns.Add("Ho_ten", GetType(String))
        subData.Columns.Add("Co_quan_cong_tac", GetType(String))
        subData.Columns.Add("Trach_nhiem_cong_dong", GetType(String))
        ' phần tử là chủ tịch hội đồng
        Dim r1 As DataRow = subData.NewRow()
        ' Each member's name and unit come from a matching column pair, such as Ho_ten_chu_tich
        ' with Don_vi_chu_tich.
        r1("Ho_ten") = dt.Rows(0)("Ho_ten_chu_tich")
        r1("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_chu_tich")
        r1("Trach_nhiem_cong_dong") = "Chủ tịch"
        subData.Rows.Add(r1)

        ' phần tử là ủy viên phản biện 1
        Dim r2 As DataRow = subData.NewRow()
        r2("Ho_ten") = dt.Rows(0)("Ho_ten_phan_bien1")
        r2("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_phan_bien1")
        r2("Trach_nhiem_cong_dong") = "Phản biện 1"
        subData.Rows.Add(r2)

        ' phần tử là ủy viên phản biện 2
        Dim r3 As DataRow = subData.NewRow()
        r3("Ho_ten") = dt.Rows(0)("Ho_ten_phan_bien2")
        r3("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_phan_bien2")
        r3("Trach_nhiem_cong_dong") = "Phản biện 2"
        subData.Rows.Add(r3)

        ' phần tử là thư ky
        Dim r4 As DataRow = subData.NewRow()
        r4("Ho_ten") = dt.Rows(0)("Ho_ten_thu_ky")
        r4("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_thu_ky")
        r4("Trach_nhiem_cong_dong") = "Thư ký"
        subData.Rows.Add(r4)


    End Sub

End Class
End Namespace
