' Builds a DevExpress report from the table dt. The constructor copies header texts from
' ReportModel, reads a signing date and a row height from the first row of dtBaoCao, sets dt as
' the data source and binds the labels. The other two tables are held in fields until each
' subreport band prints, when each is wrapped in a new subreport. BeforePrint handlers then
' reshape the bound text as each control prints, so the bindings must be in place before printing
' starts.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_BangDiemTotNghiep_PCQ
    ''' <summary>
    ''' Kept from the constructor until XrSubreport1 prints; mdtChungChi serves XrSubreport2 the
    ''' same way.
    ''' </summary>
    Dim mdtSub As DataTable
    Dim mdtChungChi As DataTable
    ''' <summary>
    ''' Passed to the first subreport; it stays 0 unless dtBaoCao supplies a positive value.
    ''' </summary>
    Dim mHeightRowDiem As Double = 0

    Public Sub New(ByVal dt As DataTable, ByVal dtSub As DataTable, ByVal dtChungChi As DataTable, ByVal dtBaoCao As DataTable)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        ' Only the first row of dtBaoCao is read; an empty table leaves the date label and the row
        ' height untouched.
        If dtBaoCao.Rows.Count > 0 Then
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString) Then
                Dim vDate As Date = CDate(dtBaoCao.Rows(0)("Ngay_in").ToString)
                ' The day always has two digits, but the month is padded only when it is 1 or 2:
                ' month 2 gives "02", while month 7 gives "7" and month 11 gives "11".
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & vDate.ToString("dd") & " tháng " & vDate.Month.ToString(IIf(vDate.Month <= 2, "D2", "")) & " năm " & vDate.ToString("yyyy")

            End If

            ' The value must be non-empty and greater than zero, so blank, zero or negative
            ' entries keep the default of 0.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString() <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString()
            End If
        End If

        DataSource = dt
        Me.mdtSub = dtSub
        mdtChungChi = dtChungChi
        ' Rule "08" prints the averages with one decimal and any other rule with two; where the
        ' culture writes a period as the decimal separator, 3.456 becomes "3.5" or "3.46" and then
        ' "3,5" or "3,46" in the BeforePrint handlers.
        If dt.Rows.Count > 0 AndAlso dt.Rows(0)("ThongTu_QuyChe").ToString() = "08" Then
            TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n1}")
            TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n1}")
        Else
            TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
            TBCTL.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        End If
        ' Binding passes the current DataSource, so it has to run after the assignment above.
        Binding()
        If dt.Rows.Count > 0 Then
            ' Taken from the first row only, so it shows the same text whatever row is printing.
            lblThongTin.Text = dt.Rows(0)("Ho_ten").ToString() & " - Mã SV: " & dt.Rows(0)("Ma_sv").ToString()
        End If
    End Sub
    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Ten_bac_hoc.DataBindings.Add("Text", DataSource, "Ten_bac_hoc")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Ten_tinh")
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        Xep_loai_rl.DataBindings.Add("Text", DataSource, "Xep_loai_rl")
    End Sub
    ''' <summary>
    ''' Runs after binding, so the bound value is upper-cased just before it is drawn.
    ''' </summary>
    Private Sub Xep_hang_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Xep_hang.BeforePrint
        Xep_hang.Text = Xep_hang.Text.ToUpper()
    End Sub

    Private Sub Xep_loai_rl_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Xep_loai_rl.BeforePrint
        Xep_loai_rl.Text = Xep_loai_rl.Text.ToUpper()
    End Sub
    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built each time the band prints, with the height kept from the
        ' constructor.
        Dim rpt As New rptIXLAVIO_PhuLucVanBangCuNhan_Sub(mdtSub, True, mHeightRowDiem)
        XrSubreport1.ReportSource = rpt
    End Sub
    Private Sub XrSubreport2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim vThongTu_QuyChe As String = Convert.ToString(GetCurrentColumnValue("ThongTu_QuyChe"))
        Dim rpt As New rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi(mdtChungChi, False)
        XrSubreport2.ReportSource = rpt
    End Sub
    Private Sub ReportHeader_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ReportHeader.BeforePrint
        Dim Ten_nganh As String = Convert.ToString(GetCurrentColumnValue("Ten_nganh"))
        Dim Chuyen_nganh As String = Convert.ToString(GetCurrentColumnValue("Chuyen_nganh"))
        ' Both values being empty also counts as equal, so all three controls are hidden then.
        If Ten_nganh = Chuyen_nganh Then
            lblChuyen_nganh.Visible = False
            lblChuyen_nganh2.Visible = False
            Me.Chuyen_nganh.Visible = False
        Else
            lblChuyen_nganh.Visible = True
            lblChuyen_nganh2.Visible = True
            Me.Chuyen_nganh.Visible = True
        End If
    End Sub
    Private Sub XrLabel24_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel24.BeforePrint
        Dim vThongTu_QuyChe As String = Convert.ToString(GetCurrentColumnValue("ThongTu_QuyChe"))
        ' For any other rule the label keeps its designer text.
        If vThongTu_QuyChe = "08" Then
            XrLabel24.Text = "ĐIỂM TRUNG BÌNH TÍCH LŨY TOÀN KHOÁ:"
        End If
    End Sub

    Private Sub TBCTL10_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TBCTL10.BeforePrint
        ' Swaps every period, so a value shown as "3.46" prints as "3,46".
        TBCTL10.Text = TBCTL10.Text.ToString().Replace(".", ",")
    End Sub

    Private Sub TBCTL_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TBCTL.BeforePrint
        TBCTL.Text = TBCTL.Text.ToString().Replace(".", ",")
    End Sub

    Private Sub Nien_khoa_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Nien_khoa.BeforePrint
        ' This expects at least nine characters, such as "2016-2022", which becomes "2016 - 2022".
        ' An empty value (no row) stays empty; a shorter one throws.
        If Nien_khoa.Text <> "" Then Nien_khoa.Text = Nien_khoa.Text.Substring(0, 4) & " - " & Nien_khoa.Text.Substring(5, 4)

    End Sub

    Private Sub Noi_sinh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Noi_sinh.BeforePrint
        ' Removes the text wherever it occurs in the value, not only at the start.
        Noi_sinh.Text = Noi_sinh.Text.Replace("Tỉnh ", "")

    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        Dim So_tin_chi_mien_hoc As Integer = GetCurrentColumnValue("So_tin_chi_mien_hoc")
        Dim So_tin_chi_tl As Double = GetCurrentColumnValue("So_tin_chi_tl")
        ' With 120 accumulated and 10 exempt credits, the total label shows "130" and the note
        ' shows 10 with D2 padding, so 5 would read "05"; at zero both labels keep their bound or
        ' designer text.
        If So_tin_chi_mien_hoc > 0 Then
            Me.So_tin_chi_tl.Text = So_tin_chi_tl + So_tin_chi_mien_hoc
            Me.So_tin_chi_mien_hoc.Text = "(Số tín chỉ miễn học: " & So_tin_chi_mien_hoc.ToString("D2") & ")"
        End If
    End Sub
End Class
End Namespace
