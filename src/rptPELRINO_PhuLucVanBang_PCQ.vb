' Prints one student's diploma appendix as a DevExpress report. The constructor fills the header
' and signer labels from ReportModel and builds the signing-date line. It then binds the first
' table to the detail labels and keeps the second table for the subreport. That subreport is
' rebuilt from the stored table on every print, and a shared handler upper-cases many labels just
' before they print.
Imports ESS.Bussines

Namespace TorvoLor
Public Class rptPELRINO_PhuLucVanBang_PCQ

    Private mdtSub As DataTable

    Public Sub New(ByVal dt As DataTable, ByVal dtSub As DataTable, ByVal dtBaoCao As DataTable)
        InitializeComponent()
        ' Today's date is the default. Only months 1 and 2 get the "D2" format, so January prints
        ' "01" while November prints "11" and March prints "3". The day always has two digits.
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & DateTime.Now.ToString("dd") & " tháng " & Now.Month.ToString(IIf(Now.Month <= 2, "D2", "")) & " năm " & DateTime.Now.ToString("yyyy")
        ' Only the first row's Ngay_in is read. An empty table or an unparseable value leaves
        ' today's date from the line above.
        If dtBaoCao.Rows.Count > 0 Then
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString) Then
                ' The string is converted to a Date implicitly, using the current culture.
                Dim dt_tmp As Date = dtBaoCao.Rows(0)("Ngay_in").ToString
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & dt_tmp.ToString("dd") & " tháng " & dt_tmp.Month.ToString(IIf(dt_tmp.Month <= 2, "D2", "")) & " năm " & dt_tmp.ToString("yyyy")
            End If
        End If
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        ' DataSource must be set before Binding runs, because every binding there reads
        ' Me.DataSource.
        Me.DataSource = dt
        Me.mdtSub = dtSub
        Binding()
    End Sub

    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")

        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        ' Dates print as day/month/year, for example 05/09/2001.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")

        Ngay_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", Me.DataSource, "Ngon_ngu_dao_tao")

        So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")

        Ten_luan_van.DataBindings.Add("Text", Me.DataSource, "Ten_luan_van")
        ' The TBCTL10 label shows column TBCHT10. The format "{0:n2}" rounds to two decimals, so
        ' 7.456 prints as 7.46.
        Me.TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
        Me.TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' Each print pass wraps the same stored mdtSub in a new subreport instance.
        Dim sub_reports As New rptPELRINO_PhuLucVanBang_sub(mdtSub)
        XrSubreport1.ReportSource = sub_reports
    End Sub

    Private Sub XrLabel7_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel7.BeforePrint, XrLabel6.BeforePrint, XrLabel5.BeforePrint, XrLabel4.BeforePrint, XrLabel15.BeforePrint, XrLabel14.BeforePrint, XrLabel13.BeforePrint, XrLabel12.BeforePrint, Ho_ten.BeforePrint, XrLabel38.BeforePrint, XrLabel33.BeforePrint, XrLabel32.BeforePrint, XrLabel25.BeforePrint, XrLabel21.BeforePrint, XrLabel20.BeforePrint, XrLabel17.BeforePrint, XrLabel16.BeforePrint, XrLabel18.BeforePrint, XrLabel10.BeforePrint, XrLabel8.BeforePrint, XrLabel1.BeforePrint, Ten_nganh.BeforePrint, So_hieu.BeforePrint, Ten_bac_hoc.BeforePrint, lblChuyen_nganh2.BeforePrint, lblChuyen_nganh.BeforePrint, lblSo_hieu2.BeforePrint, lblSo_hieu.BeforePrint, Ngon_ngu_dao_tao.BeforePrint, Nien_khoa.BeforePrint, Ngay_sinh.BeforePrint, Ngay_nhap_hoc.BeforePrint, Ma_sv.BeforePrint, Loai_dao_tao.BeforePrint, Gioi_tinh.BeforePrint, Chuyen_nganh.BeforePrint
        Dim lbl As DevExpress.XtraReports.UI.XRLabel
        lbl = TryCast(sender, DevExpress.XtraReports.UI.XRLabel)
        ' This runs after data binding has filled Text, so bound values also print in capitals,
        ' using current-culture casing.
        lbl.Text = lbl.Text.ToUpper
    End Sub
End Class
End Namespace
