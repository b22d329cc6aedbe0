' Builds a two-language report, Vietnamese and English, from an optional DataView. The constructor
' assigns the view as the report's data source and fills the fixed date and place labels. It then
' calls Binding to attach per-record columns to labels. The date labels are set only once, from
' the first row's Ngay_QD or else from the current date, so every printed record shows the same
' date while names, birth dates, majors, rankings and numbers follow each row.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptBangTotNghiep_CuNhan
    ''' <summary>
    ''' When no view is passed, the data source stays Nothing and the constructor takes the
    ''' current-date branch below.
    ''' </summary>
    Sub New(Optional ByVal dv As DataView = Nothing)
        InitializeComponent()
        Me.DataSource = dv
        ' Only row 0 supplies the date. The Count check keeps dv(0) from failing on an empty view,
        ' and a database-null Ngay_QD becomes an empty string through ToString, so it also falls
        ' back to today's date.
        If dv IsNot Nothing AndAlso dv.Count > 0 AndAlso dv(0)("Ngay_QD").ToString <> "" Then
            ' Day and month are padded to two digits by hand: day 7 becomes "07" because 7 is not
            ' above 9, while day 12 stays "12".
            Ngay.Text = IIf(CDate(dv(0)("Ngay_QD")).Day > 9, CDate(dv(0)("Ngay_QD")).Day.ToString, "0" & CDate(dv(0)("Ngay_QD")).Day.ToString)
            Thang.Text = IIf(CDate(dv(0)("Ngay_QD")).Month > 9, CDate(dv(0)("Ngay_QD")).Month.ToString, "0" & CDate(dv(0)("Ngay_QD")).Month.ToString)
            Nam.Text = CDate(dv(0)("Ngay_QD")).Year().ToString
            Ngay_en.Text = IIf(CDate(dv(0)("Ngay_QD")).Day > 9, CDate(dv(0)("Ngay_QD")).Day.ToString, "0" & CDate(dv(0)("Ngay_QD")).Day.ToString)
            ' The English month label pairs the month name with the year, so month 3 gives "March
            ' " followed by the year. Nam_en repeats the year on its own.
            Select Case CDate(dv(0)("Ngay_QD")).Month
                Case 1
                    Thang_en.Text = "January " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 2
                    Thang_en.Text = "February " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 3
                    Thang_en.Text = "March " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 4
                    Thang_en.Text = "April " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 5
                    Thang_en.Text = "May " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 6
                    Thang_en.Text = "June " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 7
                    Thang_en.Text = "July " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 8
                    Thang_en.Text = "August " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 9
                    Thang_en.Text = "September " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 10
                    Thang_en.Text = "October " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 11
                    Thang_en.Text = "November " & CDate(dv(0)("Ngay_QD")).Year().ToString
                Case 12
                    Thang_en.Text = "December " & CDate(dv(0)("Ngay_QD")).Year().ToString
            End Select
            Nam_en.Text = CDate(dv(0)("Ngay_QD")).Year().ToString
        Else
            ' This branch produces the same layout as above but reads the machine clock, so
            ' reprinting on another day changes the printed date.
            Ngay.Text = IIf(CDate(Date.Now).Day > 9, CDate(Date.Now).Day.ToString, "0" & CDate(Date.Now).Day.ToString)
            Thang.Text = IIf(CDate(Date.Now).Month > 9, CDate(Date.Now).Month.ToString, "0" & CDate(Date.Now).Month.ToString)
            Nam.Text = CDate(Date.Now).Year().ToString
            Ngay_en.Text = IIf(CDate(Date.Now).Day > 9, CDate(Date.Now).Day.ToString, "0" & CDate(Date.Now).Day.ToString)
            Select Case CDate(Date.Now).Month
                Case 1
                    Thang_en.Text = "January " & CDate(Date.Now).Year.ToString
                Case 2
                    Thang_en.Text = "February " & CDate(Date.Now).Year().ToString
                Case 3
                    Thang_en.Text = "March " & CDate(Date.Now).Year().ToString
                Case 4
                    Thang_en.Text = "April " & CDate(Date.Now).Year().ToString
                Case 5
                    Thang_en.Text = "May " & CDate(Date.Now).Year().ToString
                Case 6
                    Thang_en.Text = "June " & CDate(Date.Now).Year().ToString
                Case 7
                    Thang_en.Text = "July " & CDate(Date.Now).Year().ToString
                Case 8
                    Thang_en.Text = "August " & CDate(Date.Now).Year().ToString
                Case 9
                    Thang_en.Text = "September " & CDate(Date.Now).Year().ToString
                Case 10
                    Thang_en.Text = "October " & CDate(Date.Now).Year().ToString
                Case 11
                    Thang_en.Text = "November " & CDate(Date.Now).Year().ToString
                Case 12
                    Thang_en.Text = "December " & CDate(Date.Now).Year().ToString
            End Select
            Nam_en.Text = CDate(Date.Now).Year().ToString
        End If
        ' The place of signing is fixed text in both languages and is not read from the data.
        Tieu_de_noi_ky.Text = "Hà Nội"
        Tieu_de_noi_ky_en.Text = "Hanoi"
        ' This call must stay after the DataSource assignment, because each binding captures
        ' Me.DataSource at the moment it is added.
        Me.Binding()
    End Sub

    ''' <summary>
    ''' Each binding links a label's Text to a named column, so the label shows that column's value
    ''' for whichever record is being printed.
    ''' </summary>
    Sub Binding()

        Ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten_vn")
        Ten_en.DataBindings.Add("Text", Me.DataSource, "Ho_ten_En")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh_bang")
        Ngay_sinh_en.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh_En")
        Nganh_dao_tao.DataBindings.Add("Text", Me.DataSource, "Ten_nganh_hoa")
        Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Nganh_dao_tao_en.DataBindings.Add("Text", Me.DataSource, "Ten_nganh_En_hoa")
        Xep_loai_en.DataBindings.Add("Text", Me.DataSource, "Xep_hang_En")
        Ten_he_en.DataBindings.Add("Text", Me.DataSource, "Ten_he_En")

        ' The English label for the number reads the So_bang column, and So_vao_so feeds both the
        ' Vietnamese and the English label.
        So_bang_en.DataBindings.Add("Text", Me.DataSource, "So_bang")
        So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")
        So_vao_so_en.DataBindings.Add("Text", Me.DataSource, "So_vao_so")

    End Sub

End Class
End Namespace
