' Fills a DevExpress report with one record per row of a DataTable the caller passes in. The
' constructor builds the designer controls, makes the table the report's data source, and then
' binds each label's Text to one column by name. Most columns are shown as they are. Date columns
' go through a day/month/year format string. Column names are given as plain strings, so the
' labels take their values only from columns in the caller's table that have exactly these names.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace TorvoLor
Partial Public Class rptGALRARO_BaoCaoNhanHocTheoKhoa
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' The table is stored as the report's DataSource, and Binding reads it back through that
    ''' property rather than taking it as a parameter.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()
        ' Binding builds every binding against Me.DataSource, so this assignment has to happen
        ' before the call below.
        Me.DataSource = dt
        ' This must run after InitializeComponent, because the labels it binds are created by the
        ' designer code.
        Me.Binding()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Each line ties the Text of one designer label to a named column of the data source. Most
    ''' labels share their column's name, and the two that don't are noted below. The method is
    ''' public, but the constructor already calls it once.
    ''' </summary>
    Public Sub Binding()
        Me.Dot_xet.DataBindings.Add("Text", Me.DataSource, "Dot_xet")
        Me.Phuong_thuc.DataBindings.Add("Text", Me.DataSource, "Phuong_thuc")
        Me.So_bao_danh.DataBindings.Add("Text", Me.DataSource, "So_bao_danh")
        Me.CMND.DataBindings.Add("Text", Me.DataSource, "CMND")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' In the composite format, the part after the colon is " dd/MM/yyyy", space included. The
        ' date therefore prints as a two-digit day, a two-digit month and a four-digit year, with
        ' a leading space. All the other date columns use the same string.
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0: dd/MM/yyyy}")
        Me.Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Me.Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Me.Dan_toc_khac.DataBindings.Add("Text", Me.DataSource, "Dan_toc_khac")
        Me.Quoc_tich.DataBindings.Add("Text", Me.DataSource, "Quoc_tich")
        Me.DienThoai_CaNhan.DataBindings.Add("Text", Me.DataSource, "DienThoai_CaNhan")
        Me.Email.DataBindings.Add("Text", Me.DataSource, "Email")
        Me.Ma_tinh.DataBindings.Add("Text", Me.DataSource, "Ma_tinh")
        Me.Ma_quan.DataBindings.Add("Text", Me.DataSource, "Ma_quan")
        Me.Ma_tinh_lop_12.DataBindings.Add("Text", Me.DataSource, "Ma_tinh_lop_12")
        Me.Ma_truong_lop_12.DataBindings.Add("Text", Me.DataSource, "Ma_truong_lop_12")
        ' The label and column names differ here: this label's text comes from the TruongTHPT
        ' column.
        Me.Ten_truong_lop_12.DataBindings.Add("Text", Me.DataSource, "TruongTHPT")
        Me.Khu_vuc_uu_tien.DataBindings.Add("Text", Me.DataSource, "Khu_vuc_uu_tien")
        Me.Doi_tuong_uu_tien.DataBindings.Add("Text", Me.DataSource, "Doi_tuong_uu_tien")
        Me.Ma_truong_DH.DataBindings.Add("Text", Me.DataSource, "Ma_truong_DH")
        Me.Ma_nganh.DataBindings.Add("Text", Me.DataSource, "Ma_nganh")
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.So_qd_mo_nganh.DataBindings.Add("Text", Me.DataSource, "So_qd_mo_nganh")
        Me.Ngay_ban_hanh.DataBindings.Add("Text", Me.DataSource, "Ngay_ban_hanh", "{0: dd/MM/yyyy}")
        Me.So_qd_cho_phep_dt.DataBindings.Add("Text", Me.DataSource, "So_qd_cho_phep_dt")
        Me.Ngay_qd_ban_hanh.DataBindings.Add("Text", Me.DataSource, "Ngay_qd_ban_hanh", "{0: dd/MM/yyyy}")
        Me.So_qd_lien_ket.DataBindings.Add("Text", Me.DataSource, "So_qd_lien_ket")
        Me.Ngay_qd_lien_ket.DataBindings.Add("Text", Me.DataSource, "Ngay_qd_lien_ket", "{0: dd/MM/yyyy}")
        Me.Ma_nganh_chuan.DataBindings.Add("Text", Me.DataSource, "Ma_nganh_chuan")
        Me.Ma_to_hop.DataBindings.Add("Text", Me.DataSource, "Ma_to_hop")
        Me.Mon_xet_tuyen.DataBindings.Add("Text", Me.DataSource, "Mon_xet_tuyen")
        Me.Diem_xet_tuyen.DataBindings.Add("Text", Me.DataSource, "Diem_xet_tuyen")
        Me.Muc_diem_trung_tuyen.DataBindings.Add("Text", Me.DataSource, "Muc_diem_trung_tuyen")
        Me.Muc_tieu_chi_phu.DataBindings.Add("Text", Me.DataSource, "Muc_tieu_chi_phu")
        Me.Thang_diem.DataBindings.Add("Text", Me.DataSource, "Thang_diem")
        Me.Nam_tot_nghiep.DataBindings.Add("Text", Me.DataSource, "Nam_tot_nghiep")
        Me.Diem_nang_khieu_1.DataBindings.Add("Text", Me.DataSource, "Diem_nang_khieu_1")
        Me.Diem_nang_khieu_2.DataBindings.Add("Text", Me.DataSource, "Diem_nang_khieu_2")
        Me.Hoc_luc_lop.DataBindings.Add("Text", Me.DataSource, "Hoc_luc_lop")
        Me.Hanh_kiem_12.DataBindings.Add("Text", Me.DataSource, "Hanh_kiem_12")
        Me.Thang_dot_nhap.DataBindings.Add("Text", Me.DataSource, "Thang_dot_nhap")
        ' Ngay_nhap is formatted the same way as the other dates, so it also prints with a leading
        ' space.
        Me.Ngay_nhap.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap", "{0: dd/MM/yyyy}")
        Me.Ma_vach.DataBindings.Add("Text", Me.DataSource, "Ma_vach")
        Me.Hinh_thuc_dt.DataBindings.Add("Text", Me.DataSource, "Hinh_thuc_dt")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        ' Here too the column read is Ten_lop, not a column named after the label.
        Me.Lop_sinh_vien.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.ten_nguoi_nhap.DataBindings.Add("Text", Me.DataSource, "ten_nguoi_nhap")
        Me.Dien_thoai_nguoi_nhap.DataBindings.Add("Text", Me.DataSource, "Dien_thoai_nguoi_nhap")
        Me.Email_nguoi_nhap.DataBindings.Add("Text", Me.DataSource, "Email_nguoi_nhap")
        Me.So_qd_trung_tuyen.DataBindings.Add("Text", Me.DataSource, "So_qd_trung_tuyen")
        ' This is the last date field and uses the same format string as the earlier dates.
        Me.Ngay_ky_qd_trung_tuyen.DataBindings.Add("Text", Me.DataSource, "Ngay_ky_qd_trung_tuyen", "{0: dd/MM/yyyy}")
        Me.Dia_diem_dt.DataBindings.Add("Text", Me.DataSource, "Dia_diem_dt")
        Me.Ghi_chu.DataBindings.Add("Text", Me.DataSource, "Ghi_chu")
    End Sub
End Class
End Namespace
