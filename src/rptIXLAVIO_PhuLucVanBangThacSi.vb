' Fills a report form from two tables. The constructor copies header titles from ReportModel and
' single-value fields from row 0 of dtMain, then makes dtMain the report's data source so the
' bound detail controls repeat once per row. The second table is kept and passed to a subreport
' that is built just before it prints.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_PhuLucVanBangThacSi
    ''' <summary>
    ''' Holds the second table until XrSubreport1's BeforePrint builds the subreport from it.
    ''' </summary>
    Dim mdtLuanVan As DataTable
    Sub New(dtMain As DataTable, dtLuanAn As DataTable)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        ' The date parts are not zero-padded, so 5 March gives "ngày 5 tháng 3".
        Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year

        ' Every header field reads row 0, so dtMain needs at least one row or these lines throw.
        Ho_ten.Text = dtMain.Rows(0)("Ho_ten").ToString
        ' Unlike Ngay_nhap_hoc below, this value is not checked with IsDate, so a non-date value
        ' throws here.
        Ngay_sinh.Text = FormatDateTime(CDate(dtMain.Rows(0)("Ngay_sinh")), DateFormat.ShortDate)
        Gioi_tinh.Text = dtMain.Rows(0)("Gioi_tinh").ToString
        Ma_nganh.Text = dtMain.Rows(0)("Ma_nganh").ToString
        Ten_nganh.Text = dtMain.Rows(0)("Ten_nganh").ToString
        If IsDate(dtMain.Rows(0)("Ngay_nhap_hoc")) Then
            Ngay_nhap_hoc.Text = FormatDateTime(CDate(dtMain.Rows(0)("Ngay_nhap_hoc")), DateFormat.ShortDate)
        Else
            Ngay_nhap_hoc.Text = ""
        End If

        Ma_sv.Text = dtMain.Rows(0)("Ma_sv").ToString
        Loai_hinh_dao_tao.Text = dtMain.Rows(0)("Loai_dao_tao").ToString
        Ngon_ngu_dao_tao.Text = dtMain.Rows(0)("Ngon_ngu_dao_tao").ToString
        Nien_khoa.Text = dtMain.Rows(0)("Nien_khoa").ToString

        mdtLuanVan = dtLuanAn

        ' With an empty second table, Ten_de_tai keeps its designer text.
        If dtLuanAn.Rows.Count > 0 Then
            Ten_de_tai.Text = dtLuanAn.Rows(0)("Ten_de_tai").ToString
        End If
        TBCHT4.Text = String.Format("{0:n2}", dtMain.Rows(0)("TBCHT"))
        TBCHT10.Text = String.Format("{0:n2}", dtMain.Rows(0)("TBCHT10"))
        So_tin_chi_tl.Text = dtMain.Rows(0)("So_tin_chi_tl").ToString

        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ky3.Text = ReportModel.Tieu_de_nguoi_ki4

        ' Binding reads Me.DataSource, so the data source must be set first.
        Me.DataSource = dtMain
        Binding()
    End Sub
    Private Sub Binding()
        Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")
        ' Only this binding has a format; {0:n1} shows 7.25 as "7.3".
        TBCMH_Lan1.DataBindings.Add("Text", Me.DataSource, "TBCMH_Lan1", "{0:n1}")
        DiemSo_Lan1.DataBindings.Add("Text", Me.DataSource, "DiemSo_Lan1")
        DiemChu_Lan1.DataBindings.Add("Text", Me.DataSource, "DiemChu_Lan1")

        TBCMH_CaoNhat.DataBindings.Add("Text", Me.DataSource, "TBCMH_CaoNhat")
        DiemSo_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemSo_CaoNhat")
        DiemChu_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemChu_CaoNhat")
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport instance is built on each print pass.
        Dim report As New rptIXLAVIO_PhuLucVanBangThacSi_sub(mdtLuanVan)
        XrSubreport1.ReportSource = report
    End Sub
End Class
End Namespace
