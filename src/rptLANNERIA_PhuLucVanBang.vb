' Fills a report's header, signer and student fields from the first row of the main table,
' formatting the birth date and averages. The constructor also reads an optional score-row height
' from the report table, and SetupDatasource later passes it to a sub-report, so construction must
' come first. BeforePrint handlers upper-case the name and strip prefixes from the birthplace.
Namespace TorvoLor
Public Class rptLANNERIA_PhuLucVanBang
    ''' <summary>
    ''' Stays 0 unless the report table gives a non-empty, positive value.
    ''' </summary>
    Dim mHeightRowDiem As Double = 0
    Public Sub New(ByVal dtMain As DataTable, ByVal dtBaoCao As DataTable)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3

        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        'Name
        Ho_ten.Text = dtMain.Rows(0)("Ho_ten").ToString
        ' An empty birth date leaves the field untouched; otherwise 5 March 2001 prints as
        ' 05/03/2001.
        If dtMain.Rows(0)("Ngay_sinh").ToString <> "" Then Ngay_sinh.Text = CDate(dtMain.Rows(0)("Ngay_sinh")).ToString("dd/MM/yyyy")
        Ten_nganh.Text = dtMain.Rows(0)("Ten_nganh").ToString
        Ten_bac_hoc.Text = dtMain.Rows(0)("Ten_bac_hoc").ToString
        Ten_lop.Text = dtMain.Rows(0)("Ten_lop").ToString
        'Diem
        Khoa_hoc.Text = dtMain.Rows(0)("Nam_nhap_hoc").ToString
        Noi_sinh.Text = dtMain.Rows(0)("Noi_sinh").ToString
        Loai_dao_tao.Text = dtMain.Rows(0)("Loai_dao_tao").ToString

        ' "##.00" rounds to two decimals, so 7.456 prints 7.46, and 0.5 prints .50 with no leading
        ' zero.
        TBCHT.Text = Format(dtMain.Rows(0)("TBCHT"), "##.00")
        TBCHT10.Text = Format(dtMain.Rows(0)("TBCHT10"), "##.00")
        So_tin_chi_tl.Text = dtMain.Rows(0)("So_tin_chi_tl").ToString
        Xep_hang.Text = dtMain.Rows(0)("Xep_hang").ToString


        If dtBaoCao.Rows.Count > 0 Then
            ' AndAlso skips the numeric comparison when the value is empty.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString
            End If
        End If

    End Sub

    Sub SetupDatasource(ByVal dt As DataTable)
        Dim rpt As rptLANNERIA_PhuLucVanBang_sub = New rptLANNERIA_PhuLucVanBang_sub
        rpt.DataSource = dt
        ' The sub-report receives the stored height, which may still be 0.
        rpt.binding(mHeightRowDiem)
        XrSubreport1.ReportSource = rpt
    End Sub

    Private Sub Ho_ten_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        Ho_ten.Text = Ho_ten.Text.ToUpper
    End Sub
    Private Sub Noi_sinh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Noi_sinh.BeforePrint
        ' Every occurrence is removed, so "Tỉnh Nghệ An" prints "Nghệ An".
        Noi_sinh.Text = Replace(Noi_sinh.Text, "Tỉnh ", "")
        Noi_sinh.Text = Replace(Noi_sinh.Text, "Thành phố ", "")
    End Sub
End Class
End Namespace
