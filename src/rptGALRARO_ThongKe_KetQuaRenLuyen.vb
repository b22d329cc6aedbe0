' Builds a printable statistics report: the constructor fills the header and signature labels from
' caller strings, a fixed title and the date text from GetReportDate. Binding then ties each row
' control and each Tong_ control to a column of the report's DataSource. Binding reads
' Me.DataSource when it runs, so the data source must be assigned before calling it.
Namespace TorvoLor
Public Class rptGALRARO_ThongKe_KetQuaRenLuyen

    Public Sub New(ByVal Tieu_de_ten_bo As String, ByVal Tieu_de_ten_truong As String, ByVal Tieu_de_he_khoa As String,
                   ByVal Tieu_de_noi_ky As String, ByVal Tieu_de_chuc_danh1 As String, ByVal Tieu_de_chuc_danh3 As String,
                   ByVal Tieu_de_nguoi_ky1 As String, ByVal Tieu_de_nguoi_ky3 As String)
        InitializeComponent()

        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong

        Me.Tieu_de_trang_in.Text = "THỐNG KÊ KẾT QUẢ RÈN LUYỆN CỦA HỌC SINH, SINH VIÊN"
        Me.Tieu_de_thoi_gian.Text = "Tính đến " & Replace(GetReportDate(), ",", "")
        Me.Tieu_de_he_khoa.Text = Tieu_de_he_khoa

        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        Me.Tieu_de_ngay_ky.Text = GetReportDate()
        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3

        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3
    End Sub

    Public Sub Binding()
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        TongSV_nganh.DataBindings.Add("Text", Me.DataSource, "TongSV_nganh")
        TongSV_XS.DataBindings.Add("Text", Me.DataSource, "TongSV_XS")
        TongSV_Gioi.DataBindings.Add("Text", Me.DataSource, "TongSV_Gioi")
        TongSV_Kha.DataBindings.Add("Text", Me.DataSource, "TongSV_Kha")
        TongSV_TBK.DataBindings.Add("Text", Me.DataSource, "TongSV_TBK")
        TongSV_TB.DataBindings.Add("Text", Me.DataSource, "TongSV_TB")
        TongSV_Yeu.DataBindings.Add("Text", Me.DataSource, "TongSV_Yeu")
        TongSV_Kem.DataBindings.Add("Text", Me.DataSource, "TongSV_Kem")


        ' These Tong_ controls bind the same field names as the row controls above, so renaming a
        ' column means editing both lists.
        Tong_TongSV_nganh.DataBindings.Add("Text", Me.DataSource, "TongSV_nganh")
        Tong_TongSV_XS.DataBindings.Add("Text", Me.DataSource, "TongSV_XS")
        Tong_TongSV_Gioi.DataBindings.Add("Text", Me.DataSource, "TongSV_Gioi")
        Tong_TongSV_Kha.DataBindings.Add("Text", Me.DataSource, "TongSV_Kha")
        Tong_TongSV_TBK.DataBindings.Add("Text", Me.DataSource, "TongSV_TBK")
        Tong_TongSV_TB.DataBindings.Add("Text", Me.DataSource, "TongSV_TB")
        Tong_TongSV_Yeu.DataBindings.Add("Text", Me.DataSource, "TongSV_Yeu")
        Tong_TongSV_Kem.DataBindings.Add("Text", Me.DataSource, "TongSV_Kem")
    End Sub

End Class
End Namespace
