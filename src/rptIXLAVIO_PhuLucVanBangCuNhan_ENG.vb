' Prints an English diploma supplement for a student, taking header fields from the main table and
' the grade and certificate lists from two tables shown in subreports. The constructor sets the
' signing date and title, stores the subreport tables and optional score-row height, then binds
' header controls to the main table. BeforePrint handlers reformat bound text at print time: they
' upper-case it, pad the study duration, space the year range and swap decimal points for commas.
' Other handlers hide the specialization rows when major and specialization match, build the two
' subreports, and add exempted credits to the total.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_PhuLucVanBangCuNhan_ENG
    ''' <summary>
    ''' Kept only so the subreport handlers can build their reports from them at print time.
    ''' </summary>
    Dim mdtSub, mdtChungChi As DataTable
    ''' <summary>
    ''' Stays Nothing unless the report settings give a positive height, in which case CDbl later
    ''' turns Nothing into 0.
    ''' </summary>
    Dim mHeightRowDiem As Object
    Public Sub New(ByVal dt As DataTable, ByVal dtSub As DataTable, ByVal dtChungChi As DataTable, dtBaoCao As DataTable, ByVal Tieu_de As String)
        InitializeComponent()

        ' Today's date is the default, replaced by the settings' print date when that parses as a
        ' date.
        Tieu_de_ngay_ki.Text = "Riverside, " + DateTime.Now.ToString("dd MMMM yyyy", System.Globalization.CultureInfo.InvariantCulture)
        txtTieu_de.Text = Tieu_de
        If dtBaoCao.Rows.Count > 0 Then
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString()) Then
                Dim Ngay_in As Date = CDate(dtBaoCao.Rows(0)("Ngay_in").ToString())
                Tieu_de_ngay_ki.Text = "Riverside, " & Ngay_in.ToString("dd MMMM yyyy", System.Globalization.CultureInfo.InvariantCulture)
            End If
            ' The empty check runs first, and AndAlso then skips the numeric comparison for empty
            ' or DBNull values.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB")
            End If
        End If

        ' Must be set before Binding(), because every binding there refers to Me.DataSource.
        Me.DataSource = dt
        mdtSub = dtSub
        mdtChungChi = dtChungChi
        Binding()

        ' Regulation "08" shows averages with one decimal, so 3.456 becomes "3.5"; otherwise two
        ' decimals give "3.46". The BeforePrint handlers later turn these into "3,5" and "3,46".
        If dt.Rows.Count > 0 AndAlso dt.Rows(0)("ThongTu_QuyChe").ToString() = "08" Then
            TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n1}")
            TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n1}")
        Else
            TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
            TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        End If
    End Sub

    Private Sub Binding()
        ' Placeholder text that Tieu_de_chuyen_nganh_BeforePrint always overwrites.
        Tieu_de_chuyen_nganh.Text = "MAJOR IN [Ten_nganh_En]"
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten_En")
        Ngay_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0:dd MMMM yyyy}")
        Thoi_gian_dao_tao.DataBindings.Add("Text", DataSource, "ThoiGianDaoTao")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh_En")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd MMMM yyyy}")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Loai_dao_tao_en.DataBindings.Add("Text", DataSource, "Loai_dao_tao_en")
        Chuyen_nganh_en.DataBindings.Add("Text", DataSource, "Chuyen_nganh_en")
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang_en")
        Xep_loai_rl.DataBindings.Add("Text", DataSource, "Xep_loai_rl_en")
    End Sub

    Private Sub Tieu_de_chuyen_nganh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Tieu_de_chuyen_nganh.BeforePrint
        Dim NganhDaoTao As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Ten_nganh"))
        Dim ChuyenNganh As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Chuyen_nganh"))

        ' The Vietnamese names decide whether there is a separate specialization, and the English
        ' names are what get printed, e.g. "MAJOR IN ACCOUNTING, SPECIALIZED IN AUDITING".
        If NganhDaoTao = ChuyenNganh Then
            Tieu_de_chuyen_nganh.Text = ("MAJOR IN " & Convert.ToString(Report.GetCurrentColumnValue("Ten_nganh_en")).ToUpper())
        Else
            Tieu_de_chuyen_nganh.Text = ("MAJOR IN " & Report.GetCurrentColumnValue("Ten_nganh_en").ToString().ToUpper()) + ", SPECIALIZED IN " + Report.GetCurrentColumnValue("Chuyen_nganh_en").ToString().ToUpper()
        End If
    End Sub

    Private Sub Thoi_gian_dao_tao_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Thoi_gian_dao_tao.BeforePrint
        ' Whole numbers are zero-padded, so "4" prints "04 years", while "4.5" prints "4.5 years".
        ' An empty value (no row) stays empty; other text that isn't numeric throws here.
        If Thoi_gian_dao_tao.Text = "" Then Exit Sub
        If Thoi_gian_dao_tao.Text = Math.Floor(CDbl(Thoi_gian_dao_tao.Text)) Then
            Thoi_gian_dao_tao.Text = CInt(Thoi_gian_dao_tao.Text).ToString("D2") + " years"
        Else
            Thoi_gian_dao_tao.Text = Thoi_gian_dao_tao.Text + " years"
        End If
    End Sub

    Private Sub Xep_hang_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Xep_hang.BeforePrint
        ' Upper-cases the bound text after binding has filled it in, just before it is drawn.
        Xep_hang.Text = Xep_hang.Text.ToUpper()
    End Sub

    Private Sub Xep_loai_rl_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Xep_loai_rl.BeforePrint
        Xep_loai_rl.Text = Xep_loai_rl.Text.ToUpper()
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built on each print from the stored table, with a row height of 0
        ' when none was configured.
        Dim rpt As New rptIXLAVIO_PhuLucVanBangCuNhan_ENG_Sub(mdtSub, True, CDbl(mHeightRowDiem))
        XrSubreport1.ReportSource = rpt
    End Sub
    Private Sub XrSubreport2_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim ThongTu_QuyChe As String = Convert.ToString(Me.Report.GetCurrentColumnValue("ThongTu_QuyChe"))
        ' Each print gets a new certificate subreport built from the table stored by the
        ' constructor.
        Dim rpt As New rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi(mdtChungChi, True)
        XrSubreport2.ReportSource = rpt
    End Sub

    Private Sub ReportHeader_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles ReportHeader.BeforePrint
        ' Errors here, such as ToString on a missing column value, are swallowed, so the labels
        ' keep their designed visibility.
        Try
            Dim NganhDaoTao As String = Me.Report.GetCurrentColumnValue("Ten_nganh").ToString()
            Dim ChuyenNganh As String = Me.Report.GetCurrentColumnValue("Chuyen_nganh").ToString

            ' With no separate specialization, both labels and the value are hidden together so no
            ' empty row prints.
            If NganhDaoTao = ChuyenNganh Then
                lblChuyen_nganh.Visible = False
                lblChuyen_nganh2.Visible = False
                Chuyen_nganh_en.Visible = False
            Else
                lblChuyen_nganh.Visible = True
                lblChuyen_nganh2.Visible = True
                Chuyen_nganh_en.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TBCTL10_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TBCTL10.BeforePrint
        ' Swaps the decimal point for a comma, so "3.46" prints as "3,46".
        TBCTL10.Text = TBCTL10.Text.ToString.Replace(".", ",")
    End Sub

    Private Sub TBCTL_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TBCTL.BeforePrint
        TBCTL.Text = TBCTL.Text.ToString.Replace(".", ",")
    End Sub

    Private Sub Nien_khoa_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Nien_khoa.BeforePrint
        ' Expects at least nine characters with the two years at positions 0 and 5, e.g.
        ' "2016-2022" becomes "2016 - 2022". An empty value (no row) stays empty; shorter text throws.
        If Nien_khoa.Text <> "" Then Nien_khoa.Text = Nien_khoa.Text.Substring(0, 4) & " - " & Nien_khoa.Text.Substring(5, 4)
    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        ' CInt and CDbl need both columns to hold numbers for the current row.
        Dim So_tin_chi_mien_hoc As Integer = CInt(Me.Report.GetCurrentColumnValue("So_tin_chi_mien_hoc"))
        Dim So_tin_chi_tl As Double = CDbl(Me.Report.GetCurrentColumnValue("So_tin_chi_tl"))
        ' Exempted credits are added to the accumulated total, e.g. 120 + 10 prints "130". The
        ' note pads them to two digits, so 5 prints "(Number of exempted credits: 05)".
        If So_tin_chi_mien_hoc > 0 Then
            Me.So_tin_chi_tl.Text = CStr(So_tin_chi_tl + So_tin_chi_mien_hoc)
            Me.So_tin_chi_mien_hoc.Text = String.Concat("(Number of exempted credits: " &
                                                        So_tin_chi_mien_hoc.ToString("D2") + ")")
        End If

        ' Label and value widths are resized only when the exempted-credits note is shown;
        ' otherwise the designed widths stay.
        If So_tin_chi_mien_hoc > 0 Then
            Me.cellLableSoTinChi.WidthF = 370
            Me.So_tin_chi_tl.WidthF = 31
        End If
    End Sub
End Class
End Namespace
