' Builds the printed appendix to a bachelor's diploma as a DevExpress report over one student row,
' with a graded-course subreport and a certificate subreport. The constructor fills the header and
' signing lines from ReportModel, stores the two subreport tables and the optional score-row
' height, then binds the main fields. At print time, BeforePrint handlers reformat bound text,
' choose the major and specialization wording from the current row, and build each subreport from
' the stored tables. The bindings depend on DataSource being assigned first.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_PhuLucVanBangCuNhan
    ''' <summary>
    ''' Rows for the graded-course subreport, stored until XrSubreport1 prints.
    ''' </summary>
    Dim mdtSub As DataTable
    Dim mdtChungChi As DataTable
    ''' <summary>
    ''' Row height passed to the graded-course subreport; it stays 0 unless dtBaoCao supplies a
    ''' positive value.
    ''' </summary>
    Dim mHeightRowDiem As Double = 0

    Public Sub New(ByVal dt As DataTable, ByVal dtSub As DataTable, ByVal dtChungChi As DataTable, ByVal dtBaoCao As DataTable, ByVal Tieu_de As String)
        InitializeComponent()

        ' Only months 1 and 2 get the "D2" format, so January prints "01", February "02" and March
        ' "3". This current-date line is overwritten below when a valid print date exists.
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & DateTime.Now.ToString("dd") & " tháng " & Now.Month.ToString(IIf(Now.Month <= 2, "D2", "")) & " năm " & DateTime.Now.ToString("yyyy")
        txtTieu_de.Text = Tieu_de
        ' dtBaoCao may be empty; then the current date and a zero row height are kept.
        If dtBaoCao.Rows.Count > 0 Then
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString) Then
                Dim ngay_in As Date = dtBaoCao.Rows(0)("Ngay_in").ToString
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & ngay_in.ToString("dd") & " tháng " & ngay_in.Month.ToString(IIf(ngay_in.Month <= 2, "D2", "")) & " năm " & ngay_in.ToString("yyyy")
            End If
            ' The empty-string test runs first so that the numeric comparison never sees a blank
            ' value.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString
            End If
        End If

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1

        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        ' DataSource must be set before the DataBindings calls below and in Binding, since they
        ' all pass Me.DataSource.
        Me.DataSource = dt
        mdtSub = dtSub
        mdtChungChi = dtChungChi

        ' Only the first row's ThongTu_QuyChe decides precision: "08" gives one decimal (3.456
        ' shows 3.5), any other value or an empty table gives two (3.46).
        If dt.Rows.Count > 0 AndAlso dt.Rows(0)("ThongTu_QuyChe").ToString = "08" Then
            Me.TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n1}")
            Me.TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n1}")
        Else
            Me.TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
            Me.TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        End If

        Call Binding()

    End Sub

    Private Sub Binding()
        ' Placeholder text; Tieu_de_chuyen_nganh_BeforePrint replaces it with the real wording for
        ' each row.
        Me.Tieu_de_chuyen_nganh.Text = "NGÀNH [Ten_nganh], CHUYÊN NGÀNH [Chuyen_nganh]"
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ngay_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Me.Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Me.Thoi_gian_dao_tao.DataBindings.Add("Text", Me.DataSource, "ThoiGianDaoTao")
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        Me.Ngon_ngu_dao_tao.DataBindings.Add("Text", Me.DataSource, "Ngon_ngu_dao_tao")
        Me.Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Me.Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")

        Me.So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        Me.Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Me.Xep_loai_rl.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl")
    End Sub

    Private Sub Tieu_de_chuyen_nganh_BeforePrint(sender As Object, e As PrintEventArgs) Handles Tieu_de_chuyen_nganh.BeforePrint
        ' Convert.ToString turns a missing value into "", so two empty columns count as equal and
        ' only the major is printed.
        Dim sTen_nganh As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Ten_nganh"))
        Dim Chuyen_nganh As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Chuyen_nganh"))

        ' When the major and specialization match, the specialization is left out of the title
        ' instead of being repeated.
        If sTen_nganh = Chuyen_nganh Then
            Me.Tieu_de_chuyen_nganh.Text = "NGÀNH " & sTen_nganh.ToUpper
        Else
            Me.Tieu_de_chuyen_nganh.Text = "NGÀNH " & sTen_nganh.ToUpper & ", CHUYÊN NGÀNH " & Chuyen_nganh.ToUpper
        End If
    End Sub

    Private Sub Thoi_gian_dao_tao_BeforePrint(sender As Object, e As PrintEventArgs) Handles Thoi_gian_dao_tao.BeforePrint
        ' An empty value (no row) stays empty; any other must convert to a number. Whole years are
        ' padded to two digits (4 prints "04 năm"), while fractional values print as bound (4.5
        ' prints "4.5 năm").
        If Thoi_gian_dao_tao.Text = "" Then Exit Sub
        If CDbl(Thoi_gian_dao_tao.Text) = Math.Floor(CDbl(Thoi_gian_dao_tao.Text)) Then
            Thoi_gian_dao_tao.Text = CInt(Thoi_gian_dao_tao.Text).ToString("D2") & " năm"
        Else
            Thoi_gian_dao_tao.Text = Thoi_gian_dao_tao.Text & " năm"
        End If
    End Sub

    Private Sub Xep_hang_BeforePrint(sender As Object, e As PrintEventArgs) Handles Xep_hang.BeforePrint
        Xep_hang.Text = Xep_hang.Text.ToUpper
    End Sub

    Private Sub Xep_loai_rl_BeforePrint(sender As Object, e As PrintEventArgs) Handles Xep_loai_rl.BeforePrint
        Xep_loai_rl.Text = Xep_loai_rl.Text.ToUpper
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built each time this band prints, so it always reads the stored table
        ' and row height.
        Dim rpt As New rptIXLAVIO_PhuLucVanBangCuNhan_Sub(mdtSub, True, mHeightRowDiem)
        XrSubreport1.ReportSource = rpt
    End Sub

    Private Sub XrSubreport2_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim ThongTu_QuyChe As String = Convert.ToString(Me.Report.GetCurrentColumnValue("ThongTu_QuyChe"))
        Dim rpt As New rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi(mdtChungChi, False)
        XrSubreport2.ReportSource = rpt
    End Sub


    Private Sub ReportHeader_BeforePrint(sender As Object, e As PrintEventArgs) Handles ReportHeader.BeforePrint
        Dim sTen_nganh As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Ten_nganh"))
        Dim Chuyen_nganh As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Chuyen_nganh"))
        ' Mirrors the title rule above, hiding the specialization labels and value when they would
        ' only repeat the major.
        If sTen_nganh = Chuyen_nganh Then
            lblChuyen_nganh.Visible = False
            lblChuyen_nganh2.Visible = False
            Me.Chuyen_nganh.Visible = False
        Else
            lblChuyen_nganh.Visible = True
            lblChuyen_nganh2.Visible = True
            Me.Chuyen_nganh.Visible = True
        End If
    End Sub

    Private Sub XrLabel24_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrLabel24.BeforePrint
        Dim ThongTu_QuyChe As String = Convert.ToString(Me.Report.GetCurrentColumnValue("ThongTu_QuyChe"))
        ' Any other value keeps the label text set in the designer.
        If ThongTu_QuyChe = "08" Then
            Me.XrLabel24.Text = "ĐIỂM TRUNG BÌNH TÍCH LŨY TOÀN KHOÁ:"
        End If
    End Sub


    Private Sub TBCTL10_BeforePrint(sender As Object, e As PrintEventArgs) Handles TBCTL10.BeforePrint
        ' Swaps the dot decimal separator for a comma after formatting, so "3.25" prints "3,25";
        ' text that already uses a comma is left unchanged.
        Me.TBCTL10.Text = Me.TBCTL10.Text.ToString.Replace(".", ",")
    End Sub

    Private Sub TBCTL_BeforePrint(sender As Object, e As PrintEventArgs) Handles TBCTL.BeforePrint
        Me.TBCTL.Text = Me.TBCTL.Text.ToString.Replace(".", ",")
    End Sub

    Private Sub Nien_khoa_BeforePrint(sender As Object, e As PrintEventArgs) Handles Nien_khoa.BeforePrint
        ' Nien_khoa must be at least 9 characters, with years at positions 0-3 and 5-8;
        ' "2016-2022" becomes "2016 - 2022"; an empty value (no row) stays empty, shorter text throws.
        If Me.Nien_khoa.Text <> "" Then Me.Nien_khoa.Text = Me.Nien_khoa.Text.Substring(0, 4) & " - " & Me.Nien_khoa.Text.Substring(5, 4)
    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As PrintEventArgs) Handles ReportFooter.BeforePrint
        ' Both values are read from the current row and converted implicitly, so these columns
        ' must hold numbers.
        Dim iMien_hoc As Integer = Me.Report.GetCurrentColumnValue("So_tin_chi_mien_hoc")
        Dim So_tin_chi_tl As Double = Me.Report.GetCurrentColumnValue("So_tin_chi_tl")

        ' Exempt credits are added to the accumulated total for display: 120 accumulated plus 6
        ' exempt prints 126 and "(Số tín chỉ miễn học: 06)".
        If iMien_hoc > 0 Then
            Me.So_tin_chi_tl.Text = So_tin_chi_tl + iMien_hoc
            Me.So_tin_chi_mien_hoc.Text = "(Số tín chỉ miễn học: " & iMien_hoc.ToString("D2") & ")"
        End If
        ' The fixed widths apply only when exemptions exist; otherwise the designer widths are
        ' kept.
        If iMien_hoc > 0 Then
            Me.cellLableSoTinChi.WidthF = 394.24
            Me.So_tin_chi_tl.WidthF = 31
        End If
    End Sub


End Class
End Namespace
