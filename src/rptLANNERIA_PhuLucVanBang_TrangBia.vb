' Fills a DevExpress report cover page from the first row of a main DataTable, formatting its
' dates as dd/MM/yyyy and printing "/" for some empty fields. A second table is kept in a field
' for a subreport that is shown only when that table has rows. BeforePrint handlers then adjust
' label text just before it prints.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptLANNERIA_PhuLucVanBang_TrangBia
    Private mdtMonKhongTinhDiem As DataTable


    Sub New(ByVal dtMain As DataTable, ByVal dtMonKhongTinhDiem As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' Only row 0 is read, so dtMain needs at least one row.
        Ho_ten.Text = (dtMain.Rows(0)("Ho_ten").ToString())
        'Sửa Ngày tháng sinh
        If dtMain.Rows(0)("Ngay_sinh").ToString() <> "" Then Ngay_sinh.Text = CDate(dtMain.Rows(0)("Ngay_sinh")).ToString("dd/MM/yyyy")
        Ten_nganh.Text = dtMain.Rows(0)("Ten_nganh").ToString
        Chuyen_nganh.Text = dtMain.Rows(0)("Chuyen_nganh").ToString
        'Sửa Ngày tháng nhập học
        If dtMain.Rows(0)("Ngay_nhap_hoc").ToString() <> "" Then Ngay_nhap_hoc.Text = CDate(dtMain.Rows(0)("Ngay_nhap_hoc")).ToString("dd/MM/yyyy")
        Ngon_ngu_dao_tao.Text = dtMain.Rows(0)("Ngon_ngu_dao_tao_cn").ToString
        Thoi_gian_dao_tao.Text = dtMain.Rows(0)("ThoiGianDaoTao").ToString & " năm"
        Ten_bac_hoc.Text = dtMain.Rows(0)("Ten_bac_hoc").ToString
        Loai_dao_tao.Text = dtMain.Rows(0)("Loai_dao_tao").ToString
        ' Empty text prints as "/", and IIf evaluates both branches.
        So_hieu.Text = IIf(dtMain.Rows(0)("So_Hieu").ToString.ToString = "", "/", dtMain.Rows(0)("So_Hieu").ToString.ToString)
        Ten_luan_van.Text = IIf(dtMain.Rows(0)("Ten_luan_van").ToString.Trim = "", "/", dtMain.Rows(0)("Ten_luan_van").ToString.Trim)
        '====================================Sub report
        mdtMonKhongTinhDiem = dtMonKhongTinhDiem
        ' With zero rows, the subreport keeps its designer visibility.
        If mdtMonKhongTinhDiem.Rows.Count > 0 Then
            XrSubreport1.Visible = True
        End If
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built from the stored table on each print pass.
        XrSubreport1.ReportSource = New rptBELTAREX_PhuLucVanBang_TrangBia_subMonKhongTinhDiem(mdtMonKhongTinhDiem)
    End Sub

    Private Sub Ho_ten_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        Ho_ten.Text = Ho_ten.Text.ToUpper
    End Sub

    Private Sub Chuyen_nganh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Chuyen_nganh.BeforePrint
        ' The trimmed texts are compared, so "IT" against " IT " prints "/".
        If Chuyen_nganh.Text.Trim = Ten_nganh.Text.Trim Then Chuyen_nganh.Text = "/"
    End Sub
End Class
End Namespace
