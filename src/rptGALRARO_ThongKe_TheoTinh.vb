' Builds a DevExpress report of student counts by province: the constructor fills the header and
' signature labels from its arguments, a fixed title and the report date, and Binding ties the
' detail and total cells to the DataSource columns Ten_tinh, Tong_so, Tong_nam and Tong_nu,
' reading DataSource when called.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptGALRARO_ThongKe_TheoTinh

    Public Sub New(ByVal Tieu_de_ten_bo As String, _
                   ByVal Tieu_de_ten_truong As String, _
                   ByVal Tieu_de_he_khoa As String, _
                   ByVal Tieu_de_noi_ky As String, _
                   ByVal Tieu_de_chuc_danh1 As String, _
                   ByVal Tieu_de_chuc_danh3 As String, _
                   ByVal Tieu_de_nguoi_ky1 As String, _
                   ByVal Tieu_de_nguoi_ky3 As String)
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        Me.Tieu_de_trang_in.Text = "BÁO CÁO SỐ LIỆU HỌC SINH, SINH VIÊN TỈNH THÀNH"
        ' Commas are stripped here only; the signing date below uses the same date string
        ' unchanged.
        Me.Tieu_de_thoi_gian.Text = "Tính đến " + Replace(GetReportDate(), ",", "")
        Me.Tieu_de_he_khoa.Text = Tieu_de_he_khoa
        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        Me.Tieu_de_ngay_ky.Text = GetReportDate()
        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3
    End Sub

    Sub Binding()
        Me.Ten_tinh.DataBindings.Add("Text", DataSource, "Ten_tinh")
        Me.Tong_so.DataBindings.Add("Text", DataSource, "Tong_so")
        Me.Tong_nam.DataBindings.Add("Text", DataSource, "Tong_nam")
        Me.Tong_nu.DataBindings.Add("Text", DataSource, "Tong_nu")

        ' The total cells bind to the same columns as the detail cells, and no summing happens in
        ' this code.
        Me.Tong_Tong_so.DataBindings.Add("Text", DataSource, "Tong_so")
        Me.Tong_Tong_nam.DataBindings.Add("Text", DataSource, "Tong_nam")
        Me.Tong_Tong_nu.DataBindings.Add("Text", DataSource, "Tong_nu")
    End Sub

End Class
End Namespace
