' Builds a printable list of returned documents per student. The constructor fills the header and
' signature labels from its arguments, and Binding later ties the detail controls to the report's
' data source.
Namespace TorvoLor
Public Class rptGALRARO_DSSV_GiayToTra

    Public Sub New(Tieu_de_ten_bo As String, Tieu_de_ten_truong As String,
                   Tieu_de_noi_ky As String,
                   Tieu_de_chuc_danh1 As String, Tieu_de_chuc_danh3 As String,
                   Tieu_de_nguoi_ky1 As String, Tieu_de_nguoi_ky3 As String)
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        ' The page title is fixed here rather than passed in like the other header texts.
        Me.Tieu_de_trang_in.Text = "DANH SÁCH GIẤY TỜ TRẢ"

        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        Me.Tieu_de_ngay_ky.Text = GetReportDate()

        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3

        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3
    End Sub


    Public Sub Binding()
        ' Each binding captures Me.DataSource as it is when Binding runs, so the data source must
        ' be assigned before this method is called.
        Ten_giay_to.DataBindings.Add("Text", Me.DataSource, "Ten_giay_to")
        Ngay_tra.DataBindings.Add("Text", Me.DataSource, "Ngay_tra", "{0:dd/MM/yyyy}")
        ' The Da_tra control displays the Da_tra1 column, not a column named Da_tra.
        Da_tra.DataBindings.Add("Text", Me.DataSource, "Da_tra1")
        Ghi_chu_tra.DataBindings.Add("Text", Me.DataSource, "Ghi_chu_tra")

        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
    End Sub
End Class
End Namespace
