' Builds a graduation transcript report from a student data table. The constructor fills the
' header and signature captions from ReportModel, and reads the signing-date line and the
' score-row height from the first row of the settings table. It binds the student table to the
' labels and keeps the subject and certificate tables for two subreports, which are built only
' when each one prints. BeforePrint handlers then reshape bound text: they uppercase rankings, use
' commas as decimal separators, space out the academic year, drop a province prefix and hide the
' specialization when it matches the major. The rule code "08" selects one-decimal averages and a
' different average caption.
Namespace TorvoLor
Public Class rptIXLAVIO_BangDiemTotNghiep
    ''' <summary>
    ''' These tables come in through the constructor and are only read later, when the subreports
    ''' print.
    ''' </summary>
    Dim mdtSub, mdtChungChi As DataTable
    ''' <summary>
    ''' Stays 0 unless the settings row gives a positive value, and is then passed to the subject
    ''' subreport.
    ''' </summary>
    Dim mHeightRowDiem As Double = 0
    Public Sub New(dt As DataTable, dtSub As DataTable, dtChungChi As DataTable, dtBaoCao As DataTable)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        If dtBaoCao.Rows.Count > 0 Then
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString) Then
                Dim d As Date = CDate(dtBaoCao.Rows(0)("Ngay_in").ToString)
                ' Months 1 and 2 are padded to two digits ("02"), while later months print
                ' unpadded ("3"), so 3 March 2024 gives "ngày 03 tháng 3 năm 2024".
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + d.ToString("dd") + " tháng " & d.Month.ToString(IIf(d.Month <= 2, "D2", "")) & " năm " & d.ToString("yyyy")
            End If
            ' The empty-string test runs first so that a blank cell never reaches the numeric
            ' comparison.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = CDbl(dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString)
            End If
        End If

        ' DataSource has to be assigned before the bindings below, because each binding refers to
        ' it.
        Me.DataSource = dt
        mdtSub = dtSub
        mdtChungChi = dtChungChi
        ' Only the first row's rule code is checked, so it decides the format for the whole
        ' report: "08" gives 7.5 and any other code gives 7.45.
        If dt.Rows.Count > 0 AndAlso dt.Rows(0)("ThongTu_QuyChe").ToString = "08" Then
            TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n1}")
            TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n1}")
        Else
            TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
            TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        End If
        If dt.Rows.Count > 0 Then
            ' With no rows the caption keeps its designer text.
            lblThongTin.Text = dt.Rows(0)("Ho_ten").ToString + " - Mã SV: " + dt.Rows(0)("Ma_sv").ToString
        End If
        Call Binding()
    End Sub

    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Ten_bac_hoc.DataBindings.Add("Text", DataSource, "Ten_bac_hoc")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Ten_tinh")
        ''report header
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")

        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        ''report footer
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")

        ''PLVB
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        Xep_loai_rl.DataBindings.Add("Text", DataSource, "Xep_loai_rl")
    End Sub

    Private Sub Xep_hang_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Xep_hang.BeforePrint
        Xep_hang.Text = Xep_hang.Text.ToUpper
    End Sub

    Private Sub Xep_loai_rl_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Xep_loai_rl.BeforePrint
        Xep_loai_rl.Text = Xep_loai_rl.Text.ToUpper
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built on every print from the stored subject table and row height.
        Dim rpt As New rptIXLAVIO_PhuLucVanBangCuNhan_Sub(mdtSub, True, mHeightRowDiem)
        XrSubreport1.ReportSource = rpt
    End Sub

    Private Sub XrSubreport2_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim quychechung = Convert.ToString(Me.Report.GetCurrentColumnValue("ThongTu_QuyChe"))
        Dim rpt As New TorvoLor.rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi(mdtChungChi, False)
        XrSubreport2.ReportSource = rpt
    End Sub


    Private Sub ReportHeader_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles ReportHeader.BeforePrint
        Dim ten_nganh = Convert.ToString(Me.Report.GetCurrentColumnValue("Ten_nganh"))
        Dim chuyennganh = Convert.ToString(Me.Report.GetCurrentColumnValue("Chuyen_nganh"))
        ' Hiding happens when the two values are equal, including when both are empty.
        If ten_nganh = chuyennganh Then
            lblChuyen_nganh.Visible = False
            lblChuyen_nganh2.Visible = False
            Chuyen_nganh.Visible = False
        Else
            lblChuyen_nganh.Visible = True
            lblChuyen_nganh2.Visible = True
            Chuyen_nganh.Visible = True
        End If
    End Sub

    Private Sub XrLabel24_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel24.BeforePrint
        Dim quychechung = Convert.ToString(Me.Report.GetCurrentColumnValue("ThongTu_QuyChe"))
        ' Only rule "08" replaces the caption; any other code keeps the designer text.
        If quychechung = "08" Then
            XrLabel24.Text = "ĐIỂM TRUNG BÌNH TÍCH LŨY TOÀN KHOÁ:"
        End If
    End Sub

    Private Sub TBCTL10_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TBCTL10.BeforePrint
        ' This runs after formatting, so "7.45" becomes "7,45".
        TBCTL10.Text = TBCTL10.Text.ToString.Replace(".", ",")
    End Sub

    Private Sub TBCTL_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TBCTL.BeforePrint
        TBCTL.Text = TBCTL.Text.ToString.Replace(".", ",")
    End Sub

    Private Sub Nien_khoa_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Nien_khoa.BeforePrint
        ' Non-empty text needs at least 9 characters or Substring throws; characters 0-3 and 5-8
        ' are kept, so "2016-2022" becomes "2016 - 2022". An empty value (no row) stays empty.
        If Nien_khoa.Text <> "" Then Nien_khoa.Text = Nien_khoa.Text.Substring(0, 4) + " - " + Nien_khoa.Text.Substring(5, 4)
    End Sub

    Private Sub Noi_sinh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Noi_sinh.BeforePrint
        ' Every occurrence of "Tỉnh " is removed, not only a leading one.
        Noi_sinh.Text = Noi_sinh.Text.Replace("Tỉnh ", "")
    End Sub
End Class
End Namespace
