' Prints an English-language student academic record for one student. The constructor takes the
' student table as the report's DataSource and keeps the subject and certificate tables for two
' subreports. It also reads a print date and a grade-row height from the settings table.
' DataSource must be set before Binding runs, because every binding passes Me.DataSource. After
' binding, BeforePrint handlers reformat the bound text: upper-casing, padding years, swapping the
' decimal point for a comma and spacing the year range. They also pick the major title and
' specialization visibility, and build both subreports from the stored tables each time they
' print.
Imports ESS.Objects

Namespace TorvoLor
Public Class rptIXLAVIO_PhuLucVanBangCuNhan_PCQ_ENG
    Private mdtSub As System.Data.DataTable
    Private mdtChungChi As DataTable
    ''' <summary>
    ''' Untyped, so it holds whatever the settings cell contains. It stays Nothing unless a positive
    ''' value is found, and CDbl(Nothing) then passes 0 to the grade subreport.
    ''' </summary>
    Private mHeightRowDiem
    Public Sub New(ByVal dt As System.Data.DataTable, dtSub As System.Data.DataTable, dtChungChi As DataTable, dtBaoCao As DataTable, Tieu_de As String)
        InitializeComponent()
        ' Today's date is the default; it is overwritten below when the first settings row has a
        ' parseable Ngay_in. InvariantCulture keeps the month name in English regardless of
        ' machine culture.
        Tieu_de_ngay_ki.Text = "Northfield, " + Date.Now.ToString("dd MMMM yyyy", System.Globalization.CultureInfo.InvariantCulture)
        txtTieu_de.Text = Tieu_de

        If dtBaoCao.Rows.Count() > 0 Then
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString()) Then
                Dim Ngay_in As DateTime = CType(dtBaoCao.Rows(0)("Ngay_in").ToString(), DateTime)
                Tieu_de_ngay_ki.Text = "Northfield, " + Ngay_in.ToString("dd MMMM yyyy", System.Globalization.CultureInfo.InvariantCulture)
            End If

            ' The empty-string test comes first so AndAlso skips the late-bound numeric comparison
            ' for a blank cell. A zero or negative height is ignored.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString() <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB")
            End If

        End If

        Me.DataSource = dt
        mdtSub = dtSub
        mdtChungChi = dtChungChi
        Binding()

        ' Only the first student row decides the precision: "08" prints averages with one decimal,
        ' e.g. 3.456 as "3.5", anything else with two, as "3.46".
        If dt.Rows.Count > 0 AndAlso dt.Rows(0)("ThongTu_QuyChe").ToString() = "08" Then
            TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n1}")
            TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n1}")
        Else
            TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
            TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        End If


        If dt.Rows.Count > 0 Then
            ' Set once from the first row rather than bound, so this line does not follow later
            ' rows. ChuyenSangKhongDau is applied to the name before the ID is appended.
            lblThongTin.Text = ChuyenSangKhongDau(dt.Rows(0)("Ho_ten").ToString()) + " - Student ID: " + dt.Rows(0)("Ma_sv").ToString()
        End If
    End Sub
    Private Sub Binding()
        ' Placeholder only; Tieu_de_chuyen_nganh_BeforePrint replaces it with the real major text.
        Tieu_de_chuyen_nganh.Text = "MAJOR IN [Ten_nganh_En]"
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten_En")
        Ngay_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap_hoc", "{0:dd MMMM yyyy}")
        Thoi_gian_dao_tao.DataBindings.Add("Text", Me.DataSource, "ThoiGianDaoTao")
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh_En")
        So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd MMMM yyyy}")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")

        Loai_dao_tao_en.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao_en")
        Chuyen_nganh_en.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh_en")
        Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang_en")
        Xep_loai_rl.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl_en")

    End Sub
    ''' <summary>
    ''' The title compares the non-English Ten_nganh and Chuyen_nganh columns but prints the _en
    ''' columns. Equal values mean there is no separate specialization to show.
    ''' </summary>
    Private Sub Tieu_de_chuyen_nganh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Tieu_de_chuyen_nganh.BeforePrint
        Dim tenNganh As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Ten_nganh"))
        Dim chuyenNganh As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Chuyen_nganh"))
        If tenNganh = chuyenNganh Then
            Tieu_de_chuyen_nganh.Text = "MAJOR IN " + Convert.ToString(Me.Report.GetCurrentColumnValue("Ten_nganh_en")).ToUpper()
        Else
            Tieu_de_chuyen_nganh.Text = "MAJOR IN " + Me.Report.GetCurrentColumnValue("Ten_nganh_en").ToString().ToUpper() + ", SPECIALIZED IN " + Me.Report.GetCurrentColumnValue("Chuyen_nganh_en").ToString().ToUpper()
        End If
    End Sub

    Private Sub Thoi_gian_dao_tao_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Thoi_gian_dao_tao.BeforePrint
        ' A whole number is padded to two digits, so "6" prints as "06 years". A fractional value
        ' such as "5.5" is kept as it is. An empty value (no row) stays empty; other non-numeric
        ' text makes CDbl throw.
        If Thoi_gian_dao_tao.Text = "" Then Exit Sub
        If CDbl(Thoi_gian_dao_tao.Text) = Math.Floor(CDbl(Thoi_gian_dao_tao.Text)) Then
            Thoi_gian_dao_tao.Text = CInt(Thoi_gian_dao_tao.Text).ToString("D2") + " years"
        Else
            Thoi_gian_dao_tao.Text = Thoi_gian_dao_tao.Text + " years"
        End If
    End Sub

    Private Sub Xep_hang_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Xep_hang.BeforePrint
        ' Ranking is forced to capitals at print time, after binding has filled the text.
        Xep_hang.Text = Xep_hang.Text.ToUpper()
    End Sub

    Private Sub Xep_loai_rl_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Xep_loai_rl.BeforePrint
        Xep_loai_rl.Text = Xep_loai_rl.Text.ToUpper()
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built on each print from the stored subject table, with the row
        ' height read in the constructor.
        Dim ReportKQHT As New rptIXLAVIO_PhuLucVanBangCuNhan_ENG_Sub(mdtSub, True, CDbl(mHeightRowDiem))
        XrSubreport1.ReportSource = ReportKQHT
    End Sub

    Private Sub XrSubreport2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim ThongTu_QuyChe As String = Convert.ToString(Me.Report.GetCurrentColumnValue("ThongTu_QuyChe"))

        Dim ReportMon As New rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi(mdtChungChi, True)
        XrSubreport2.ReportSource = ReportMon
    End Sub

    Private Sub ReportHeader_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ReportHeader.BeforePrint
        ' Any exception, such as a missing column, is swallowed, and the three controls then keep
        ' their designed visibility.
        Try
            Dim Ten_nganh As String = Me.Report.GetCurrentColumnValue("Ten_nganh").ToString()
            Dim Chuyen_nganh As String = Me.Report.GetCurrentColumnValue("Chuyen_nganh").ToString()
            ' Same test as the title handler, so the specialization row is hidden exactly when the
            ' title omits the specialization.
            If Ten_nganh = Chuyen_nganh Then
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

    Private Sub TBCTL10_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TBCTL10.BeforePrint
        ' Runs after the n1/n2 format, turning "3.46" into "3,46".
        TBCTL10.Text = TBCTL10.Text.ToString().Replace(".", ",")
    End Sub

    Private Sub TBCTL_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TBCTL.BeforePrint
        TBCTL.Text = TBCTL.Text.ToString().Replace(".", ",")
    End Sub

    Private Sub Nien_khoa_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Nien_khoa.BeforePrint
        ' Nien_khoa must have at least nine characters. Characters 0-3 and 5-8 are joined, so
        ' "2016-2022" becomes "2016 - 2022". An empty value (no row) stays empty; shorter text throws.
        If Nien_khoa.Text <> "" Then Nien_khoa.Text = Nien_khoa.Text.Substring(0, 4) & " - " & Nien_khoa.Text.Substring(5, 4)
    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        ' The value is the number of exempted credits despite the variable name. CInt and CDbl
        ' throw if either column is null.
        Dim isTotNghiep As Integer = CInt(Me.Report.GetCurrentColumnValue("So_tin_chi_mien_hoc"))
        Dim soTCMH As Double = CDbl(Me.Report.GetCurrentColumnValue("So_tin_chi_tl"))
        If isTotNghiep > 0 Then
            ' Exempted credits are added to accumulated credits, e.g. 120 + 6 prints "126" with
            ' the note "(Number of exempted credits: 06)". With zero exemptions both texts keep
            ' their bound or designed values.
            So_tin_chi_tl.Text = CStr(soTCMH + isTotNghiep)
            So_tin_chi_mien_hoc.Text = "(Number of exempted credits: " + isTotNghiep.ToString("D2") + ")"
        End If
        If isTotNghiep > 0 Then
            ' The label cell is resized only when the exemption note is shown.
            cellLableSoTinChi.WidthF = 370
            So_tin_chi_tl.WidthF = 31
        End If

    End Sub
End Class
End Namespace
