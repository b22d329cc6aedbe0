' Builds a DevExpress transcript report for one student from two tables. The constructor fills the
' header labels from ReportModel and the thesis and committee labels from the first row of
' dtLuanAn. It then makes dt the report's data source, binds the detail fields to its columns, and
' attaches an English subreport built from the same two tables.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptBangDiemCaNhan_ThacSy
    Sub New(ByVal dt As DataTable, ByVal dtLuanAn As DataTable)
        InitializeComponent()

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Ngay_ky.Text = ReportModel.Tieu_de_noi_ki + ReportModel.GetReportDate

        ' Only the first row is read. If the table is empty, these labels keep whatever text the
        ' designer gave them.
        If dtLuanAn.Rows.Count > 0 Then
            Ten_luan_an_VN.Text = dtLuanAn.Rows(0).Item("Ten_luan_an_VN").ToString

            Ho_ten_chu_tich.Text = dtLuanAn.Rows(0).Item("Ho_ten_chu_tich").ToString
            Ho_ten_thu_ky.Text = dtLuanAn.Rows(0).Item("Ho_ten_thu_ky").ToString
            Ho_ten_phan_bien1.Text = dtLuanAn.Rows(0).Item("Ho_ten_phan_bien1").ToString
            Ho_ten_phan_bien2.Text = dtLuanAn.Rows(0).Item("Ho_ten_phan_bien2").ToString
            Ho_ten_uy_vien1.Text = dtLuanAn.Rows(0).Item("Ho_ten_uy_vien1").ToString
        End If

        ' Binding passes DataSource to every binding it adds, so this assignment has to come
        ' before that call.
        Me.DataSource = dt

        Binding()

        Binding_EN(dt, dtLuanAn)
    End Sub

    Private Sub Binding()

        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The format string gives day/month/year, so 5 March 1990 prints as 05/03/1990.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        Ma_chuyen_nganh.DataBindings.Add("Text", DataSource, "Ma_chuyen_nganh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        ' Some control names differ from their columns: Noi_sinh shows Ten_tinh, TBCHT10 shows
        ' TBCTL10 and TBCHT4 shows TBCTLT4.
        Noi_sinh.DataBindings.Add("Text", DataSource, "Ten_tinh")
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Khoa_hoc")

        So_TC_Tichluy.DataBindings.Add("Text", DataSource, "So_TC_Tichluy")
        TBCHT10.DataBindings.Add("Text", DataSource, "TBCTL10")
        TBCHT4.DataBindings.Add("Text", DataSource, "TBCTLT4")

        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        ' The credits label is fed from the So_hoc_trinh column.
        So_tin_chi.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        TBCMH_l1.DataBindings.Add("Text", DataSource, "TBCMH_l1")
        Diem_so_l1.DataBindings.Add("Text", DataSource, "Diem_so_l1")
        Diem_chu_l1.DataBindings.Add("Text", DataSource, "Diem_chu_l1")

        TBCMH_l2.DataBindings.Add("Text", DataSource, "TBCMH_l2")
        Diem_so_l2.DataBindings.Add("Text", DataSource, "Diem_so_l2")
        Diem_chu_l2.DataBindings.Add("Text", DataSource, "Diem_chu_l2")

    End Sub
    Private Sub Binding_EN(ByVal dt As DataTable, ByVal dtLuanAn As DataTable)
        ' The subreport receives the same table objects, so it reads the same data as this report.
        Dim subRpt As New rptBangDiemCaNhan_ThacSy_ENG(dt, dtLuanAn)
        XrSubreport1.ReportSource = subRpt
    End Sub
End Class
End Namespace
