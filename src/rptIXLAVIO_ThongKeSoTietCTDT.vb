' Prints a training-programme report that lists subjects grouped by knowledge block, with
' per-group subtotals of credits, class periods and hours. The constructor fills the headings from
' the first data row and binds detail cells to table columns. At print time the handlers run in a
' fixed order. The report's BeforePrint resets the group counter, and each group header numbers
' its group and zeroes the sums. Each detail cell's BeforePrint adds its value, and GroupFooter1
' writes the sums out.
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Controls

Namespace TorvoLor
Public Class rptIXLAVIO_ThongKeSoTietCTDT
    ''' <summary>
    ''' Group counter used for the Roman-numeral label. It is reset at the start of each report
    ''' print, so a reprint starts again from one.
    ''' </summary>
    Dim count As Integer = 0
    ''' <summary>
    ''' Per-group running totals. They are zeroed in GroupHeader2, grown by the detail-cell handlers
    ''' and read only in GroupFooter1.
    ''' </summary>
    Dim sum_Sotc As Integer = 0
    Dim sum_Sotc_lt As Integer = 0
    Dim sum_Sotc_th_truong As Integer = 0
    Dim sum_Sotc_th_bv As Integer = 0
    Dim sum_SoTiet As Integer = 0
    Dim sum_SoTiet_lt As Integer = 0
    Dim sum_SoTiet_th_truong As Integer = 0
    Dim sum_SoTiet_th_bv As Integer = 0
    Dim sum_Gio As Integer = 0
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.DataSource = dt
        ' With an empty table the designer's heading texts stay unchanged. Otherwise only row 0
        ' supplies the major, speciality, system and course, so the headings assume every row
        ' shares them.
        If dt.Rows.Count > 0 Then
            Tieu_de1.Text = "CHƯƠNG TRÌNH ĐÀO TẠO ĐẠI HỌC NGÀNH " + dt.Rows(0).Item("Ten_nganh").ToString.ToUpper + ","
            Tieu_de2.Text = "CHUYÊN NGÀNH " + dt.Rows(0).Item("Chuyen_nganh").ToString.ToUpper + ", HỆ " + dt.Rows(0).Item("Ten_he").ToString.ToUpper
            tieu_de3.Text = "KHÓA HỌC " + dt.Rows(0).Item("Khoa_hoc").ToString.ToUpper
        End If
        ' The signing line uses the machine's date at construction time, not at print time.
        Noi_ky.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + DateTime.Now.Day.ToString + " tháng " + DateTime.Now.Month.ToString + " năm " + DateTime.Now.Year.ToString
        Binding()
    End Sub

    Private Sub Binding()
        GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_kien_thuc"))
        Kien_thuc.DataBindings.Add("Text", Me.DataSource, "Ten_kien_thuc")
        Ten_mon_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        So_tc_lt.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh_ly_thuyet")
        So_tc_th_truong.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh_thuc_hanh")
        So_tc_th_bv.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh_thuc_tap")
        Tong_so_dv_hoc_trinh.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh")
        So_tiet_lt.DataBindings.Add("Text", Me.DataSource, "Ly_thuyet")
        So_tiet_th_truong.DataBindings.Add("Text", Me.DataSource, "Thuc_hanh")
        So_tiet_th_bv.DataBindings.Add("Text", Me.DataSource, "Thuc_tap")
        Tong_so_tiet.DataBindings.Add("Text", Me.DataSource, "Tong_so_tiet")
        Thoi_gian_hoc.DataBindings.Add("Text", Me.DataSource, "So_gio")
    End Sub

    Private Sub rptIXLAVIO_ThongKeSoTietCTDT_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        ' Only count is reset here. The sums are reset per group instead.
        count = 0
    End Sub

    Private Sub GroupHeader2_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeader2.BeforePrint
        ' Groups are numbered 1, 2, 3… in print order, and ReportModel.ToRoman turns each number
        ' into the label.
        count += 1
        STT.Text = ReportModel.ToRoman(count) + "."
        ' Zeroing here keeps each footer limited to its own group's rows.
        sum_Sotc = 0
        sum_Sotc_lt = 0
        sum_Sotc_th_truong = 0
        sum_Sotc_th_bv = 0
        sum_SoTiet = 0
        sum_SoTiet_lt = 0
        sum_SoTiet_th_truong = 0
        sum_SoTiet_th_bv = 0
        sum_Gio = 0

    End Sub

    Private Sub So_tc_lt_BeforePrint(sender As Object, e As PrintEventArgs) Handles So_tc_lt.BeforePrint
        ' IsNumeric skips blank or non-numeric cells. CInt rounds fractional text to even, so
        ' "2.5" adds 2 and "3.5" adds 4.
        If IsNumeric(So_tc_lt.Text) Then
            sum_Sotc_lt += CInt(So_tc_lt.Text)
        End If
    End Sub

    Private Sub So_tc_th_truong_BeforePrint(sender As Object, e As PrintEventArgs) Handles So_tc_th_truong.BeforePrint
        If IsNumeric(So_tc_th_truong.Text) Then
            sum_Sotc_th_truong += CInt(So_tc_th_truong.Text)
        End If
    End Sub

    Private Sub So_tc_th_bv_BeforePrint(sender As Object, e As PrintEventArgs) Handles So_tc_th_bv.BeforePrint
        If IsNumeric(So_tc_th_bv.Text) Then
            sum_Sotc_th_bv += CInt(So_tc_th_bv.Text)
        End If
    End Sub

    ''' <summary>
    ''' The total-credits sum comes from its own column, not from adding the three component sums,
    ''' so the footer can differ from their total if the data does.
    ''' </summary>
    Private Sub Tong_so_dv_hoc_trinh_BeforePrint(sender As Object, e As PrintEventArgs) Handles Tong_so_dv_hoc_trinh.BeforePrint
        If IsNumeric(Tong_so_dv_hoc_trinh.Text) Then
            sum_Sotc += CInt(Tong_so_dv_hoc_trinh.Text)
        End If
    End Sub

    Private Sub So_tiet_lt_BeforePrint(sender As Object, e As PrintEventArgs) Handles So_tiet_lt.BeforePrint
        If IsNumeric(So_tiet_lt.Text) Then
            sum_SoTiet_lt += CInt(So_tiet_lt.Text)
        End If
    End Sub

    Private Sub So_tiet_th_truong_BeforePrint(sender As Object, e As PrintEventArgs) Handles So_tiet_th_truong.BeforePrint
        If IsNumeric(So_tiet_th_truong.Text) Then
            sum_SoTiet_th_truong += CInt(So_tiet_th_truong.Text)
        End If
    End Sub

    Private Sub So_tiet_th_bv_BeforePrint(sender As Object, e As PrintEventArgs) Handles So_tiet_th_bv.BeforePrint
        If IsNumeric(So_tiet_th_bv.Text) Then
            sum_SoTiet_th_bv += CInt(So_tiet_th_bv.Text)
        End If
    End Sub

    Private Sub Tong_so_tiet_BeforePrint(sender As Object, e As PrintEventArgs) Handles Tong_so_tiet.BeforePrint
        If IsNumeric(Tong_so_tiet.Text) Then
            sum_SoTiet += CInt(Tong_so_tiet.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the other cells: a non-numeric hours cell adds nothing.
    ''' </summary>
    Private Sub Thoi_gian_hoc_BeforePrint(sender As Object, e As PrintEventArgs) Handles Thoi_gian_hoc.BeforePrint
        If IsNumeric(Thoi_gian_hoc.Text) Then
            sum_Gio += CInt(Thoi_gian_hoc.Text)
        End If
    End Sub

    Private Sub GroupFooter1_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupFooter1.BeforePrint
        ' Integer sums are assigned to Text through implicit conversion. For example, theory cells
        ' of 2 and 3 in one group make this footer's theory credit cell show 5.
        Tong_so_dv_hoc_trinh_group.Text = sum_Sotc
        So_tc_lt_group.Text = sum_Sotc_lt
        So_tc_th_truong_group.Text = sum_Sotc_th_truong
        So_tc_th_bv_group.Text = sum_Sotc_th_bv
        Tong_so_tiet_group.Text = sum_SoTiet
        So_tiet_lt_group.Text = sum_SoTiet_lt
        So_tiet_th_truong_group.Text = sum_SoTiet_th_truong
        So_tiet_th_bv_group.Text = sum_SoTiet_th_bv
        Thoi_gian_hoc_group.Text = sum_Gio
    End Sub
End Class
End Namespace
