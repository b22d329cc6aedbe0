' Prints a student's grade transcript from a DataTable, one detail row per course, with student
' details in the header and credit and average totals in the footer. The constructor first binds
' the fixed fields and fills title and signature text from ReportModel. It then reads the print
' date and score row height from the first row of a second table. Next it removes or keeps the
' term and conduct-grade columns depending on which filter arguments are set, and binds the
' options-dependent fields. BeforePrint handlers reshape values as each band prints: Roman term
' numbers, comma decimals, a shorter province name and a tighter footer when there are no exempt
' credits.
Namespace TorvoLor
Public Class rptIXLAVIO_BangDiemHocTap_ToanKhoa

    ''' <summary>
    ''' Score row height taken from the report settings table; it stays 0 unless that table supplies
    ''' a positive value, in which case the designer heights are kept.
    ''' </summary>
    Private mHeightRowDiem As Double = 0
    Public Sub New(dt As DataTable, Hoc_ky As Integer, Nam_hoc As String, Tieu_de2 As String, ID_mon_chon As String, HienThiDiemTichLuy As Boolean, dtBaoCao As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        Bindings()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        lblTieu_de.Text = Tieu_de2
        ' The month gets format "D2" only when it is 1 or 2, so January prints "01" but March
        ' prints "3"; today's date is the default until a valid Ngay_in replaces it below.
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki + ", ngày " & DateTime.Now.ToString("dd") & " tháng " & DateAndTime.Now.Month.ToString(IIf(DateAndTime.Now.Month <= 2, "D2", "")) & " năm " & DateTime.Now.ToString("yyyy")
        ' With no settings row, today's date and the designer row height are kept.
        If dtBaoCao.Rows.Count > 0 Then
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString) Then
                Dim date_in As Date = dtBaoCao.Rows(0)("Ngay_in").ToString
                Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki + ", ngày " & date_in.ToString("dd") & " tháng " & date_in.Month.ToString(IIf(date_in.Month <= 2, "D2", "")) & " năm " & date_in.ToString("yyyy")
            End If
            ' The empty-string check runs first through AndAlso, so an empty or null value never
            ' reaches the numeric comparison.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString
            End If
        End If

        If mHeightRowDiem > 0 Then
            Me.TableRow_Auto.HeightF = mHeightRowDiem
            Me.Detail.HeightF = mHeightRowDiem
        End If

        ' "0" means no single course was chosen. A chosen course wins over the term and year
        ' filters: it removes the term column and its header row, and shifts the row up 25 units.
        ' The header shrinks by the same 25 so no gap is left.
        If ID_mon_chon <> "0" Then
            XrTable1.DeleteColumn(hHoc_ky1)
            XrTable1.DeleteRow(XrTableRow2)
            XrTable2.DeleteColumn(Ky_thu)
            lblXepLoaiRL.Visible = False
            Xep_loai_rl.Visible = False
            Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
            XrTableRow2.LocationF = New PointF(XrTableRow2.LocationF.X, XrTableRow2.LocationF.Y - 25)
            ReportHeader.HeightF = ReportHeader.HeightF - 25
        ElseIf Hoc_ky > 0 And Nam_hoc <> "" Then  'theo Năm học học kỳ thì ẩn xếp loại rèn luyện
            XrTable1.DeleteColumn(hHoc_ky1)
            XrTable2.DeleteColumn(Ky_thu)
            lblXepLoaiRL.Visible = False
            Xep_loai_rl.Visible = False
            Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
        ElseIf Nam_hoc <> "" Then
            Ky_thu.DataBindings.Add("Text", Me.DataSource, "Hoc_ky")
            lblXepLoaiRL.Visible = False
            Xep_loai_rl.Visible = False
            Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
        Else 'theo toàn khoá
            Ky_thu.DataBindings.Add("Text", Me.DataSource, "Ky_thu")
            Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
        End If


        ' The flag switches both labels and columns between accumulated values (So_tin_chi_tl,
        ' TBCTL10, TBCTL4) and study values (So_tin_chi_hoc_tap, TBCHT10, TBCHT4).
        If HienThiDiemTichLuy Then
            lblTongSoTinChi.Text = "Tổng số tín chỉ tích lũy:"
            So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
            lblTBCHT10.Text = "Điểm tích lũy thang điểm 10:"
            lblTBCHT4.Text = "Điểm tích lũy thang điểm 4:"
            ' The first row's ThongTu_QuyChe decides the decimals for every row: "08" gives one
            ' place, otherwise two, so 3.456 prints as 3.5 or 3.46 before the comma swap.
            If (dt.Rows.Count > 0 AndAlso dt.Rows(0)("ThongTu_QuyChe").ToString = "08") Then
                TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCTL10", "{0:n1}")
                TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCTL4", "{0:n1}")
            Else
                TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCTL10", "{0:n2}")
                TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCTL4", "{0:n2}")
            End If
        Else
            So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_hoc_tap")
            lblTBCHT10.Text = "Điểm học tập thang điểm 10:"
            lblTBCHT4.Text = "Điểm học tập thang điểm 4:"
            If (dt.Rows.Count > 0 AndAlso dt.Rows(0)("ThongTu_QuyChe").ToString = "08") Then
                TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n1}")
                TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT4", "{0:n1}")
            Else
                TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
                TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT4", "{0:n2}")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Binds the fields that every variant shows; Ten_tinh displays the Noi_sinh column. It must
    ''' run after DataSource is set, because each binding takes Me.DataSource.
    ''' </summary>
    Private Sub Bindings()
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Ten_tinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        So_hoc_trinh.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh")
        TBCMH.DataBindings.Add("Text", Me.DataSource, "TBCMH", "{0:n1}")
        Diem_chu.DataBindings.Add("Text", Me.DataSource, "Diem_chu")
        TBCMH4.DataBindings.Add("Text", Me.DataSource, "Diem_so")
        Xep_loai_rl.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl")
    End Sub

    Private Sub ReportHeader_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles ReportHeader.BeforePrint
        ' When major and specialization match, the specialization labels and value are hidden so
        ' the same name does not print twice.
        Dim Ten_nganh As String = Me.Report.GetCurrentColumnValue("Ten_nganh").ToString
        Dim Chuyen_nganh As String = Me.Report.GetCurrentColumnValue("Chuyen_nganh").ToString
        If Ten_nganh = Chuyen_nganh Then
            lblChuyen_nganh.Visible = False
            lblChuyen_nganh2.Visible = False
            Me.Chuyen_nganh.Visible = False
        End If
    End Sub
    Private Sub Hoc_ky_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Ky_thu.BeforePrint
        ' Converts the bound term number through ReportModel.ToRoman at print time, whichever
        ' column it was bound to.
        Ky_thu.Text = ReportModel.ToRoman(Ky_thu.Text)
    End Sub
    Private Sub Ten_tinh_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Ten_tinh.BeforePrint
        ' Removes every occurrence of "Tỉnh " from the birthplace text.
        Ten_tinh.Text = Ten_tinh.Text.Replace("Tỉnh ", "")
    End Sub
    Private Sub Nien_khoa_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Nien_khoa.BeforePrint
        ' Takes years at positions 0–3 and 5–8, so "2019-2023" becomes "2019 - 2023"; Substring
        ' raises an exception for text shorter than 9 characters.
        Nien_khoa.Text = Nien_khoa.Text.Substring(0, 4) & " - " & Nien_khoa.Text.Substring(5, 4)
    End Sub
    Private Sub Ho_ten_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        Ho_ten.Text = ReportModel.VietHoaChuCaiDau(Ho_ten.Text)
    End Sub

    Private Sub TBCMH_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles TBCMH.BeforePrint
        ' Every "." becomes ",", so "7.5" prints as "7,5"; the three handlers below do the same.
        TBCMH.Text = TBCMH.Text.Replace(".", ",")
    End Sub
    Private Sub TBCMH4_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles TBCMH4.BeforePrint
        TBCMH4.Text = TBCMH4.Text.Replace(".", ",")
    End Sub

    Private Sub TBCHT10_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles TBCHT10.BeforePrint
        TBCHT10.Text = TBCHT10.Text.Replace(".", ",")
    End Sub
    Private Sub TBCHT_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles TBCHT.BeforePrint
        TBCHT.Text = TBCHT.Text.Replace(".", ",")
    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        ' Reads the exempt credits from the current row. "d2" pads them, so 5 shows as "05".
        Dim So_tin_chi_mien_hoc As Integer = Me.Report.GetCurrentColumnValue("So_tin_chi_mien_hoc")
        If So_tin_chi_mien_hoc > 0 Then
            Me.So_tin_chi_mien_hoc.Text = "Số tín chỉ được miễn học:      " & So_tin_chi_mien_hoc.ToString("d2")
        Else
            ' With no exempt credits, the line is hidden and the four average labels and values
            ' move up 23 units to close its space.
            Me.So_tin_chi_mien_hoc.Visible = False
            lblTBCHT10.LocationF = New PointF(lblTBCHT10.LocationF.X, lblTBCHT10.LocationF.Y - 23)
            lblTBCHT4.LocationF = New PointF(lblTBCHT4.LocationF.X, lblTBCHT4.LocationF.Y - 23)
            TBCHT10.LocationF = New PointF(TBCHT10.LocationF.X, TBCHT10.LocationF.Y - 23)
            TBCHT.LocationF = New PointF(TBCHT.LocationF.X, TBCHT.LocationF.Y - 23)
        End If
    End Sub


End Class
End Namespace
