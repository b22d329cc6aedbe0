' Builds an English per-student grade report. Header labels are filled in code, and the remaining
' labels are bound to the columns of the grade table. The constructor uses the first row of the
' thesis table for the title and committee names, sets the grade table as the data source, and
' then wires each label to a column. At print time, three BeforePrint handlers rewrite the bound
' values for each row. The signing line is stamped once, from the clock, when the report is
' constructed.
Namespace TorvoLor
Public Class rptBangDiemCaNhan_ThacSy_ENG
    ''' <summary>
    ''' The signing line joins the place title, the month name and the ordinal day with the current
    ''' year. For example, on the 2nd of March it reads "&lt;place&gt;, March 2nd &lt;year&gt;".
    ''' </summary>
    Sub New(dt As DataTable, dtLuanAn As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Ngay_ky.Text = (ReportModel.ChuyenSangKhongDau(ReportModel.Tieu_de_noi_ki) & ", " & Thang() & " " & Ngay() & " " & Date.Now.Year)
        ' Only the first thesis row is read. If the table is empty, the title and committee labels
        ' keep their designer text.
        If dtLuanAn.Rows.Count > 0 Then
            Ten_luan_an_EN.Text = dtLuanAn.Rows(0)("Ten_luan_an_EN").ToString()
            Ho_ten_chu_tich.Text = ReportModel.ChuyenSangKhongDau(dtLuanAn.Rows(0)("Ho_ten_chu_tich").ToString())
            Ho_ten_thu_ky.Text = ReportModel.ChuyenSangKhongDau(dtLuanAn.Rows(0)("Ho_ten_thu_ky").ToString())
            Ho_ten_phan_bien1.Text = ReportModel.ChuyenSangKhongDau(dtLuanAn.Rows(0)("Ho_ten_phan_bien1").ToString())
            Ho_ten_phan_bien2.Text = ReportModel.ChuyenSangKhongDau(dtLuanAn.Rows(0)("Ho_ten_phan_bien2").ToString())
            Ho_ten_uy_vien1.Text = ReportModel.ChuyenSangKhongDau(dtLuanAn.Rows(0)("Ho_ten_uy_vien1").ToString())

            ' HocVan_Eng runs after ChuyenSangKhongDau, so its title matching works on the already
            ' converted text.
            Ten_luan_an_EN.Text = HocVan_Eng(Ten_luan_an_EN.Text)
            Ho_ten_chu_tich.Text = HocVan_Eng(Ho_ten_chu_tich.Text)
            Ho_ten_thu_ky.Text = HocVan_Eng(Ho_ten_thu_ky.Text)
            Ho_ten_phan_bien1.Text = HocVan_Eng(Ho_ten_phan_bien1.Text)
            Ho_ten_phan_bien2.Text = HocVan_Eng(Ho_ten_phan_bien2.Text)
            Ho_ten_uy_vien1.Text = HocVan_Eng(Ho_ten_uy_vien1.Text)
        End If
        ' DataSource must be set before Binding, because Binding passes DataSource into every
        ' DataBindings.Add call.
        DataSource = dt
        Binding()
    End Sub
    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The birth date prints as day/month/year, for example 05/09/1998.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh_En")
        Ma_chuyen_nganh.DataBindings.Add("Text", DataSource, "Ma_chuyen_nganh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Ten_tinh")
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao_En")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Khoa_hoc")
        So_TC_Tichluy.DataBindings.Add("Text", DataSource, "So_TC_Tichluy")
        TBCHT10.DataBindings.Add("Text", DataSource, "TBCHT10")
        TBCHT4.DataBindings.Add("Text", DataSource, "TBCHT4")


        Ten_tieng_anh.DataBindings.Add("Text", DataSource, "Ten_tieng_anh")
        ' The credit label reads the So_hoc_trinh column, not a column named So_tin_chi.
        So_tin_chi.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        TBCMH_l1.DataBindings.Add("Text", DataSource, "TBCMH_l1")
        Diem_so_l1.DataBindings.Add("Text", DataSource, "Diem_so_l1")
        Diem_chu_l1.DataBindings.Add("Text", DataSource, "Diem_chu_l1")
        TBCMH_l2.DataBindings.Add("Text", DataSource, "TBCMH_l2")
        Diem_so_l2.DataBindings.Add("Text", DataSource, "Diem_so_l2")
        Diem_chu_l2.DataBindings.Add("Text", DataSource, "Diem_chu_l2")
    End Sub
    ''' <summary>
    ''' Returns Object. Because every month from 1 to 12 has a case, the result is always a month
    ''' name.
    ''' </summary>
    Private Function Thang()
        Dim tenThang As Object
        Select Case DateTime.Now.Month
            Case 1
                tenThang = "January"
            Case 2
                tenThang = "February"
            Case 3
                tenThang = "March"
            Case 4
                tenThang = "April"
            Case 5
                tenThang = "May"
            Case 6
                tenThang = "June"
            Case 7
                tenThang = "July"
            Case 8
                tenThang = "August"
            Case 9
                tenThang = "September"
            Case 10
                tenThang = "October"
            Case 11
                tenThang = "November"
            Case 12
                tenThang = "December"
        End Select
        Return tenThang
    End Function
    Private Function Ngay() As String
        Dim soNgay As String = DateTime.Now.Day
        If soNgay <= 0 Then Return soNgay.ToString()
        ' The digits 11, 12 and 13 are checked before the last digit, so 12 gives "12th", 22 gives
        ' "22nd" and 31 gives "31st".
        Dim Ngay10 As Double = soNgay Mod 100
        If Ngay10 = 11 OrElse Ngay10 = 12 OrElse Ngay10 = 13 Then Return soNgay & "th"
        Dim Ngay1 As Double = soNgay Mod 10
        Select Case Ngay1
            Case 1
                Return soNgay & "st"
            Case 2
                Return soNgay & "nd"
            Case 3
                Return soNgay & "rd"
            Case Else
                Return soNgay & "th"
        End Select
    End Function

    Private Function HocVan_Eng(text As String) As String
        ' "PGS.TS." must be replaced first. Otherwise the "TS." pass would turn it into "PGS.Dr.".
        ' Both replacements are case-sensitive and apply to every match.
        Dim temp As String = text.Replace("PGS.TS.", "Assoc.Prof.")
        temp = temp.Replace("TS.", "Dr.")
        Return temp
    End Function

    Private Sub Gioi_tinh_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Gioi_tinh.BeforePrint
        Dim text As String = Report.GetCurrentColumnValue("Gioi_tinh")
        ' Only the exact value "Nam" prints "Male". Any other value, including empty, prints
        ' "Female".
        If text = "Nam" Then
            Gioi_tinh.Text = "Male"
        Else
            Gioi_tinh.Text = "Female"
        End If
    End Sub

    Private Sub Noi_sinh_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Noi_sinh.BeforePrint
        ' Runs at print time for each row, so the bound birthplace is converted before it is
        ' shown.
        Noi_sinh.Text = ReportModel.ChuyenSangKhongDau(Noi_sinh.Text)
    End Sub

    Private Sub Ho_ten_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        Ho_ten.Text = ReportModel.ChuyenSangKhongDau(Ho_ten.Text)
    End Sub
End Class
End Namespace
