' Builds a DevExpress report that fills header and signer labels from ReportModel, binds per-row
' detail fields to the main table, and shows the second table in a subreport. The constructor must
' assign DataSource before calling Binding, because every binding is created against DataSource.
' The second table is kept in a field until the subreport's BeforePrint event hands it to a new
' subreport.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptPELRINO_PhuLucVanBang
    Dim mdtSub As DataTable
    Public Sub New(dt As DataTable, dtSub As DataTable, dtBaoCao As DataTable)
        InitializeComponent()

        ' Only months 1 and 2 get two digits ("D2"), so February prints as "02" while November
        ' stays "11"; this current-date text is the fallback.
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + Date.Now.ToString("dd") + " tháng " & Now.Month.ToString(IIf(Now.Month <= 2, "D2", "")) & " năm " & Date.Now.ToString("yyyy")
        ' Only the first row's Ngay_in is used, and only if it parses as a date; an empty table or
        ' an unparseable value keeps today's date.
        If dtBaoCao.Rows.Count > 0 Then
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString) Then
                Dim Ngay_in As Date = CDate(dtBaoCao.Rows(0)("Ngay_in").ToString)
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + Ngay_in.ToString("dd") + " tháng " & Ngay_in.Month.ToString(IIf(Ngay_in.Month <= 2, "D2", "")) & " năm " & Ngay_in.ToString("yyyy")
            End If
        End If

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1

        Me.DataSource = dt
        mdtSub = dtSub
        Call Binding()
    End Sub
    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        Ten_bac_hoc.DataBindings.Add("Text", DataSource, "Ten_bac_hoc")

        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Ngay_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", DataSource, "Ngon_ngu_dao_tao")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")
        Ten_luan_van.DataBindings.Add("Text", DataSource, "Ten_luan_van")
        ' The TBCTL10 label shows the TBCHT10 column to two decimals, so 3.456 prints as 3.46.
        TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
        TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")

    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A fresh subreport instance is built from the stored table each time this event fires.
        Dim rpt As New rptPELRINO_PhuLucVanBang_sub(mdtSub)
        XrSubreport1.ReportSource = rpt
    End Sub
End Class
End Namespace
