' Prints a graduate transcript as a DevExpress report. The constructor fills the fixed header and
' signer texts from ReportModel, builds the signing-date line and an optional score-row height
' from the first settings row, binds the main table to the labels, and keeps the subject and
' certificate tables for the two subreports. At print time, BeforePrint handlers reshape the bound
' texts: uppercasing, decimal commas, year-range spacing, dropping a province prefix and hiding a
' repeated specialisation line. They also build each subreport from the stored tables.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_BangDiemTotNghiep_SDH
    Dim mdtSub As DataTable
    Dim mdtChungChi As DataTable

    ''' <summary>
    ''' Row height handed to the subject subreport; it stays 0 unless the settings row gives a
    ''' non-empty, positive value.
    ''' </summary>
    Dim mHeightRowDiem As Double = 0

    Public Sub New(dt As DataTable, dtSub As DataTable, dtChungChi As DataTable, dtBaoCao As DataTable)
        InitializeComponent()

        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        If dtBaoCao.Rows.Count > 0 Then
            If IsDate(dtBaoCao.Rows(0).Item("Ngay_in").ToString) Then
                Dim dtNgayIn As Date = dtBaoCao.Rows(0).Item("Ngay_in").ToString
                ' Day and year always print with two and four digits, but the month is padded only
                ' for January and February. 5 Feb 2023 prints "ngày 05 tháng 02 năm 2023", while 5
                ' Mar 2023 prints "tháng 3".
                Me.Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & dtNgayIn.ToString("dd") & " tháng " &
            dtNgayIn.Month.ToString(IIf(dtNgayIn.Month <= 2, "D2", "")) & " năm " & dtNgayIn.ToString("yyyy")
            End If
            ' The empty-string test comes first so that the numeric comparison below runs only
            ' when the column holds something.
            If dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB").ToString <> "" Then
                If dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB") > 0 Then
                    mHeightRowDiem = dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB").ToString
                End If
            End If
        End If

        Me.DataSource = dt
        mdtSub = dtSub
        mdtChungChi = dtChungChi

        ' Regulation "08" shows the averages with one decimal and every other value with two. So
        ' 3.456 becomes "3.5" or "3.46", and the BeforePrint handlers then turn the point into a
        ' comma.
        If dt.Rows.Count > 0 AndAlso dt.Rows(0).Item("ThongTu_QuyChe").ToString = "08" Then
            Me.TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n1}")
            Me.TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n1}")
        Else
            Me.TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
            Me.TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        End If

        ' Binding reads Me.DataSource, so it has to run after the data source is assigned above.
        Binding()
    End Sub

    Private Sub Binding()
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Ten_tinh")
        Me.Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")

        Me.Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")

        Me.Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")

        Me.So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")

        Me.Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Me.Xep_loai_rl.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl")
    End Sub

    Private Sub Xep_hang_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Xep_hang.BeforePrint
        ' Bound text arrives in its stored case and is uppercased only at print time; the same
        ' applies to the handler below.
        Me.Xep_hang.Text = Me.Xep_hang.Text.ToUpper
    End Sub

    Private Sub Xep_loai_rl_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Xep_loai_rl.BeforePrint
        Me.Xep_loai_rl.Text = Me.Xep_loai_rl.Text.ToUpper
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A fresh subreport is built each time this control prints, using the subject table and
        ' row height stored by the constructor.
        Dim subReport As New rptIXLAVIO_BangDiemTotNghiep_SDH_Sub(mdtSub, mHeightRowDiem)

        XrSubreport1.ReportSource = subReport
    End Sub

    Private Sub XrSubreport2_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrSubreport2.BeforePrint
        XrSubreport2.ReportSource = New rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi(mdtChungChi, False)
    End Sub

    Private Sub ReportHeader_BeforePrint(sender As Object, e As PrintEventArgs) Handles ReportHeader.BeforePrint
        Dim mTen_nganh As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Ten_nganh"))
        Dim mChuyen_nganh As String = Convert.ToString(Me.Report.GetCurrentColumnValue("Chuyen_nganh"))

        ' The specialisation label and value are hidden when they match the major, so the same
        ' name does not print twice. The Else branch turns them back on because the same controls
        ' are reused each time the header prints.
        If mTen_nganh = mChuyen_nganh Then
            Me.lblChuyen_nganh.Visible = False
            Me.lblChuyen_nganh2.Visible = False
            Me.Chuyen_nganh.Visible = False
        Else
            Me.lblChuyen_nganh.Visible = True
            Me.lblChuyen_nganh2.Visible = True
            Me.Chuyen_nganh.Visible = True
        End If
    End Sub
    Private Sub XrLabel24_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrLabel24.BeforePrint
        Dim mQuyChe As String = Convert.ToString(Me.Report.GetCurrentColumnValue("ThongTu_QuyChe"))

        ' Only regulation "08" replaces this label's text; for any other value the design-time
        ' text stays.
        If mQuyChe = "08" Then
            XrLabel24.Text = "ĐIỂM TRUNG BÌNH TÍCH LŨY TOÀN KHOÁ:"
        End If
    End Sub
    Private Sub TBCTL10_BeforePrint(sender As Object, e As PrintEventArgs) Handles TBCTL10.BeforePrint
        ' Swaps every point for a comma, so "3.46" prints as "3,46". The next handler does the
        ' same for the other average.
        TBCTL10.Text = TBCTL10.Text.ToString.Replace(".", ",")
    End Sub
    Private Sub TBCTL_BeforePrint(sender As Object, e As PrintEventArgs) Handles TBCTL.BeforePrint
        TBCTL.Text = TBCTL.Text.ToString.Replace(".", ",")
    End Sub
    Private Sub Nien_khoa_BeforePrint(sender As Object, e As PrintEventArgs) Handles Nien_khoa.BeforePrint
        ' Needs at least 9 characters: takes characters 0-3 and 5-8 and drops character 4, so
        ' "2016-2022" prints as "2016 - 2022". An empty value (no row) stays empty; a shorter one throws.
        If Me.Nien_khoa.Text <> "" Then Me.Nien_khoa.Text = Me.Nien_khoa.Text.Substring(0, 4) + " - " + Me.Nien_khoa.Text.Substring(5, 4)
    End Sub

    Private Sub Noi_sinh_BeforePrint(sender As Object, e As PrintEventArgs) Handles Noi_sinh.BeforePrint
        ' Removes "Tỉnh " wherever it occurs in the place of birth, not only at the start.
        Me.Noi_sinh.Text = Me.Noi_sinh.Text.Replace("Tỉnh ", "")
    End Sub
End Class
End Namespace
