' Shows the rows of a DataTable in a report. The constructor stores the table as the report's data
' source and then binds the Text of each named control to one column of that table. Binding reads
' the DataSource property when it runs, so it relies on the constructor having set it first. Every
' column name it uses must exist in the table passed in.
Option Strict On
Option Explicit On
Namespace TorvoLor
Public Class rptGALRARO_SinhVienToanTruong_BcBo
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        ' This must come before Binding, which hands the current DataSource value to every binding
        ' it adds.
        Me.DataSource = dt
        Binding()
    End Sub
    Public Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The date shows as day/month/year. For example, 5 March 2001 prints as " 05/03/2001",
        ' with the leading space taken from the space after the colon.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0: dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        CMND.DataBindings.Add("Text", DataSource, "CMND")
        Email.DataBindings.Add("Text", DataSource, "Email")
        Dien_thoai_ca_nhan.DataBindings.Add("Text", DataSource, "Dienthoai_canhan")
        Quoc_tich.DataBindings.Add("Text", DataSource, "Quoc_tich")
        Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        Ton_giao.DataBindings.Add("Text", DataSource, "Ton_giao")
        Ten_tinh.DataBindings.Add("Text", DataSource, "Ten_tinh")
        ' Some controls read columns under different names, such as ten_huyen here and so_nha for
        ' Thon_xom. Renaming a column means changing this string, not the control.
        Ten_quan.DataBindings.Add("Text", DataSource, "ten_huyen")
        Ten_xa.DataBindings.Add("Text", DataSource, "Ten_xa")
        Thon_xom.DataBindings.Add("Text", DataSource, "so_nha")
        So_the_bao_hiem.DataBindings.Add("Text", DataSource, "Ma_so_bao_hiem")
        Loai_khuyet_tat.DataBindings.Add("Text", DataSource, "Loai_khuyet_tat")
        Nhom_hinh_thuc_dao_tao.DataBindings.Add("Text", DataSource, "nhom_hinh_thuc_dt")
        Hinh_thuc_dao_tao.DataBindings.Add("Text", DataSource, "hinh_thuc_dao_tao")
        Trang_thai_hoc.DataBindings.Add("Text", DataSource, "Trang_thai")
        Ngay_chuyen_tt.DataBindings.Add("Text", DataSource, "Ngay_chuyen_tt", "{0: dd/MM/yyyy}")
        Trinh_do_dt.DataBindings.Add("Text", DataSource, "ten_he")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Thoi_gian_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0: dd/MM/yyyy}")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Phan_loai_TN.DataBindings.Add("Text", DataSource, "Phan_loai_TN")
        Ho_ten_cha.DataBindings.Add("Text", DataSource, "Ho_ten_cha")
        Nghe_nghiep_cha.DataBindings.Add("Text", DataSource, "Nghe_nghiep_cha")
        Nam_sinh_cha.DataBindings.Add("Text", DataSource, "Namsinh_cha")
        Ho_ten_me.DataBindings.Add("Text", DataSource, "Ho_ten_me")
        Ho_ten_me.DataBindings.Add("Text", DataSource, "Ho_ten_me")
        Nghe_nghiep_me.DataBindings.Add("Text", DataSource, "Nghe_nghiep_me")
        Nam_sinh_me.DataBindings.Add("Text", DataSource, "Namsinh_me")
        ' Reads the nguoibaotin column rather than a column named after the control.
        Ho_ten_nguoi_giam_ho.DataBindings.Add("Text", DataSource, "nguoibaotin")
        Nghe_nghiep_nguoi_giam_ho.DataBindings.Add("Text", DataSource, "Nghe_nghiep_nguoi_giam_ho")
        Nam_sinh_nguoi_giam_ho.DataBindings.Add("Text", DataSource, "Nam_sinh_nguoi_giam_ho")
        Ma_he_thong.DataBindings.Add("Text", DataSource, "Ma_he_thong")
    End Sub
End Class
End Namespace
