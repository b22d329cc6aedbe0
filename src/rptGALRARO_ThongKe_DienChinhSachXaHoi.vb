' Builds a statistics report of students under social-policy categories. The constructor fills the
' fixed title and the header and signature captions, and Binding ties each detail field to a
' column of DataSource. Binding reads DataSource when it is called, so DataSource has to be
' assigned first.
Namespace TorvoLor
Public Class rptGALRARO_ThongKe_DienChinhSachXaHoi
    Public Sub New(ByVal Tieu_de_ten_bo As String,
                   ByVal Tieu_de_ten_truong As String,
                   ByVal Tieu_de_he_khoa As String,
                   ByVal Tieu_de_noi_ky As String,
                   ByVal Tieu_de_chuc_danh1 As String,
                   ByVal Tieu_de_chuc_danh3 As String,
                   ByVal Tieu_de_nguoi_ky1 As String,
                   ByVal Tieu_de_nguoi_ky3 As String)

        InitializeComponent()

        ' Each parameter has the same name as a label, so Me is needed to reach the label rather
        ' than the parameter.
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong

        Tieu_de_trang_in.Text = "BÁO CÁO SỐ LIỆU HỌC SINH, SINH VIÊN THUỘC DIỆN CHÍNH SÁCH XÃ HỘI"
        ' Every comma from GetReportDate is stripped for the "as of" line, while the signing date
        ' below keeps the text unchanged.
        Tieu_de_thoi_gian.Text = ("Tính đến " & Replace(GetReportDate(), ",", ""))
        Me.Tieu_de_he_khoa.Text = Tieu_de_he_khoa
        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        Tieu_de_ngay_ky.Text = GetReportDate()
        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3

    End Sub
    Public Sub Binding()
        ' Each field's Text follows the DataSource column of the same name.
        Ten_dt.DataBindings.Add("Text", DataSource, "Ten_dt")
        So_SV.DataBindings.Add("Text", DataSource, "So_SV")
        Nam.DataBindings.Add("Text", DataSource, "Nam")
        Nu.DataBindings.Add("Text", DataSource, "Nu")
        Kinh.DataBindings.Add("Text", DataSource, "Kinh")
        ThieuSo.DataBindings.Add("Text", DataSource, "ThieuSo")
        Khong.DataBindings.Add("Text", DataSource, "Khong")
        Co.DataBindings.Add("Text", DataSource, "Co")
        KV1.DataBindings.Add("Text", DataSource, "KV1")
        KV2.DataBindings.Add("Text", DataSource, "KV2")
        NT.DataBindings.Add("Text", DataSource, "NT")
        KV3.DataBindings.Add("Text", DataSource, "KV3")
        KK.DataBindings.Add("Text", DataSource, "KK")
    End Sub
End Class
End Namespace
