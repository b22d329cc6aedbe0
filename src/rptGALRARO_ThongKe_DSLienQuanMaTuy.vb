' Builds a DevExpress report listing students tied to drug-related cases. The constructor fills
' the header and signature labels from the caller's strings, plus a fixed title and a date from
' GetReportDate. Binding then ties each detail cell to the data field of the same name. DataSource
' must be set before Binding is called, because the binding reads it at that moment.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptGALRARO_ThongKe_DSLienQuanMaTuy

    Public Sub New(ByVal Tieu_de_ten_bo As String, ByVal Tieu_de_ten_truong As String, ByVal Tieu_de_he_khoa As String, ByVal Tieu_de_noi_ky As String, ByVal Tieu_de_chuc_danh1 As String, ByVal Tieu_de_chuc_danh3 As String, ByVal Tieu_de_nguoi_ky1 As String, ByVal Tieu_de_nguoi_ky3 As String)
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        Me.Tieu_de_trang_in.Text = "DANH SÁCH HỌC SINH, SINH VIÊN LIÊN QUAN ĐẾN TỆ NẠN MA TÚY"
        ' Commas are removed only in this "as of" line, so a returned "a, b" shows as "a b". The
        ' signature date on the next use keeps GetReportDate's text unchanged.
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
        ' Every binding captures the DataSource that is current at this call.
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' The format shows a date of 5 March 2001 as "05/03/2001".
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        SDMT.DataBindings.Add("Text", Me.DataSource, "SDMT")
        TTMT.DataBindings.Add("Text", Me.DataSource, "TTMT")
        BBMT.DataBindings.Add("Text", Me.DataSource, "BBMT")
        NghiHoc_CaiNghien.DataBindings.Add("Text", Me.DataSource, "NghiHoc_CaiNghien")
        Dinh_Chi.DataBindings.Add("Text", Me.DataSource, "Dinh_Chi")
        Thoi_Hoc.DataBindings.Add("Text", Me.DataSource, "Thoi_Hoc")
        TruyCuu_HinhSu.DataBindings.Add("Text", Me.DataSource, "TruyCuu_HinhSu")
        Ngay_xu_ly.DataBindings.Add("Text", Me.DataSource, "Ngay_xu_ly", "{0:dd/MM/yyyy}")
    End Sub
End Class
End Namespace
