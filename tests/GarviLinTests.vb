Imports System.Drawing
Imports DevExpress.XtraReports.UI
Imports TorvoLor

''' <summary>
''' Each test rebuilds the shared ReportModel columns, assigns a DataTable and reads the report's
''' text export line by line, so the expected strings are the exported cell texts joined by " | ".
''' </summary>
Public Class GarviLinTests
    ''' <summary>Fixed columns STT, Mã SV, Họ và tên, TBC around two groups: "Học kỳ 1" (marks MI_HK1, MC_HK1) and "Học kỳ 2" (MS_HK2).</summary>
    Private Shared Sub SetColumns()
        ' Keys that start with "_dynamic" mark where a mark group goes in the header; their Tag
        ' values HK1 and HK2 match the key prefixes of the group entries in
        ' ListHeaderDynamicTable, and the shading test shows a cell's column rule follows that
        ' prefix.
        ReportModel.HeaderTable = New Dictionary(Of String, CellReport) From {
            {"STT", New CellReport With {.Text = "STT", .Width = 30}},
            {"Ma_sv", New CellReport With {.Text = "Mã SV", .Width = 60, .DataBinding = "Ma_sv"}},
            {"Ho_ten", New CellReport With {.Text = "Họ và tên", .Width = 120, .DataBinding = "Ho_ten"}},
            {"_dynamic1", New CellReport With {.Text = "Học kỳ 1", .Tag = "HK1"}},
            {"_dynamic2", New CellReport With {.Text = "Học kỳ 2", .Tag = "HK2"}},
            {"TBC", New CellReport With {.Text = "TBC", .Width = 40, .DataBinding = "TBC", .Format = "{0:0.00}"}}}
        ' Holds one dictionary per group, in the same order as the "_dynamic" entries, and each
        ' DataBinding names a column that Marks supplies.
        ReportModel.ListHeaderDynamicTable = New List(Of Dictionary(Of String, CellReport)) From {
            New Dictionary(Of String, CellReport) From {
                {"HK1_MI", New CellReport With {.Text = "Điểm 10", .Width = 40, .DataBinding = "MI_HK1"}},
                {"HK1_MC", New CellReport With {.Text = "Điểm chữ", .Width = 40, .DataBinding = "MC_HK1"}}},
            New Dictionary(Of String, CellReport) From {
                {"HK2_MS", New CellReport With {.Text = "Điểm 4", .Width = 40, .DataBinding = "MS_HK2"}}}}
    End Sub

    ''' <summary>
    ''' The column order matches the order of values in every row passed, and a column that is
    ''' Nothing in every row becomes a String column.
    ''' </summary>
    Private Shared Function Marks(ParamArray rows As Object()()) As DataTable
        Return Table({"Ma_sv", "Ho_ten", "MI_HK1", "MC_HK1", "MS_HK2", "TBC"}, rows)
    End Function

    ''' <summary>
    ''' The columns are set again for every report because ReportModel is shared and SimpleMode
    ''' removes an entry from it.
    ''' </summary>
    Private Shared Function NewReport(Optional maTruong As String = "") As GarviLin_Report_Complex
        SetColumns()
        Return New GarviLin_Report_Complex(Tieu_de_bao_cao1:="BẢNG ĐIỂM TỔNG HỢP", Tieu_de_bao_cao2:="Lớp K60A",
                                           Ghi_chu:="Ghi chú: điểm thi lần 1", gMa_truong:=maTruong)
    End Function

    ''' <summary>
    ''' Finds the value cell by its header key, such as "HK1_MI", and expects exactly one detail
    ''' band holding exactly one table.
    ''' </summary>
    Private Shared Function ValueCell(report As XtraReport, name As String) As XRTableCell
        Return report.Bands.OfType(Of DetailBand)().Single().Controls.OfType(Of XRTable)().Single().Rows(0).Cells(name)
    End Function

    <Fact>
    Public Sub GradeSheet_PrintsFixedColumnsAndMarkGroupsPerStudent()
        Dim report = NewReport()
        report.DataSource = Marks({"SV01", "Nguyễn Văn An", 8.0, "B+", 3.5, 8.0},
                                  {"SV02", "Trần Thị Bình", 6.0, "C", 2.0, 6.5})
        ' The expected lines are the titles, the header row, one row per student and, for BELTAREX
        ' only, a footer.
        Dim lines = Print(report)
        Assert.Contains("BẢNG ĐIỂM TỔNG HỢP | Lớp K60A", lines(0))
        Assert.Equal("STT | Mã SV | Họ và tên |  | Học kỳ 1 | Điểm 10 | Điểm chữ |  | Học kỳ 2 | Điểm 4 | TBC", lines(1))
        ' STT counts records from 1, 3.5 prints as "3,5", and TBC 8.0 takes "{0:0.00}" to give
        ' "8.00" and then "8,00".
        Assert.Equal("1 | SV01 | Nguyễn Văn An | 8 | B+ | 3,5 | 8,00", lines(2))
        Assert.Equal("2 | SV02 | Trần Thị Bình | 6 | C | 2 | 6,50", lines(3))
        ' Four lines means no footer is printed when the school code is empty.
        Assert.Equal(4, lines.Length)
    End Sub
    <Fact>
    Public Sub NumericValues_PrintWithDecimalComma_GradesAndEmptyMarksAsTheyAre()
        Dim report = NewReport()
        report.DataSource = Marks({"2.5", "Lê Văn Cường", 7.25, "F+", 0.75, 7.5},
                                  {"SV04", "Phạm Thị Dung", Nothing, Nothing, Nothing, Nothing})
        Dim lines = Print(report)
        ' Every value cell that reads as a number, even the student code, turns its dots into commas;
        ' the fixed TBC column first takes its format string.
        Assert.Equal("1 | 2,5 | Lê Văn Cường | 7,25 | F+ | 0,75 | 7,50", lines(2))
        ' Nothing becomes DBNull, so every mark and TBC cell prints empty and the line ends with "
        ' | ".
        Assert.Equal("2 | SV04 | Phạm Thị Dung |  |  |  | ", lines(3))
    End Sub

    <Fact>
    Public Sub FailingMarks_AreShadedByTheirColumnPrefix()
        Dim report = NewReport()
        report.DataSource = Marks({"SV01", "A", 4.9, "F", 0.5, 5.0},
                                  {"SV02", "B", 5.0, "D+", 1.0, 6.0},
                                  {"SV03", "C", Nothing, "F+", Nothing, 7.0})
        Dim seen As New List(Of String)
        For Each name In {"HK1_MI", "HK1_MC", "HK2_MS"}
            Dim cell = ValueCell(report, name)
            ' AfterPrint fires once per record for each watched cell, so the list grows record by
            ' record, three entries each, in column order.
            AddHandler cell.AfterPrint, Sub(s, e) seen.Add(cell.Text & ":" & cell.BackColor.Name)
        Next
        Print(report)
        ' MI fails below 5, MC on F and F+, MS below 1; an empty mark and the next record's pass turn white again.
        Assert.Equal({"4,9:RosyBrown", "F:RosyBrown", "0,5:RosyBrown",
                      "5:White", "D+:White", "1:White",
                      ":White", "F+:RosyBrown", ":White"}, seen)
    End Sub

    <Fact>
    Public Sub FailingMarks_TextThatIsNoNumberClearsThePreviousShade()
        Dim report = NewReport()
        report.DataSource = Marks({"SV01", "A", "4", "F", 0.5, 5.0},
                                  {"SV02", "B", "x", "D+", 1.0, 6.0})
        Dim cell = ValueCell(report, "HK1_MI")
        Dim seen As New List(Of String)
        AddHandler cell.AfterPrint, Sub(s, e) seen.Add(cell.Text & ":" & cell.BackColor.Name)
        Print(report)
        ' "4" is text in a String column, yet it reads as a number below 5 and is shaded, while
        ' "x" falls back to White.
        Assert.Equal({"4:RosyBrown", "x:White"}, seen)
    End Sub

    <Fact>
    Public Sub Footer_PrintsNotesAndSignersOnlyForBELTAREX()
        Dim beltarex = NewReport("BELTAREX")
        beltarex.DataSource = Marks({"SV01", "A", 8.0, "B+", 3.5, 8.0})
        ' The footer is the last exported line.
        Dim footer = Print(beltarex).Last()
        Assert.StartsWith("Ghi chú: điểm thi lần 1 | ", footer)
        Assert.Contains("TRƯỞNG KHOA", footer)
        Assert.Contains("KT. HIỆU TRƯỞNG PHÓ HIỆU TRƯỞNG", footer)
        ' GetReportDate with no argument uses the current date, so the test only holds when it
        ' does not run across midnight.
        Assert.Contains(ReportModel.GetReportDate(), footer)

        Dim other = NewReport("LANNERIA")
        other.DataSource = Marks({"SV01", "A", 8.0, "B+", 3.5, 8.0})
        Dim lines = Print(other)
        ' Three lines are the titles, the header and the single student.
        Assert.Equal(3, lines.Length)
        Assert.DoesNotContain(lines, Function(l) l.Contains("Ghi chú"))
    End Sub
    <Fact>
    Public Sub SimpleMode_OneDynamicColumnTakesEveryGroupOnce()
        SetColumns()
        ReportModel.HeaderTable.Remove("_dynamic2")
        ' Complex:=False with no titles; the header that follows shows "Học kỳ 1" printed for both
        ' groups, which means the one remaining dynamic column repeats its caption for each group
        ' in the list.
        Dim report As New GarviLin_Report_Complex(Complex:=False)
        report.DataSource = Marks({"SV01", "Nguyễn Văn An", 8.0, "B+", 3.5, 8.0})
        Dim lines = Print(report)
        Assert.Equal("STT | Mã SV | Họ và tên |  | Học kỳ 1 | Điểm 10 | Điểm chữ |  | Học kỳ 1 | Điểm 4 | TBC", lines(1))
        Assert.Equal("1 | SV01 | Nguyễn Văn An | 8 | B+ | 3,5 | 8,00", lines(2))
    End Sub
End Class
