' Fills a DevExpress report from the constructor arguments and the shared ReportModel heading
' values, then binds the report to the passed DataTable. First the constructor calls Binding,
' which reads the first row of that table and copies three name and unit column pairs into
' subData, one row per pair, each tagged with a fixed role string.
Imports DevExpress.XtraReports.UI
Imports ESS.Bussines

Namespace TorvoLor
Public Class rpt_NCS_BaoVe_BienBanHopBanKiemPhieu
    ''' <summary>
    ''' Holds one row per committee role. Its columns are added in Binding, so Binding can run only
    ''' once per instance or Columns.Add fails on duplicate names.
    ''' </summary>
    Dim subData As New DataTable

    Public Sub New(ByVal dt As DataTable, ho_ten_sv As String, tenDetai As String, chuyenNganh As String, MaSo As String, _
                   NguoiHuongDan As String, khoaHoc As String)
        InitializeComponent()
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ky2.Text = ReportModel.Tieu_de_nguoi_ki2
        lblTenHocVien.Text = ho_ten_sv
        lblTenDeTai.Text = tenDetai
        lblChuyenNganh.Text = chuyenNganh
        lblMaSo.Text = MaSo
        lblKhoaHoc.Text = khoaHoc
        lbl_chuc_danh_1.Text = ReportModel.Tieu_de_chuc_danh1
        lbl_chuc_danh_2.Text = ReportModel.Tieu_de_chuc_danh2
        lbl_chuc_danh_3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ky3.Text = ReportModel.Tieu_de_nguoi_ki3

        ' Binding runs before DataSource is set. An empty dt makes Rows(0) throw inside it.
        Binding(dt)
        DataSource = dt

    End Sub

    Private Sub Binding(ByVal dt As DataTable)
        subData.Columns.Add("Ho_ten", GetType(String))
        subData.Columns.Add("Co_quan_cong_tac", GetType(String))
        subData.Columns.Add("Trach_nhiem_cong_dong", GetType(String))

        Dim newRow As DataRow = subData.NewRow
        newRow("Ho_ten") = dt.Rows(0)("Ho_ten_chu_tich")
        newRow("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_chu_tich")
        newRow("Trach_nhiem_cong_dong") = "Chủ tịch"
        subData.Rows.Add(newRow)

        Dim newRow1 As DataRow = subData.NewRow
        newRow1("Ho_ten") = dt.Rows(0)("Ho_ten_phan_bien1")
        newRow1("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_phan_bien1")
        newRow1("Trach_nhiem_cong_dong") = "Phản biện 1"
        subData.Rows.Add(newRow1)

        Dim newRow2 As DataRow = subData.NewRow
        newRow2("Ho_ten") = dt.Rows(0)("Ho_ten_phan_bien2")
        newRow2("Co_quan_cong_tac") = dt.Rows(0)("Don_vi_phan_bien2")
        newRow2("Trach_nhiem_cong_dong") = "Phản biện 2"
        subData.Rows.Add(newRow2)
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Printing.PrintEventArgs)

    End Sub
End Class
End Namespace
