' Fills a printed report from the DataTable passed to the constructor. The constructor first
' copies the signer title and name from shared ReportModel values into labels, then sets the table
' as the data source and binds each label to one column.
Imports ESS.Report
Imports ESSConnect.Resources

Namespace TorvoLor
Public Class rptIXLAVIO_BanSaoBangTN
    Dim count As Integer = 0
    Dim sum_so_tc As Integer
    Dim sum_so_tiet_lt As Integer
    Dim sum_so_tiet_th_truong As Integer
    Dim sum_so_tiet_th_bv As Integer
    Dim sum_so_tiet_tong As Integer

    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Ten_chu_ky4.Text = ReportModel.Tieu_de_nguoi_ki4
        tieudeky.Text = "(" & ReportModel.Tieu_de_chuc_danh4 & " - " & ReportModel.Tieu_de_nguoi_ki4 & " đã ký)"
        ' The data source must be assigned before Binding runs, because every binding passes
        ' Me.DataSource as its source object.
        Me.DataSource = dt
        Binding()
    End Sub
    Private Sub Binding()
        HoTen.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' The format string prints the date as day/month/year, so 5 March 2001 appears as
        ' 05/03/2001.
        NgaySinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        GioiTinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        NoiSinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        NganhDaoTao.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        KhoaHoc.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        XepLoaiTN.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        HinhThucDT.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")

        QDTN.DataBindings.Add("Text", Me.DataSource, "So_QD")
        SoHieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")
    End Sub
End Class
End Namespace
