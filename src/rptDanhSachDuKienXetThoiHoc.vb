' Builds a printed list of students being considered for academic dismissal from a DataTable, with
' column titles naming the semesters compared. The constructor works out a previous semester and a
' following semester from Hoc_ky and Nam_hoc, and writes those labels into the header and footer
' captions. It assigns DataSource before calling Binding, so each row's fields can fill the detail
' controls. The BeforePrint handlers copy the header text into the matching footer labels again at
' print time.
Namespace TorvoLor
Public Class rptDanhSachDuKienXetThoiHoc
    Sub New(ByVal dt As DataTable, ByVal Tieu_de As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String, ByVal Dieu_kien_xet As String)
        InitializeComponent()
        Me.DataSource = dt
        txtTieu_de.Text = Tieu_de
        ' khai báo để chưa giá trị xét thôi học theo học kì
        Dim ky_truoc As Integer = Hoc_ky
        Dim nam_hoc_truoc As String = Nam_hoc
        Dim ky_truoc_2 = 0
        Dim nam_hoc_truoc_2 As String = ""
        ' For "2023-2024", semester 2 gives a previous term of 1/2023-2024 and a third term of
        ' 1/2024-2025.
        If Hoc_ky = 2 Then
            ky_truoc = 1
            nam_hoc_truoc = Nam_hoc
            ky_truoc_2 = 1
            Dim mang_nam As String() = Nam_hoc.Split("-")
            ' The year part is a string, and the code adds an integer to it as a number. For
            ' example, "2023"+1 gives 2024.
            nam_hoc_truoc_2 = (mang_nam(0) + 1) & "-" & (mang_nam(0) + 2)

        ElseIf Hoc_ky = 1 Then
            ky_truoc = 2
            Dim mang_nam As String() = Nam_hoc.Split("-")
            ' For "2023-2024", semester 1 gives a previous term of 2/2022-2023 and a third term of
            ' 2/2023-2024.
            nam_hoc_truoc = (mang_nam(0) - 1) & "-" & mang_nam(0)
            ky_truoc_2 = 2
            nam_hoc_truoc_2 = Nam_hoc
        End If

        ' Substring(2,2) and Substring(7,2) expect the form "yyyy-yyyy". For example, "2022-2023"
        ' becomes "22-23", so the caption reads "Số TCĐK 2/22-23".
        hTCDK_ky_truoc.Text = "Số TCĐK " & ky_truoc & "/" & nam_hoc_truoc.Substring(2, 2) & "-" & nam_hoc_truoc.Substring(7, 2)
        fTCDK_ky_truoc.Text = hTCDK_ky_truoc.Text
        hTBCHT_ky_truoc.Text = "Điểm TBC " & ky_truoc & "/" & nam_hoc_truoc.Substring(2, 2) & "-" & nam_hoc_truoc.Substring(7, 2)
        fTBCHT_ky_truoc.Text = hTBCHT_ky_truoc.Text
        hTCDK_ky.Text = "Số TCĐK " & Hoc_ky & "/" & Nam_hoc.Substring(2, 2) & "-" & Nam_hoc.Substring(7, 2)
        fhTCDK_ky.Text = hTCDK_ky.Text
        hTBCHT_ky.Text = "Điểm TBC " & Hoc_ky & "/" & Nam_hoc.Substring(2, 2) & "-" & Nam_hoc.Substring(7, 2)
        fhTBCHT_ky.Text = hTBCHT_ky.Text
        hSo_tin_chi_dk.Text = "Số TCĐK " & ky_truoc_2 & "/" & nam_hoc_truoc_2.Substring(2, 2) & "-" & nam_hoc_truoc_2.Substring(7, 2)
        ' hiển thị nội dung xét buộc thôi học
        lblDieu_kien.Text = Dieu_kien_xet
        lblhTCDK_ky_truoc.Text = "Số tín chỉ đăng kí học kì " & ky_truoc & " năm học " & nam_hoc_truoc
        lblTBCHT_ky_truoc.Text = "Điểm trung bình trung học kì " & ky_truoc & " năm học " & nam_hoc_truoc
        lblhTCDK_ky.Text = "Số tín chỉ đăng kí học kì " & Hoc_ky & " năm học " & Nam_hoc
        lblTBCHT_ky.Text = "Điểm trung bình trung học kì " & Hoc_ky & " năm học " & Nam_hoc
        f_So_tin_chi_dk.Text = "Số tín chỉ đăng kí học kì " & ky_truoc_2 & " năm học " & nam_hoc_truoc_2
        ' đổ dữ liệu vào report


        Binding()
    End Sub
    Private Sub Binding()

        ' These column names must exist in dt, and some differ from the control names. This must
        ' run after DataSource is set.
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        So_TCHT_Ky_Truoc.DataBindings.Add("Text", DataSource, "So_tin_chi_dk_ky_truoc")
        ' Averages are shown with two decimal places. For example, 6.5 prints as 6.50.
        TBCHT_Ky_Truoc.DataBindings.Add("Text", DataSource, "TBCHT_Ky_Truoc", "{0:n2}")
        So_TCHT_Ky.DataBindings.Add("Text", DataSource, "So_tin_chi_dk_ky_nay")
        TBCHT_Ky.DataBindings.Add("Text", DataSource, "TBCHT_Ky", "{0:n2}")
        So_TC_No.DataBindings.Add("Text", DataSource, "So_TC_No")
        TBCHT.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        So_TCTL.DataBindings.Add("Text", DataSource, "So_TCTL")
        TBCTL.DataBindings.Add("Text", DataSource, "TBCTL", "{0:n2}")
        So_tin_chi_dk_ky_sau.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_dk")
    End Sub

    ''' <summary>
    ''' The header caption is copied again just before printing, so the footer always matches the
    ''' header.
    ''' </summary>
    Private Sub fTCDK_ky_truoc_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles fTCDK_ky_truoc.BeforePrint
        fTCDK_ky_truoc.Text = hTCDK_ky_truoc.Text
    End Sub

    Private Sub fTBCHT_ky_truoc_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles fTBCHT_ky_truoc.BeforePrint
        fTBCHT_ky_truoc.Text = hTBCHT_ky_truoc.Text
    End Sub

    Private Sub fhTCDK_ky_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles fhTCDK_ky.BeforePrint
        fhTCDK_ky.Text = hTCDK_ky.Text
    End Sub

    Private Sub fhTBCHT_ky_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles fhTBCHT_ky.BeforePrint
        fhTBCHT_ky.Text = hTBCHT_ky.Text
    End Sub

    Private Sub XrLabel8_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles lblSo_tin_chi_dk.BeforePrint
        lblSo_tin_chi_dk.Text = hSo_tin_chi_dk.Text
    End Sub
End Class
End Namespace
