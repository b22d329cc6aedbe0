' Fills an English-language appendix report from a DataTable. The constructor stamps the
' signing-date caption, makes the table the data source, then binds each label to a column.
' BeforePrint handlers reshape the bound text just before it renders: uppercasing, appending a
' unit, or converting to Roman numerals.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptIXLAVIO_PhuLucVanBangCuNhan_KyThuat_ENG

    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        ' "MMMM" is formatted with the invariant culture, so the month name prints in English
        ' whatever the machine's locale.
        Tieu_de_ngay_ki.Text = "Danang, " & DateTime.Now.ToString("dd MMMM yyyy", System.Globalization.CultureInfo.InvariantCulture)
        DataSource = dt
        ' Each binding is added against the current DataSource, so this call must come after the
        ' assignment above.
        Binding()
    End Sub

    Private Sub Binding()
        ' The bracketed column names are filled in from the current row when the report prints,
        ' and the whole heading is uppercased before printing.
        Tieu_de_chuyen_nganh.Text = "MAJOR IN [Ten_nganh_En], SPECIALIZED IN [Chuyen_nganh_En]"
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten_En")
        ' Unlike the caption, this format passes no culture, so the month name follows the current
        ' culture.
        Ngay_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0:dd MMMM yyyy}")
        Thoi_gian_dao_tao.DataBindings.Add("Text", DataSource, "ThoiGianDaoTao")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh_En")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd MMMM yyyy}")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Loai_dao_tao_en.DataBindings.Add("Text", DataSource, "Loai_dao_tao_en")
        Chuyen_nganh_en.DataBindings.Add("Text", DataSource, "Chuyen_nganh_en")
        Ky_thu.DataBindings.Add("Text", DataSource, "Ky_thu")
        Ten_tieng_anh.DataBindings.Add("Text", DataSource, "Ten_tieng_anh")
        So_tin_chi.DataBindings.Add("Text", DataSource, "So_tin_chi")
        ' n2 keeps two decimals, so 7.456 prints as 7.46.
        TBCHT10_CaoNhat.DataBindings.Add("Text", DataSource, "TBCMH_CaoNhat", "{0:n2}")
        DiemSo_CaoNhat.DataBindings.Add("Text", DataSource, "DiemSo_CaoNhat")
        DiemChu_CaoNhat.DataBindings.Add("Text", DataSource, "DiemChu_CaoNhat")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
        TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang_en")
        Xep_loai_rl.DataBindings.Add("Text", DataSource, "Xep_loai_en")
    End Sub

    Private Sub Tieu_de_chuyen_nganh_BeforePrint(sender As Object, e As PrintEventArgs) Handles Tieu_de_chuyen_nganh.BeforePrint
        Tieu_de_chuyen_nganh.Text = Tieu_de_chuyen_nganh.Text.ToUpper
    End Sub

    Private Sub Thoi_gian_dao_tao_BeforePrint(sender As Object, e As PrintEventArgs) Handles Thoi_gian_dao_tao.BeforePrint
        ' Appends to whatever was bound, so "4" prints as "4 years" and an empty value prints as "
        ' years".
        Thoi_gian_dao_tao.Text = Thoi_gian_dao_tao.Text + " years"
    End Sub

    Private Sub Ky_thu_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ky_thu.BeforePrint
        ' CInt needs numeric text, so an empty or non-numeric Ky_thu value throws before
        ' ReportModel.ToRoman runs.
        Ky_thu.Text = ReportModel.ToRoman(CInt(Ky_thu.Text))
    End Sub

    Private Sub Xep_hang_BeforePrint(sender As Object, e As PrintEventArgs) Handles Xep_hang.BeforePrint
        Xep_hang.Text = Xep_hang.Text.ToUpper
    End Sub

    Private Sub Xep_loai_rl_BeforePrint(sender As Object, e As PrintEventArgs) Handles Xep_loai_rl.BeforePrint
        Xep_loai_rl.Text = Xep_loai_rl.Text.ToUpper
    End Sub

End Class
End Namespace
