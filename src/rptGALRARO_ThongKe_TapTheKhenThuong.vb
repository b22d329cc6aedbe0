' Builds a printed statistics report of groups that received commendations. The constructor fills
' the header, date and signature labels from its arguments and GetReportDate. Binding then links
' the detail and total controls to columns of DataSource. Binding reads Me.DataSource when it
' runs, so DataSource must be assigned before Binding is called.
Namespace TorvoLor
Public Class rptGALRARO_ThongKe_TapTheKhenThuong
    Public Sub New(Tieu_de_ten_bo As String, Tieu_de_ten_truong As String, Tieu_de_he_khoa As String,
                   Tieu_de_noi_ky As String, Tieu_de_chuc_danh1 As String, Tieu_de_chuc_danh3 As String,
                   Tieu_de_nguoi_ky1 As String, Tieu_de_nguoi_ky3 As String)

        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        Me.Tieu_de_trang_in.Text = "THỐNG KÊ TẬP THỂ ĐƯỢC KHEN THƯỞNG"
        Me.Tieu_de_thoi_gian.Text = "Tính đến " + Replace(GetReportDate(), ",", "")
        Me.Tieu_de_he_khoa.Text = Tieu_de_he_khoa
        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        Me.Tieu_de_ngay_ky.Text = GetReportDate()
        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3

    End Sub

    Public Sub Binding()
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.TongSV_Lop.DataBindings.Add("Text", Me.DataSource, "TongSV_lop")


        ' Each reason label binds to the column with its own name.
        Me.LyDo_CTruong.DataBindings.Add("Text", Me.DataSource, "LyDo_CTruong")
        Me.LyDo_CBo.DataBindings.Add("Text", Me.DataSource, "LyDo_CBo")
        Me.LyDo_CQuanHuyen.DataBindings.Add("Text", Me.DataSource, "LyDo_CQuanHuyen")
        Me.LyDo_CThanhPho.DataBindings.Add("Text", Me.DataSource, "LyDo_CThanhPho")
        Me.LyDo_CQuocGia.DataBindings.Add("Text", Me.DataSource, "LyDo_CQuocGia")
        Me.LyDo_CQuocGiaTCNN.DataBindings.Add("Text", Me.DataSource, "LyDo_CQuocGiaTCNN")


        Me.Tong_TongSV_Lop.DataBindings.Add("Text", Me.DataSource, "TongSV_lop")

    End Sub

End Class
End Namespace
