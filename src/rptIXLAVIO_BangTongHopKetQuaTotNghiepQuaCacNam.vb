' Builds a grouped summary report whose year columns are created at run time for the inclusive
' range Tu_nam to Den_nam. The constructor copies heading texts from ReportModel and binds the
' given DataTable. It then runs seven identical loops, one per field prefix pair. Each pass adds a
' year header cell to XrTableRow2, an "SL" and a "(%)" subheader to XrTableRow3, and matching
' bound detail cells to XrTableRow6. Rows are grouped by Ten_he, and the sttGroup counter, reset
' before each print, numbers each group's Ten_he label.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_BangTongHopKetQuaTotNghiepQuaCacNam
    ''' <summary>
    ''' Running group number shared by the three BeforePrint handlers: reset to 0 for the whole
    ''' report, incremented per printed GroupHeader1, and read when Ten_he prints.
    ''' </summary>
    Dim sttGroup As Int32 = 0
    ''' <summary>
    ''' If Den_nam is less than Tu_nam, every loop runs zero times, so no columns are added and none
    ''' of the width divisions is evaluated.
    ''' </summary>
    Sub New(ByVal Tu_nam As Int32, ByVal Den_nam As Int32, ByVal dt As DataTable)
        InitializeComponent()

        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo

        Tieu_de_ngay_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3

        ' DataSource must be assigned before the loops, because every binding below passes
        ' DataSource as its data source.
        DataSource = dt

        ' count indexes cells in XrTableRow2, and countsub indexes cells in both XrTableRow3 and
        ' XrTableRow6. Both start at 2, so generated cells follow the first two cells already in
        ' each row. count advances once per year and countsub twice; for 2020 to 2022, the first
        ' loop leaves count at 5 and countsub at 8.
        Dim count As Int32 = 2, countsub As Int32 = 2
        ' Width shared by one category's block of columns: each year header gets Sukiengiahan /
        ' soNam and each SL or (%) cell half that. For soNam = 3 this gives 120 and 60. VB's /
        ' returns a Double, so soNam = 7 gives about 51.43 and 25.71 with no truncation.
        Dim Sukiengiahan As Int32 = 360
        ' Inclusive count of years, e.g. 2020 to 2022 gives 3.
        Dim soNam As Int32 = Den_nam - Tu_nam + 1
        For i As Int32 = Tu_nam To Den_nam

            Dim headerNam = New XRTableCell
            ' Inserting at a steadily increasing index keeps the year headers in ascending year
            ' order, placed after any earlier category's headers.
            XrTableRow2.InsertCell(headerNam, count)
            headerNam.Text = "Năm " & i
            headerNam.WidthF = Sukiengiahan / soNam
            count += 1


            Dim headerSL = New XRTableCell
            XrTableRow3.InsertCell(headerSL, countsub)
            headerSL.Text = "SL"
            headerSL.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailSL = New XRTableCell()
            ' The detail cell takes the same index and width as the SL header just inserted into
            ' XrTableRow3, so each data column sits under its own subheader.
            XrTableRow6.InsertCell(detailSL, countsub)
            detailSL.WidthF = Sukiengiahan / (soNam * 2)
            ' Field names are built by appending the year, e.g. "SLXuat_sac2021", so the DataTable
            ' needs one SL and one PT column for every prefix and every year in the range.
            detailSL.DataBindings.Add("Text", DataSource, "SLXuat_sac" & i)
            countsub += 1

            Dim headerTyLe = New XRTableCell
            XrTableRow3.InsertCell(headerTyLe, countsub)
            headerTyLe.Text = "(%)"
            headerTyLe.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailtyle = New XRTableCell()
            XrTableRow6.InsertCell(detailtyle, countsub)
            detailtyle.DataBindings.Add("Text", DataSource, "PTXuat_sac" & i)
            detailtyle.WidthF = Sukiengiahan / (soNam * 2)

            ' The second increment moves past the (%) pair, so the next year's SL cell goes to the
            ' right of this one.
            countsub += 1
        Next

        ' This loop and the five after it repeat the first loop's steps with different prefixes.
        ' count and countsub are not reset between loops, so each category's block is appended to
        ' the right of the previous one.
        For i As Int32 = Tu_nam To Den_nam

            Dim headerNam = New XRTableCell
            XrTableRow2.InsertCell(headerNam, count)
            headerNam.Text = "Năm " & i
            headerNam.WidthF = Sukiengiahan / soNam
            count += 1


            Dim headerSL = New XRTableCell
            XrTableRow3.InsertCell(headerSL, countsub)
            headerSL.Text = "SL"
            headerSL.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailSL = New XRTableCell()
            XrTableRow6.InsertCell(detailSL, countsub)
            detailSL.WidthF = Sukiengiahan / (soNam * 2)
            detailSL.DataBindings.Add("Text", DataSource, "SLGioi" & i)
            countsub += 1

            Dim headerTyLe = New XRTableCell
            XrTableRow3.InsertCell(headerTyLe, countsub)
            headerTyLe.Text = "(%)"
            headerTyLe.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailtyle = New XRTableCell()
            XrTableRow6.InsertCell(detailtyle, countsub)
            detailtyle.DataBindings.Add("Text", DataSource, "PTGioi" & i)
            detailtyle.WidthF = Sukiengiahan / (soNam * 2)

            countsub += 1
        Next

        For i As Int32 = Tu_nam To Den_nam

            Dim headerNam = New XRTableCell
            XrTableRow2.InsertCell(headerNam, count)
            headerNam.Text = "Năm " & i
            headerNam.WidthF = Sukiengiahan / soNam
            count += 1


            Dim headerSL = New XRTableCell
            XrTableRow3.InsertCell(headerSL, countsub)
            headerSL.Text = "SL"
            headerSL.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailSL = New XRTableCell()
            XrTableRow6.InsertCell(detailSL, countsub)
            detailSL.WidthF = Sukiengiahan / (soNam * 2)
            detailSL.DataBindings.Add("Text", DataSource, "SLKha" & i)
            countsub += 1

            Dim headerTyLe = New XRTableCell
            XrTableRow3.InsertCell(headerTyLe, countsub)
            headerTyLe.Text = "(%)"
            headerTyLe.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailtyle = New XRTableCell()
            XrTableRow6.InsertCell(detailtyle, countsub)
            detailtyle.DataBindings.Add("Text", DataSource, "PTKha" & i)
            detailtyle.WidthF = Sukiengiahan / (soNam * 2)

            countsub += 1
        Next

        For i As Int32 = Tu_nam To Den_nam

            Dim headerNam = New XRTableCell
            XrTableRow2.InsertCell(headerNam, count)
            headerNam.Text = "Năm " & i
            headerNam.WidthF = Sukiengiahan / soNam
            count += 1


            Dim headerSL = New XRTableCell
            XrTableRow3.InsertCell(headerSL, countsub)
            headerSL.Text = "SL"
            headerSL.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailSL = New XRTableCell()
            XrTableRow6.InsertCell(detailSL, countsub)
            detailSL.WidthF = Sukiengiahan / (soNam * 2)
            detailSL.DataBindings.Add("Text", DataSource, "SLTrunh_binh_kha" & i)
            countsub += 1

            Dim headerTyLe = New XRTableCell
            XrTableRow3.InsertCell(headerTyLe, countsub)
            headerTyLe.Text = "(%)"
            headerTyLe.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailtyle = New XRTableCell()
            XrTableRow6.InsertCell(detailtyle, countsub)
            detailtyle.DataBindings.Add("Text", DataSource, "PTTrunh_binh_kha" & i)
            detailtyle.WidthF = Sukiengiahan / (soNam * 2)

            countsub += 1
        Next

        For i As Int32 = Tu_nam To Den_nam

            Dim headerNam = New XRTableCell
            XrTableRow2.InsertCell(headerNam, count)
            headerNam.Text = "Năm " & i
            headerNam.WidthF = Sukiengiahan / soNam
            count += 1


            Dim headerSL = New XRTableCell
            XrTableRow3.InsertCell(headerSL, countsub)
            headerSL.Text = "SL"
            headerSL.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailSL = New XRTableCell()
            XrTableRow6.InsertCell(detailSL, countsub)
            detailSL.WidthF = Sukiengiahan / (soNam * 2)
            ' Trung_binh is a separate prefix from Trunh_binh_kha in the previous loop; both
            ' spellings must match column names in the DataTable.
            detailSL.DataBindings.Add("Text", DataSource, "SLTrung_binh" & i)
            countsub += 1

            Dim headerTyLe = New XRTableCell
            XrTableRow3.InsertCell(headerTyLe, countsub)
            headerTyLe.Text = "(%)"
            headerTyLe.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailtyle = New XRTableCell()
            XrTableRow6.InsertCell(detailtyle, countsub)
            detailtyle.DataBindings.Add("Text", DataSource, "PTTrung_binh" & i)
            detailtyle.WidthF = Sukiengiahan / (soNam * 2)

            countsub += 1
        Next

        For i As Int32 = Tu_nam To Den_nam

            Dim headerNam = New XRTableCell
            XrTableRow2.InsertCell(headerNam, count)
            headerNam.Text = "Năm " & i
            headerNam.WidthF = Sukiengiahan / soNam
            count += 1


            Dim headerSL = New XRTableCell
            XrTableRow3.InsertCell(headerSL, countsub)
            headerSL.Text = "SL"
            headerSL.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailSL = New XRTableCell()
            XrTableRow6.InsertCell(detailSL, countsub)
            detailSL.WidthF = Sukiengiahan / (soNam * 2)
            detailSL.DataBindings.Add("Text", DataSource, "SLTruot" & i)
            countsub += 1

            Dim headerTyLe = New XRTableCell
            XrTableRow3.InsertCell(headerTyLe, countsub)
            headerTyLe.Text = "(%)"
            headerTyLe.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailtyle = New XRTableCell()
            XrTableRow6.InsertCell(detailtyle, countsub)
            detailtyle.DataBindings.Add("Text", DataSource, "PTTruot" & i)
            detailtyle.WidthF = Sukiengiahan / (soNam * 2)

            countsub += 1
        Next

        ' After this last loop, count equals 2 + 7 × soNam and countsub equals 2 + 14 × soNam; for
        ' three years, that is 23 and 44.
        For i As Int32 = Tu_nam To Den_nam
            ' fill header 
            Dim headerNam = New XRTableCell
            XrTableRow2.InsertCell(headerNam, count)
            headerNam.Text = "Năm " & i
            headerNam.WidthF = Sukiengiahan / soNam
            count += 1


            Dim headerSL = New XRTableCell
            XrTableRow3.InsertCell(headerSL, countsub)
            headerSL.Text = "SL"
            headerSL.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailSL = New XRTableCell()
            XrTableRow6.InsertCell(detailSL, countsub)
            detailSL.WidthF = Sukiengiahan / (soNam * 2)
            detailSL.DataBindings.Add("Text", DataSource, "SLDo_tot_nghiep" & i)
            countsub += 1

            Dim headerTyLe = New XRTableCell
            XrTableRow3.InsertCell(headerTyLe, countsub)
            headerTyLe.Text = "(%)"
            headerTyLe.WidthF = Sukiengiahan / (soNam * 2)

            Dim detailtyle = New XRTableCell()
            XrTableRow6.InsertCell(detailtyle, countsub)
            detailtyle.DataBindings.Add("Text", DataSource, "PTDo_tot_nghiep" & i)
            detailtyle.WidthF = Sukiengiahan / (soNam * 2)

            countsub += 1
        Next

        ' A new group starts whenever Ten_he changes between consecutive rows, and GroupHeader1
        ' prints once per group.
        GroupHeader1.GroupFields.Add(New GroupField("Ten_he"))

        ' Ten_he's bound text is read and rewritten in its BeforePrint handler, so this binding
        ' supplies the raw value that gets prefixed there.
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")

        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")

    End Sub

    ''' <summary>
    ''' Resetting here restarts numbering at 1 whenever the document is generated again; without it,
    ''' a second print would continue counting from the last group of the previous one.
    ''' </summary>
    Private Sub rptIXLAVIO_BangTongHopKetQuaTotNghiepQuaCacNam_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        sttGroup = 0
    End Sub

    ''' <summary>
    ''' Because this runs once per group before its contents print, the first group reads 1, the
    ''' second 2, and so on.
    ''' </summary>
    Private Sub GroupHeader1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        sttGroup += 1
    End Sub

    Private Sub Ten_he_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ten_he.BeforePrint

        ' Replaces the bound text with ReportModel.ToRoman of the current group number, then ". ",
        ' then the upper-cased value. For the second group, that is ReportModel.ToRoman(2) & ". "
        ' & the upper-cased Ten_he. ToUpper uses the current culture's casing rules.
        Ten_he.Text = ReportModel.ToRoman(sttGroup) + ". " + Ten_he.Text.ToUpper()
    End Sub

End Class
End Namespace
