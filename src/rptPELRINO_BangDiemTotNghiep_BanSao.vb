' Builds a printable DevExpress report from three tables, where the first row of the third may
' override the signing date, the first fills the bound student fields and the second feeds a
' nested sub-report. The constructor fills the header labels, stores the sub-report table in a
' field and then calls Binding.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptPELRINO_BangDiemTotNghiep_BanSao
    Dim mdtSub As DataTable
    Sub New(ByVal dt As DataTable, ByVal dtSub As DataTable, ByVal dtBaoCao As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + DateTime.Now.ToString("dd") + " tháng " & Now.Month.ToString(IIf(Now.Month <= 2, "D2", "")) & " năm " & DateTime.Now.ToString("yyyy")
        If dtBaoCao.Rows.Count > 0 Then
            ' Only the first row is read, and a value that does not parse as a date keeps today's
            ' date.
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString) Then
                Dim ngayin As Date = dtBaoCao.Rows(0)("Ngay_in").ToString
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + ngayin.ToString("dd") + " tháng " & ngayin.Month.ToString(IIf(ngayin.Month <= 2, "D2", "")) & " năm " & ngayin.ToString("yyyy")
            End If
        End If
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        ' DataSource must be set before Binding runs, since every binding there reads it.
        Me.DataSource = dt
        Me.mdtSub = dtSub
        Call Binding()
    End Sub

    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        Ten_luan_van.DataBindings.Add("Text", DataSource, "Ten_luan_van")

        ' The averages come from the TBCHT columns, which are named differently from their
        ' controls, and show with two decimals.
        TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
        TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
    End Sub

    ''' <summary>
    ''' A new sub-report is built from the stored table each time this control prints.
    ''' </summary>
    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        Dim rpt As New rptPELRINO_PhuLucVanBang_sub(Me.mdtSub)
        CType(Me.XrSubreport1, DevExpress.XtraReports.UI.XRSubreport).ReportSource = rpt
    End Sub

End Class
End Namespace
