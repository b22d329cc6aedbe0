' Builds a report that lists students expected to be considered for an academic warning, with one
' detail row per row of the given DataTable. The constructor works out the previous and next
' semesters from the given semester and school year. It writes those terms into the header
' captions and legend labels, then calls Binding to attach the table's columns to the detail
' cells. Footer cells copy their header captions just before printing, so the header texts must be
' set before rendering starts.
Imports ESS.Bussines

Namespace TorvoLor
Public Class rptDanhSachDuKienXetCanhBaoHocTap
    Sub New(ByVal dt As DataTable, ByVal Tieu_de As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String, ByVal Dieu_kien_xet As String)
        InitializeComponent()
        Me.DataSource = dt
        txtTieu_de.Text = Tieu_de
        Dim Hoc_ky_truoc As Integer = 0
        Dim Nam_hoc_truoc As String = ""
        Dim Hoc_ky_sau As Integer = 0
        Dim Nam_hoc_sau As String = ""

        ' Hoc_ky must be 1 or 2. For semester 2, the previous term is semester 1 of the same year
        ' and the next term is semester 1 of the following year. Any other value leaves both
        ' derived years empty, and the Substring calls below then raise an exception.
        If Hoc_ky = 2 Then
            Hoc_ky_truoc = 1
            Nam_hoc_truoc = Nam_hoc
            Hoc_ky_sau = 1
            Dim Nam_hocSplit() = Nam_hoc.Split("-")
            ' Only the first year of the split is read, and both parts are computed from it. For
            ' example, "2023-2024" gives "2024-2025".
            Nam_hoc_sau = CType(Nam_hocSplit(0), Double) + 1 & "-" & CType(Nam_hocSplit(0), Double) + 2
        ElseIf Hoc_ky = 1 Then
            Hoc_ky_truoc = 2
            Dim Nam_hocSplit() = Nam_hoc.Split("-")
            ' For example, semester 1 of "2023-2024" gives a previous year of "2022-2023".
            Nam_hoc_truoc = CType(Nam_hocSplit(0), Double) - 1 & "-" & Nam_hocSplit(0)
            Hoc_ky_sau = 2
            Nam_hoc_sau = Nam_hoc
        End If

        ' The short form takes characters 2–3 and 7–8, which assumes a "yyyy-yyyy" string. For
        ' example, "2023-2024" becomes "23-24".
        hTCDK_ky_truoc.Text = "Số TCĐK " & Hoc_ky_truoc & "/" & Nam_hoc_truoc.Substring(2, 2) & "-" & Nam_hoc_truoc.Substring(7, 2)
        hTBCHT_ky_truoc.Text = "Điểm TBC " & Hoc_ky_truoc & "/" & Nam_hoc_truoc.Substring(2, 2) & "-" & Nam_hoc_truoc.Substring(7, 2)
        hTCDK_ky.Text = "Số TCĐK " & Hoc_ky & "/" & Nam_hoc.Substring(2, 2) & "-" & Nam_hoc.Substring(7, 2)
        hTBCHT_ky.Text = "Điểm TBC " & Hoc_ky & "/" & Nam_hoc.Substring(2, 2) & "-" & Nam_hoc.Substring(7, 2)
        hSo_tin_chi_dk.Text = "Số TCĐK " & Hoc_ky_sau & "/" & Nam_hoc_sau.Substring(2, 2) & "-" & Nam_hoc_sau.Substring(7, 2)

        lblDieu_kien.Text = Dieu_kien_xet


        lblhTCDK_ky_truoc.Text = "Số tín chỉ đăng kí học kì " & Hoc_ky_truoc & " năm học " & Nam_hoc_truoc
        lblTBCHT_ky_truoc.Text = "Điểm trung bình trung học kì " & Hoc_ky_truoc & " năm học " & Nam_hoc_truoc
        lblhTCDK_ky.Text = "Số tín chỉ đăng kí học kì " & Hoc_ky & " năm học " & Nam_hoc
        lblTBCHT_ky.Text = "Điểm trung bình trung học kì " & Hoc_ky & " năm học " & Nam_hoc

        f_So_tin_chi_dk.Text = "Số tín chỉ đăng kí học kì " & Hoc_ky_sau & " năm học " & Nam_hoc_sau

        Binding()
    End Sub

    ''' <summary>
    ''' The column names must match the DataTable's columns. The {0:n2} format shows averages with
    ''' two decimals. Next-term credits come from the So_tin_chi_dk column.
    ''' </summary>
    Private Sub Binding()
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")

        TBCHT_Ky_Truoc.DataBindings.Add("Text", DataSource, "TBCHT_Ky_Truoc", "{0:n2}")
        So_TCHT_Ky_Truoc.DataBindings.Add("Text", DataSource, "So_tin_chi_dk_ky_truoc")

        So_TCHT_Ky.DataBindings.Add("Text", DataSource, "So_tin_chi_dk_ky_nay")
        TBCHT_Ky.DataBindings.Add("Text", DataSource, "TBCHT_Ky", "{0:n2}")

        So_TC_No.DataBindings.Add("Text", DataSource, "So_TC_No")

        TBCHT.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        So_TCTL.DataBindings.Add("Text", DataSource, "So_TCTL")
        TBCTL.DataBindings.Add("Text", DataSource, "TBCTL", "{0:n2}")

        Lan_canh_bao.DataBindings.Add("Text", DataSource, "Lan_canh_bao")
        So_tin_chi_dk_ky_sau.DataBindings.Add("Text", DataSource, "So_tin_chi_dk")
    End Sub

    ''' <summary>
    ''' The footer label mirrors its header caption, which the constructor has already filled in.
    ''' </summary>
    Private Sub fTCDK_ky_truoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fTCDK_ky_truoc.BeforePrint
        fTCDK_ky_truoc.Text = hTCDK_ky_truoc.Text
    End Sub

    Private Sub fTBCHT_ky_truoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fTBCHT_ky_truoc.BeforePrint
        fTBCHT_ky_truoc.Text = hTBCHT_ky_truoc.Text
    End Sub


    Private Sub fhTCDK_ky_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fhTCDK_ky.BeforePrint
        fhTCDK_ky.Text = hTCDK_ky.Text
    End Sub

    Private Sub fhTBCHT_ky_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fhTBCHT_ky.BeforePrint
        fhTBCHT_ky.Text = hTBCHT_ky.Text
    End Sub

    ''' <summary>
    ''' Despite its name, this handler serves lblSo_tin_chi_dk and copies the next-term header
    ''' caption into it.
    ''' </summary>
    Private Sub XrLabel8_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblSo_tin_chi_dk.BeforePrint
        lblSo_tin_chi_dk.Text = hSo_tin_chi_dk.Text
    End Sub
End Class
End Namespace
