' Builds a printed report from a DataTable. The constructor fills the fixed header and signature
' captions from ReportModel, sets the table as DataSource, then calls Binding to tie each field
' control to a column. BeforePrint handlers reshape the bound text just before each control
' renders.
Namespace TorvoLor
Public Class rptIXLAVIO_PhuLucVanBangCuNhan_KyThuat

    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1

        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3

        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        ' The place caption and ReportModel.GetReportDate() are joined into one label with no
        ' separator added here.
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate()

        ' Must be set before Binding runs, because every DataBindings.Add call passes the current
        ' DataSource.
        DataSource = dt

        Binding()
    End Sub

    Private Sub Binding()
        ' The column names in brackets are written into the caption text itself rather than bound
        ' through DataBindings.Add.
        Tieu_de_chuyen_nganh.Text = "NGÀNH [Ten_nganh], CHUYÊN NGÀNH [Chuyen_nganh]"

        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' Dates print day first, so 5 September 2021 shows as 05/09/2021; Ngay_sinh uses the same
        ' format.
        Ngay_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Ten_bac_hoc.DataBindings.Add("Text", DataSource, "Ten_bac_hoc")
        Thoi_gian_dao_tao.DataBindings.Add("Text", DataSource, "ThoiGianDaoTao")

        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")

        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")

        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", DataSource, "Ngon_ngu_dao_tao")

        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")

        Ky_thu.DataBindings.Add("Text", DataSource, "Ky_thu")
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        So_tin_chi.DataBindings.Add("Text", DataSource, "So_tin_chi")

        ' The format keeps one decimal, so a value of 7.26 prints as 7.3.
        TBCHT10_CaoNhat.DataBindings.Add("Text", DataSource, "TBCMH_CaoNhat", "{0:n1}")
        DiemSo_CaoNhat.DataBindings.Add("Text", DataSource, "DiemSo_CaoNhat")
        DiemChu_CaoNhat.DataBindings.Add("Text", DataSource, "DiemChu_CaoNhat")

        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        ' The control names and column names differ here: TBCTL10 shows TBCHT10 and TBCTL shows
        ' TBCHT, each with two decimals.
        TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
        TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")

        Xep_loai_rl.DataBindings.Add("Text", DataSource, "Xep_loai_rl")
    End Sub
    Private Sub Tieu_de_chuyen_nganh_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Tieu_de_chuyen_nganh.BeforePrint
        Tieu_de_chuyen_nganh.Text = Tieu_de_chuyen_nganh.Text.ToUpper
    End Sub

    Private Sub Thoi_gian_dao_tao_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Thoi_gian_dao_tao.BeforePrint
        ' Adds the unit after the bound value, so 4 prints as "4 năm".
        Thoi_gian_dao_tao.Text = Thoi_gian_dao_tao.Text & " năm"
    End Sub

    Private Sub Ky_thu_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Ky_thu.BeforePrint
        ' CInt needs the bound text to be a whole number; "3" is passed to ReportModel.ToRoman as
        ' 3.
        Ky_thu.Text = ReportModel.ToRoman(CInt(Ky_thu.Text))
    End Sub

    Private Sub Xep_hang_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Xep_hang.BeforePrint
        ' Uppercases the bound text at print time; the same is done for Xep_loai_rl and the
        ' specialization caption.
        Xep_hang.Text = Xep_hang.Text.ToUpper
    End Sub

    Private Sub Xep_loai_rl_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Xep_loai_rl.BeforePrint
        Xep_loai_rl.Text = Xep_loai_rl.Text.ToUpper
    End Sub
End Class
End Namespace
