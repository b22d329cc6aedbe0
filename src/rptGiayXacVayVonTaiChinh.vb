' A report that takes a DataTable as its data source, fills header labels from shared ReportModel
' values, and then binds each detail label's Text to a column. The constructor's order matters,
' because Binding uses whatever DataSource holds when it runs.
Imports ESS.Bussines

Namespace TorvoLor
Public Class rptGiayXacVayVonTaiChinh
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' The Tieu_de_noi_ki text runs straight into the GetReportDate result, with no separator
        ' added.
        Tieu_de_ngay.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate()
        Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2

        ' This runs after DataSource is assigned, so each binding attaches to the table passed in.
        Binding()
    End Sub

    Public Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The same column feeds two labels, so the name prints twice.
        Ho_ten_2.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' This pattern prints a date of 5 September 2001 as 05/09/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        CMND.DataBindings.Add("Text", DataSource, "CMND")
        Noi_cap.DataBindings.Add("Text", DataSource, "Noi_cap")
        Ngay_cap.DataBindings.Add("Text", DataSource, "Ngay_cap", "{0:dd/MM/yyyy}")
        ' Two label names differ from their columns: Ten_nganh feeds Chuyen_nganh, and Nien_khoa
        ' feeds Khoa_hoc.
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Nien_khoa")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ten_khoa.DataBindings.Add("Text", DataSource, "Ten_khoa")
        Ngay_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Thoi_gian_hoc_tap.DataBindings.Add("Text", DataSource, "Thoi_gian_hoc_tap")
        ' No format string is given, so the fee shows in its default text form.
        So_tien_hoc_phi.DataBindings.Add("Text", DataSource, "So_tien_hoc_phi")
        Thoi_gian_ra_truong.DataBindings.Add("Text", DataSource, "Thoi_gian_ra_truong")

    End Sub


End Class
End Namespace
