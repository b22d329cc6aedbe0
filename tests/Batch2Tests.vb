Imports TorvoLor

''' <summary>
''' Exercises a batch of report classes by building small in-memory tables, constructing or binding
''' each report, rendering it to text lines through Print, and asserting on exact lines or on
''' substrings found together in one line. The shared builders at the top supply fixed rows, so each
''' expected string can be traced back to an input value: a month-first VB date literal appears
''' day-first, and 8.46 appears as 8.5 or 8,5. Reports that take their data through a DataSource go
''' through Bound, which sets the source before calling Binding. Statistics reports that take eight
''' title strings are built through Stat. Several tests print the same report object twice to check
''' that numbering and totals start over on each print, and the last group covers branches chosen by
''' constructor flags and optional values.
''' </summary>
Public Class Batch2Tests
    ' ---- shared row builders ----

    Private Shared Function Has(lines As String(), ParamArray parts As String()) As Boolean
        ' True only when a single line contains every part, so fragments spread across different
        ' lines do not match; with no parts any line matches, and with no lines the result is
        ' False.
        Return lines.Any(Function(l) parts.All(Function(p) l.Contains(p)))
    End Function

    ''' <summary>
    ''' report is typed Object, so DataSource and Binding are resolved late and any report class
    ''' with those members can share this helper; a missing member fails at run time rather than at
    ''' compile time.
    ''' </summary>
    Private Shared Function Bound(report As Object, dt As DataTable) As String()
        report.DataSource = dt
        report.Binding()
        ' The report object stays with the caller, so a test can call Print on it again to check a
        ' second rendering.
        Return Print(report)
    End Function

    ''' <summary>The eight title arguments the GALRARO statistics take.</summary>
    Private Shared ReadOnly Titles As String() = {"BỘ X", "TRƯỜNG Y", "HỆ CHÍNH QUY", "Hà Nội", "CD1", "CD3", "NK1", "NK3"}

    ''' <summary>
    ''' Calls make with the eight Titles in their stored order and returns what it builds, so each
    ''' statistics test passes only a constructor lambda and T is inferred from it.
    ''' </summary>
    Private Shared Function Stat(Of T)(make As Func(Of String, String, String, String, String, String, String, String, T)) As T
        Return make(Titles(0), Titles(1), Titles(2), Titles(3), Titles(4), Titles(5), Titles(6), Titles(7))
    End Function

    ''' <summary>
    ''' One student row whose normal and Lan1 columns hold different values, so the flag of
    ''' rptBangDiem_TrungBinhChung can be seen picking one set: TBCHT10 of 7.256 prints as 7,26,
    ''' while TBCHT10_lan1 of 6.5 prints as 6,5.
    ''' </summary>
    Private Shared Function TrungBinhChungRows() As DataTable
        Return Table({"Ma_sv", "Ho_dem", "Ten", "Ngay_sinh", "Ten_lop", "So_tc_hoc_tap", "So_tc_tich_luy", "TBCHT10", "TBCHT", "TBCTL", "TBCTL10",
                      "So_hoc_trinh_lan1", "So_hoc_trinh_tl_lan1", "TBCHT10_lan1", "TBCHT_lan1", "TBCTL_lan1", "TBCTL10_lan1"},
                     {"SV1", "Nguyễn", "An", #3/5/2001#, "L1", 15, 30, 7.256, 3.1, 3.0, 7.0, 14, 28, 6.5, 2.75, 2.5, 6.25})
    End Function

    ''' <summary>
    ''' Two course rows for one student that differ in Hoc_ky and Ky_thu (1 and 1, then 2 and 3), so
    ''' tests can tell which column a Roman term numeral is drawn from; thongTu and mienHoc fill the
    ''' last two columns of both rows.
    ''' </summary>
    Private Shared Function ScoreSheetRows(thongTu As String, mienHoc As Integer) As DataTable
        Dim cols = {"Ma_sv", "Ho_ten", "Ngay_sinh", "Nien_khoa", "Noi_sinh", "Ten_nganh", "Chuyen_nganh", "Ten_mon", "So_hoc_trinh", "TBCMH", "Diem_chu", "Diem_so",
                    "Hoc_ky", "Ky_thu", "Xep_loai", "Xep_loai_rl", "So_tin_chi_tl", "So_tin_chi_hoc_tap", "TBCTL10", "TBCTL4", "TBCHT10", "TBCHT4", "ThongTu_QuyChe", "So_tin_chi_mien_hoc"}
        ' The name is lower case and the birthplace carries a leading word, so the expected text
        ' checks title casing and the dropped prefix.
        Return Table(cols,
                     {"SV1", "nguyễn văn an", #3/5/2001#, "2019-2023", "Tỉnh Nam Định", "CNTT", "CNTT", "Toán", 3, 8.46, "B+", 3.5, 1, 1, "Giỏi", "Tốt", 120, 15, 8.123, 3.456, 7.5, 3.0, thongTu, mienHoc},
                     {"SV1", "nguyễn văn an", #3/5/2001#, "2019-2023", "Tỉnh Nam Định", "CNTT", "CNTT", "Lý", 2, 6.0, "C", 2.0, 2, 3, "Giỏi", "Tốt", 120, 15, 8.123, 3.456, 7.5, 3.0, thongTu, mienHoc})
    End Function

    Private Shared Function PrintedDate() As DataTable
        ' Ngay_in is text that the score sheet's closing line writes out as day, month and year;
        ' the height column is left Nothing.
        Return Table({"Ngay_in", "Chieu_cao_dong_diem_PLVB"}, {"2023-02-08", Nothing})
    End Function

    Private Shared Function Subjects() As DataTable
        ' Two subjects: the per-subject summary reports add three columns for each, and their
        ' So_hoc_trinh values 3 and 2 appear in the numbering row.
        Return Table({"ID_mon", "Ten_mon", "Ky_hieu", "So_hoc_trinh"}, {1, "Toán", "T1", 3}, {2, "Lý", "L1", 2})
    End Function

    Private Shared Function TermSummaryRows() As DataTable
        ' M1, MC1 and MS1 carry the first subject's values; the second subject's three are Nothing
        ' and are expected as empty cells.
        Return Table({"Ma_sv", "Ho_dem", "Ten", "Ngay_sinh", "M1", "MC1", "MS1", "M2", "MC2", "MS2", "So_hoc_trinh", "So_hoc_trinh_tl", "TBCHT10", "TBCHT", "TBCTL10", "TBCTL", "Xep_loai"},
                     {"SV1", "Nguyễn", "An", #3/5/2001#, 8.46, "B+", 3.5, Nothing, Nothing, Nothing, 5, 5, 7.456, 3.1, 7.456, 3.1, "Khá"})
    End Function

    Private Shared Function RankCounts() As DataTable
        ' Counts in the order Xuat_sac, Gioi, Kha, Trung_binh, Yeu, Kem, which the summary footer
        ' pairs with its labels.
        Return Table({"Xuat_sac", "Gioi", "Kha", "Trung_binh", "Yeu", "Kem"}, {0, 2, 1, 0, 0, 0})
    End Function

    Private Shared Function WarningRows() As DataTable
        ' One student with previous-term, current-term and cumulative figures; 1.234 is expected
        ' as 1.23 and 0.9 as 0.90.
        Return Table({"Ma_sv", "Ho_ten", "Ten_lop", "TBCHT_Ky_Truoc", "So_tin_chi_dk_ky_truoc", "So_tin_chi_dk_ky_nay", "TBCHT_Ky", "So_TC_No", "TBCHT", "So_TCTL", "TBCTL", "Lan_canh_bao", "So_tin_chi_dk"},
                     {"SV1", "An", "L1", 1.234, 15, 14, 0.9, 6, 1.5, 40, 1.7, 1, 12})
    End Function

    ''' <summary>
    ''' Four graduates under one decision number. Cohort 10 has three, ranked Giỏi, Khá and Xuất sắc
    ''' across majors CNTT and KT, and cohort 11 has one ranked Trung bình khá; soQD varies so the
    ''' decision line can be checked with and without a number.
    ''' </summary>
    Private Shared Function GraduatesByCohort(soQD As String) As DataTable
        Dim cols = {"So_QD", "Ngay_QD", "Khoa_hoc", "Ten_nganh", "Lan_xet", "Nam_hoc", "Ten_he", "Ma_sv", "Ho_dem", "Ten", "Gioi_tinh", "Ngay_sinh", "Noi_sinh", "TBCHT", "So_tin_chi_tl", "Xep_hang"}
        Return Table(cols,
                     {soQD, #9/7/2014#, 10, "CNTT", 9, "2014", "chính quy", "SV1", "Nguyễn", "An", "Nam", #3/5/1992#, "HN", 3.6, 130, "Giỏi"},
                     {soQD, #9/7/2014#, 10, "CNTT", 9, "2014", "chính quy", "SV2", "Lê", "Bình", "Nữ", #3/6/1992#, "HN", 2.6, 130, "Khá"},
                     {soQD, #9/7/2014#, 10, "KT", 9, "2014", "chính quy", "SV3", "Trần", "Chi", "Nữ", #3/7/1992#, "HN", 3.9, 130, "Xuất sắc"},
                     {soQD, #9/7/2014#, 11, "KT", 9, "2014", "chính quy", "SV4", "Phạm", "Dũng", "Nam", #3/8/1993#, "HN", 2.1, 130, "Trung bình khá"})
    End Function

    Private Shared Function DiplomaRows(ngayQD As Object) As DataView
        ' Returned as a DataView because rptBangTotNghiep_CuNhan takes one; ngayQD is Object so a
        ' test can pass Nothing to reach the fallback to today's date.
        Return Table({"Ho_ten_vn", "Ho_ten_En", "Ngay_sinh_bang", "Ngay_sinh_En", "Ten_nganh_hoa", "Xep_hang", "So_bang", "So_vao_so", "Ngay_QD"},
                     {"Nguyễn Văn An", "Nguyen Van An", "05/03/2001", "March 5, 2001", "CNTT", "Giỏi", "B1", "V123", ngayQD}).DefaultView
    End Function

    Private Shared Function AppendixMain(soHieu As String, ngayNhapHoc As Object) As DataTable
        ' soHieu and ngayNhapHoc are parameters so tests can try an empty and a filled number, and
        ' a Ngay_nhap_hoc value that is not a date.
        Return Table({"Ma_sv", "Ho_ten", "Ngay_sinh", "Ten_nganh", "Chuyen_nganh", "Ngay_nhap_hoc", "Ten_bac_hoc", "Loai_dao_tao", "Ngon_ngu_dao_tao", "Nien_khoa",
                      "TBCHT10", "TBCHT", "Xep_loai", "So_hieu", "So_tin_chi_tl", "Xep_loai_rl"},
                     {"SV1", "An", "05/03/2001", "CNTT", "KTPM", ngayNhapHoc, "Đại học", "Chính quy", "Tiếng Việt", "2019-2023", 8.1, 3.4, "Giỏi", soHieu, 130, "Tốt"})
    End Function

    Private Shared Function AppendixCourses() As DataTable
        ' Courses are already laid out two per row; the second row fills only the left half and
        ' leaves the right half Nothing.
        Return Table({"STT1", "Ten_mon1", "So_hoc_trinh1", "TBCMH1", "Diem_so1", "Diem_chu1", "STT2", "Ten_mon2", "So_hoc_trinh2", "TBCMH2", "Diem_so2", "Diem_chu2"},
                     {1, "Toán", 3, 7.0, 3.0, "B", 2, "Lý", 2, 8.46, 3.5, "B+"},
                     {3, "Hóa", 2, 9.0, 4.0, "A", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
    End Function

    Private Shared Function TranscriptMain() As DataTable
        ' The cumulative averages 7.9 and 3.2 and the ranks Khá and Tốt are checked, and whether
        ' the ranks appear depends on the last flag of rptBangKetQuaHocTap_ToanKhoa_QUABETRO.
        Return Table({"Ma_sv", "Ho_ten", "Ngay_sinh", "Gioi_tinh", "Khoa_hoc", "Noi_sinh", "Ten_he", "Ten_nganh", "TBCTL4", "TBCTL10", "So_TC_Tichluy", "Xep_loai", "Xep_loai_rl"},
                     {"SV1", "An", #3/5/2001#, "Nam", "K10", "Hà Nội", "Chính quy", "CNTT", 3.2, 7.9, 120, "Khá", "Tốt"})
    End Function

    Private Shared Function TranscriptCourses() As DataTable
        Return Table({"STT1", "Ten_mon1", "So_hoc_trinh1", "TBCMH1", "TBCMH41", "Diem_chu1", "STT2", "Ten_mon2", "So_hoc_trinh2", "TBCMH2", "TBCMH42", "Diem_chu2"},
                     {1, "Toán", 3, 8.46, 3.5, "B+", 2, "Lý", 2, 6.0, 2.0, "C"})
    End Function

    ' ---- one test per job ----

    <Fact>
    Public Sub PhuLucBangCuNhan_PrintsCourseTwoColumnsInSubreport()
        ' The subreport is expected to print TBCMH to one decimal with a point (8.46 as 8.5),
        ' Diem_so 3.0 as a bare 3, and an empty cell between the two halves.
        Dim lines = Print(New rptBangDiem_PhuLucBangCuNhan_QUABETRO(AppendixMain("", #9/1/2019#), AppendixCourses(), "PHỤ LỤC", New ArrayList From {"SV1"}))
        Assert.Contains("1 | Toán | 3 | 7.0 | 3 | B |  | 2 | Lý | 2 | 8.5 | 3.5 | B+", lines)
        ' Only the start of the half-filled row is checked, since its right half is empty.
        Assert.Contains(lines, Function(l) l.StartsWith("3 | Hóa | 2 | 9.0 | 4 | A"))
    End Sub

    <Fact>
    Public Sub TrungBinhChung_PrintsAllFourAveragesWithDecimalComma()
        Dim lines = Print(New rptBangDiem_TrungBinhChung(TrungBinhChungRows(), "BẢNG ĐIỂM", 1, True))
        ' With the flag True the study averages print 10-scale then 4-scale, then the cumulative
        ' pair, each to two decimals with a comma: 7.256 gives 7,26 and 3.0 gives 3,00.
        Assert.Contains(lines, Function(l) l.Contains("SV1 | Nguyễn | An | 05/03/2001 | L1 | 15 | 30 | 7,26 | 3,10 | 7,00 | 3,00"))
    End Sub

    <Fact>
    Public Sub KetQuaHocTapToanKhoa_PrintsCoursesAndReportSigner()
        ' A single settings row whose Nguoi_lap_tpm supplies the signer label checked below.
        Dim baoCao = Table({"Tieu_de", "Nguoi_lap_tpm", "Ho_ten_nguoi_lap_tmp", "Chieu_cao_dong_diem_PLVB"}, {"", "NGƯỜI LẬP BIỂU", "", 30})
        Dim lines = Print(New rptBangKetQuaHocTap_ToanKhoa_QUABETRO("KẾT QUẢ HỌC TẬP", TranscriptMain(), True, baoCao, TranscriptCourses(), True))
        ' Same two-column layout as the appendix, with the TBCMH4 values 3.5 and 2.0 printed to
        ' one decimal.
        Assert.Contains("1 | Toán | 3 | 8.5 | 3.5 | B+ |  | 2 | Lý | 2 | 6.0 | 2.0 | C", lines)
        ' The signer label and both cumulative averages must share one line, with 7.9 on the 10
        ' scale before 3.2 on the 4 scale.
        Assert.True(Has(lines, "NGƯỜI LẬP BIỂU", "thang điểm 10: | 7.9 | Trung bình chung tích lũy theo thang điểm 4: | 3.2"))
        ' With the last constructor argument True the rank Khá appears nowhere; the final test
        ' covers False.
        Assert.False(Has(lines, "Khá"))
    End Sub

    <Fact>
    Public Sub XetLenLopBuocThoiHoc_AddsEachCohortOnceAndListsStudents()
        ' The second student has no birth date, which is expected as an empty cell.
        Dim sv = Table({"Ma_sv", "Ho_ten", "Ngay_sinh", "Ten_lop"}, {"SV1", "An", #3/5/2001#, "L1"}, {"SV2", "Bình", Nothing, "L2"})
        Dim report As New rptBangTongHopThongKe_XetLenLop_BuocThoiHoc("Ghi chú", sv)
        ' Cohort 10 appears twice, once per major, and each of those rows repeats the cohort total
        ' of 300.
        Dim lines = Bound(report, Table({"Khoa_hoc", "Ten_nganh", "Tong_sv_thoi_hoc", "Tong_sv_theo_nganh", "Tong_sv_theo_khoa", "Ty_le_theo_nganh", "Ty_le_theo_khoa"},
                                        {10, "CNTT", 3, 100, 300, 3.0, 1.0}, {10, "KT", 2, 200, 300, 1.0, 0.6667}, {11, "CNTT", 5, 150, 150, 3.333, 3.333}))
        ' The KT row is numbered 2, and its ratios 1.0 and 0.6667 print to two decimals as 1.00
        ' and 0.67.
        Assert.Contains("2 |  | KT 10 | 2 | 200 |  | 1.00 | 0.67", lines)
        ' 300 for cohort 10 (two majors) plus 150 for cohort 11.
        Assert.True(Has(lines, "Tổng | 10 | 450 | 450"))
        Assert.Contains("1 | SV1 | An | 05/03/2001 | L1", lines)
        Assert.Contains("2 | SV2 | Bình |  | L2", lines)
        ' Printed again, as after a preview, each cohort is added once.
        Assert.True(Has(Print(report), "Tổng | 10 | 450 | 450"))
    End Sub

    <Fact>
    Public Sub BangTotNghiepCuNhan_DatesTheDiplomaFromTheDecision()
        ' With a decision date present, the diploma shows a two-digit day, the English month name
        ' with the year, and separate numeric day, month and year cells.
        Dim lines = Print(New rptBangTotNghiep_CuNhan(DiplomaRows(#9/7/2014#)))
        Assert.True(Has(lines, "07 | September 2014", "| 07 | 09 | 2014 |", "Nguyen Van An", "V123"))
    End Sub

    <Fact>
    Public Sub DuKienXetCanhBao_HeadsColumnsWithTheSurroundingTerms()
        ' Term 1 of 2020-2021 heads the columns with term 2 of 2019-20, then term 1 of 2020-21,
        ' and term 2 of 2020-21 for credits registered next.
        Dim lines = Print(New rptDanhSachDuKienXetCanhBaoHocTap(WarningRows(), "DANH SÁCH", 1, "2020-2021", "TBC < 1"))
        Assert.True(Has(lines, "Số TCĐK 2/19-20 | Điểm TBC 2/19-20 | Số TCĐK 1/20-21 | Điểm TBC 1/20-21 | Số TC nợ | Số TCĐK 2/20-21"))
        ' Row cells follow the heading order: 15, 1.23, 14, 0.90, the owed credits 6, then
        ' So_tin_chi_dk 12.
        Assert.Contains(lines, Function(l) l.StartsWith("1 | SV1 | An | L1 | 15 | 1.23 | 14 | 0.90 | 6 | 12"))
    End Sub

    <Fact>
    Public Sub DuKienXetThoiHoc_LooksAheadToTheNextYear()
        ' Term 2 looks ahead to term 1 of 2021-22, and the legend spells out the year of both the
        ' next and the current term.
        Dim lines = Print(New rptDanhSachDuKienXetThoiHoc(WarningRows(), "DANH SÁCH", 2, "2020-2021", "TBC < 0.8"))
        Assert.True(Has(lines, "Số TC nợ | Số TCĐK 1/21-22 | Điểm TBCTK"))
        Assert.True(Has(lines, "Số TCĐK 1/21-22 | Số tín chỉ đăng kí học kì 1 năm học 2021-2022", "Điểm trung bình trung học kì 1 năm học 2020-2021"))
        ' After the term figures come the cumulative values 1.5, 40 and 1.7, printed as 1.50, 40
        ' and 1.70, and the row ends with the text Buộc thôi học.
        Assert.Contains(lines, Function(l) l.StartsWith("1 | SV1 | An | L1 | 15 | 1.23 | 14 | 0.90 | 6 | 12 | 1.50 | 40 | 1.70 | Buộc thôi học"))
    End Sub

    <Fact>
    Public Sub TotNghiepXuatSacGioi_NumbersFacultiesInRomanAndClassesPerFaculty()
        ' Khoa A has two classes and Khoa B one, so the test can check that class numbering
        ' restarts at 1 under each faculty.
        Dim dt = Table({"Ten_khoa", "Ten_lop", "Chuyen_nganh", "Nien_khoa", "Ma_sv", "Ho_ten", "Ngay_sinh", "Gioi_tinh", "Noi_sinh", "So_tin_chi_tl", "TBCHT", "Xep_hang"},
                       {"Khoa A", "L1", "KTPM", "2019-2023", "SV1", "An", #3/5/2001#, "Nam", "HN", 130, 3.7, "Giỏi"},
                       {"Khoa A", "L2", "HTTT", "2019-2023", "SV2", "Bình", #3/6/2001#, "Nữ", "HN", 130, 3.9, "Xuất sắc"},
                       {"Khoa B", "L3", "KT", "2019-2023", "SV3", "Chi", #3/7/2001#, "Nữ", "HP", 130, 3.6, "Giỏi"})
        Dim lines = Print(New rptDanhSachSinhVienTotNghiep_XuatSac_Gioi(dt, "DANH SÁCH"))
        Dim classes = lines.Where(Function(l) l.Contains("| Lớp ")).ToArray()
        Assert.Equal({"1.  | Lớp L1 KTPM (2019-2023)", "2.  | Lớp L2 HTTT (2019-2023)", "1.  | Lớp L3 KT (2019-2023)"}, classes)
        Assert.Contains("II.  | Khoa B", lines)
        ' The closing sentence counts all three students across both faculties.
        Assert.True(Has(lines, "Ẩn đinh danh sách trên có 3 sinh viên."))
        ' Printing the same report again, as preview then print does, numbers the faculties from I again.
        Dim report As New rptDanhSachSinhVienTotNghiep_XuatSac_Gioi(dt, "DANH SÁCH")
        ' The first rendering is discarded; only the second is checked.
        Print(report)
        Assert.Contains("II.  | Khoa B", Print(report))
    End Sub

    <Fact>
    Public Sub VayVonNganHang_NumbersRowsAndMarksEachLoan()
        Dim report As New rptDanhSachSinhVienVayVonNganHang()
        ' The second loan has no date and is expected with an empty cell; both rows end with the
        ' same mark.
        Dim lines = Bound(report, Table({"Ho_ten", "Ngay_vay", "Ma_sv", "CMND", "So_tien", "Ten_ngan_hang", "Dia_chi_tt", "Thoi_han_vay"},
                                                                         {"An", #1/2/2022#, "SV1", "0123", 5000000, "VBSP", "HN", "48"},
                                                                         {"Bình", Nothing, "SV2", "0456", 3000000, "VBSP", "HP", "24"}))
        Assert.Contains("1 | SV1 | An | 0123 | 5000000 | VBSP | 02/01/2022 | HN | 48 | Có", lines)
        Assert.Contains("2 | SV2 | Bình | 0456 | 3000000 | VBSP |  | HP | 24 | Có", lines)
        ' Printed again, as after a preview, the rows are numbered from 1 again.
        Assert.Contains("2 | SV2 | Bình | 0456 | 3000000 | VBSP |  | HP | 24 | Có", Print(report))
    End Sub

    <Fact>
    Public Sub TotNghiepTheoKhoaHoc_TalliesRanksPerCohort()
        Dim lines = Print(New rptDanhSachTotNghiepTheoKhoaHoc(GraduatesByCohort("12"), 1))
        ' One tally line per cohort, in cohort order.
        Dim tallies = lines.Where(Function(l) l.Contains("Xếp loại học tập:")).ToArray()
        Assert.Equal(2, tallies.Length)
        ' Cohort 10 holds one each of Xuất sắc, Giỏi and Khá, so its total is 3.
        Assert.Contains("Xuất sắc | 1 | 2 | Giỏi | 1 | 3 | Khá | 1 | 4 | Trung bình | 0 | 5 | Tổng số sinh viên TN | 3", tallies(0))
        ' "Trung bình khá" matches no tally.
        Assert.Contains("Xuất sắc | 0 | 2 | Giỏi | 0 | 3 | Khá | 0 | 4 | Trung bình | 0 | 5 | Tổng số sinh viên TN | 1", tallies(1))
        ' Majors are numbered within each cohort: KT comes after CNTT in cohort 10 but is first in
        ' cohort 11.
        Assert.True(Has(lines, "2/ | NGÀNH: KT K10"))
        Assert.True(Has(lines, "1/ | NGÀNH: KT K11"))
        Assert.True(Has(lines, "DANH SÁCH SINH VIÊN TỐT NGHIỆP K11 ĐỢT THÁNG 9 NĂM 2014 CHÍNH QUY"))
    End Sub

    <Fact>
    Public Sub BaoCaoNhanHoc_ReadsRenamedColumns()
        ' These column names are the ones this report reads; the second row has no birth date and
        ' no TruongTHPT.
        Dim lines = Print(New rptGALRARO_BaoCaoNhanHocTheoKhoa(Table({"Dot_xet", "Ho_ten", "Ngay_sinh", "Ma_tinh", "Ma_tinh_lop_12", "TruongTHPT", "Ten_lop", "Ma_sv"},
                                                                     {"Đợt 1", "An", #3/5/2001#, "01", "26", "THPT A", "L1", "SV1"},
                                                                     {"Đợt 1", "Bình", Nothing, "02", "02", Nothing, "L2", "SV2"})))
        ' Three empty cells sit between Dot_xet and the name, the birth date has a leading space,
        ' and Ma_sv is printed before Ten_lop.
        Assert.Contains(lines, Function(l) l.StartsWith("1 | Đợt 1 |  |  |  | An |  05/03/2001 |") AndAlso l.Contains("| 01 |  | 26 |  | THPT A |") AndAlso l.Contains("| SV1 | L1 |"))
        Assert.Contains(lines, Function(l) l.StartsWith("2 | Đợt 1 |  |  |  | Bình |  |"))
    End Sub

    <Fact>
    Public Sub DSSVGiayToTra_ListsReturnedPapersOfOneStudent()
        ' The seven strings feed the heading, and every data row belongs to one student whose
        ' name, birth date and class the heading also shows.
        Dim report As New rptGALRARO_DSSV_GiayToTra("BỘ X", "TRƯỜNG Y", "Hà Nội", "CD1", "CD3", "NK1", "NK3")
        Dim lines = Bound(report, Table({"Ten_giay_to", "Ngay_tra", "Da_tra1", "Ghi_chu_tra", "Ho_ten", "Ngay_sinh", "Ten_lop"},
                                        {"Học bạ", #1/2/2022#, "x", "", "An", #3/5/2001#, "L1"},
                                        {"Bằng THPT", Nothing, "", "chưa trả", "An", #3/5/2001#, "L1"}))
        Assert.True(Has(lines, "DANH SÁCH GIẤY TỜ TRẢ | Họ và tên: | An | Ngày sinh: | 05/03/2001 | Tên lớp: | L1"))
        Assert.Contains("1 | Học bạ | 02/01/2022 | x | ", lines)
        ' A row with no return date prints empty date and Da_tra1 cells before its note.
        Assert.Contains("2 | Bằng THPT |  |  | chưa trả", lines)
    End Sub

    <Fact>
    Public Sub DSSVMauBHYT_BindsRenamedColumns()
        ' Ngay_sinh_hs is the birth-date column this form reads, and most of its many cells stay
        ' empty.
        Dim lines = Bound(New rptGALRARO_DSSV_MauBHYT(), Table({"Ho_ten", "Ngay_sinh_hs", "Noi_sinh", "CMND", "So_tien_dong", "So_dien_thoai_ca_nhan"},
                                                              {"An", #3/5/2001#, "HN", "012", 500000, "0901"}, {"Bình", #4/6/2002#, "HP", "034", 600000, "0802"}))
        Assert.Contains("1 |  | An |  |  |  |  |  05/03/2001 |  |  |  |  | HN |  |  |  |  |  |  |  | 500000 |  |  |  |  |  | 012 |  | 0901", lines)
        ' Only the ends of the second line are checked, which hold CMND and the phone number.
        Assert.Contains(lines, Function(l) l.StartsWith("2 |  | Bình |") AndAlso l.EndsWith("| 034 |  | 0802"))
    End Sub

    <Fact>
    Public Sub DSSVThieu1LoaiGiayTo_NamesTheMissingPaper()
        ' The third argument names the missing paper, which the heading shows after the fourth
        ' argument.
        Dim report As New rptGALRARO_DSSV_Thieu1LoaiGiayTo("BỘ X", "TRƯỜNG Y", "Học bạ", "HỆ CHÍNH QUY", "Hà Nội", "CD1", "CD3", "NK1", "NK3")
        Dim lines = Bound(report, Table({"Ma_sv", "Ho_ten", "Ngay_sinh"}, {"SV1", "An", #3/5/2001#}, {"SV2", "Bình", Nothing}))
        Assert.True(Has(lines, "HỆ CHÍNH QUY | Thiếu: Học bạ"))
        Assert.Contains("1 | SV1 | An |  05/03/2001", lines)
        ' A missing birth date leaves the third cell empty.
        Assert.Contains("2 | SV2 | Bình | ", lines)
    End Sub

    <Fact>
    Public Sub SinhVienToanTruongBcBo_ReadsRenamedColumns()
        ' The lower-case column names ten_huyen and nguoibaotin are the ones read; the second row
        ' lacks a birth date and an nguoibaotin value.
        Dim lines = Print(New rptGALRARO_SinhVienToanTruong_BcBo(Table({"Ho_ten", "Ngay_sinh", "ten_huyen", "Ma_sv", "nguoibaotin"},
                                                                       {"An", #3/5/2001#, "Quận 1", "SV1", "Ông A"}, {"Bình", Nothing, "Quận 2", "SV2", Nothing})))
        Assert.Contains(lines, Function(l) l.StartsWith("1 | An |  05/03/2001 |") AndAlso l.Contains("| Quận 1 |") AndAlso l.Contains("| SV1 |") AndAlso l.Contains("| Ông A |"))
        Assert.Contains(lines, Function(l) l.StartsWith("2 | Bình |  |") AndAlso l.Contains("| Quận 2 |"))
    End Sub

    <Fact>
    Public Sub SinhVienToanTruongSvNamCu_RepeatsTheWithdrawalDecision()
        Dim report As New rptGALRARO_SinhVienToanTruong_SvNamCu()
        ' The first student has a decision number and date, and the second has neither.
        Dim lines = Bound(report, Table({"Ho_ten", "Ngay_sinh", "ma_sv", "So_qd_thoiHoc", "Ngay_qd_ThoiHoc"},
                                        {"An", #3/5/2001#, "SV1", "QĐ-01", #6/1/2022#}, {"Bình", Nothing, "SV2", Nothing, Nothing}))
        Dim first = lines.Single(Function(l) l.StartsWith("1 | An |"))
        Assert.StartsWith("1 | An |  05/03/2001 |  | SV1 |", first)
        ' Splitting on the number-and-date text and subtracting one counts its occurrences; the
        ' first student's line is expected to hold it twice.
        Assert.Equal(2, first.Split({"QĐ-01 |  01/06/2022"}, StringSplitOptions.None).Length - 1)
    End Sub

    <Fact>
    Public Sub ThongKeDSLienQuanMaTuy_ListsStudentsAsOfToday()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_ThongKe_DSLienQuanMaTuy(a, b, c, d, e, f, g, h)),
                          Table({"Ho_ten", "Ngay_sinh", "SDMT", "Ngay_xu_ly"}, {"An", #3/5/2001#, "x", #6/1/2022#}, {"Bình", #3/6/2001#, "", Nothing}))
        ' The expected heading is built from today's date at run time, with unpadded day and
        ' month.
        Assert.True(Has(lines, "Tính đến  ngày " & Date.Today.Day & " tháng " & Date.Today.Month & " năm " & Date.Today.Year))
        ' Among the middle columns only SDMT and Ngay_xu_ly are supplied, so the other cells print
        ' empty.
        Assert.Contains("1 | An | 05/03/2001 |  |  | x |  |  |  |  |  |  | 01/06/2022", lines)
    End Sub

    <Fact>
    Public Sub ThongKeDienChinhSachXaHoi_NumbersGroupsOfStudents()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_ThongKe_DienChinhSachXaHoi(a, b, c, d, e, f, g, h)),
                          Table({"Ten_dt", "So_SV", "Nam", "Nu", "KV1", "KV2"}, {"Con thương binh", 10, 6, 4, 2, 3}, {"Hộ nghèo", 5, 1, 4, 1, 1}))
        ' Columns absent from the table, between Nu and KV1 and after KV2, print as empty cells.
        Assert.Contains("1 | Con thương binh | 10 | 6 | 4 |  |  |  |  | 2 | 3 |  |  | ", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("2 | Hộ nghèo | 5 | 1 | 4 |"))
    End Sub

    <Fact>
    Public Sub ThongKeKetQuaHocTap_TotalsEachRank()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_ThongKe_KetQuaHocTap(a, b, c, d, e, f, g, h)),
                          Table({"Ten_nganh", "TongSV_nganh", "TongSV_XS", "TongSV_Gioi", "TongSV_TB", "TongSV_Kem"}, {"CNTT", 100, 5, 20, 30, 1}, {"KT", 50, 2, 10, 20, Nothing}))
        ' Totals add the two majors: 100+50=150, 5+2=7, 20+10=30 and 30+20=50. TongSV_Kem is 1
        ' plus Nothing and totals 1, and columns not in the table total 0.
        Assert.True(Has(lines, "Tổng cộng | 150 | 7 | 30 | 0 | 0 | 50 | 0 | 1"))
    End Sub

    <Fact>
    Public Sub ThongKeKetQuaRenLuyen_TotalsEachRank()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_ThongKe_KetQuaRenLuyen(a, b, c, d, e, f, g, h)),
                          Table({"Ten_nganh", "TongSV_nganh", "TongSV_Kha", "TongSV_TB", "TongSV_Yeu", "TongSV_Kem", "Tong_nam", "Tong_nu"},
                                {"CNTT", 100, 40, 20, 3, 1, 60, 40}, {"KT", 50, 25, 10, 1, 0, 20, 30}))
        ' Per-rank sums: 40+25=65, 20+10=30, 3+1=4 and 1+0=1; columns absent from the table total
        ' 0.
        Assert.True(Has(lines, "Tổng cộng | 150 | 0 | 0 | 65 | 0 | 30 | 4 | 1"))
    End Sub

    <Fact>
    Public Sub ThongKeSinhVienKhenThuong_TotalsEachColumn()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_ThongKe_SinhVienKhenThuong(a, b, c, d, e, f, g, h)),
                          Table({"Ten_nganh", "TongSV_Nganh", "TongSV_KhenThuong", "TongSV_Nam", "TongSV_Nu", "TongSV_KT_CTruong"}, {"CNTT", 100, 10, 6, 4, 9}, {"KT", 50, 5, 2, 3, 5}))
        ' 15=10+5, 8=6+2, 7=4+3 and 14=9+5, with zeros for the columns the table lacks.
        Assert.True(Has(lines, "Tổng cộng | 150 | 15 | 8 | 7 | 0 | 14 | 0"))
    End Sub

    <Fact>
    Public Sub ThongKeSinhVienKyLuat_TotalsEachColumn()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_ThongKe_SinhVienKyLuat(a, b, c, d, e, f, g, h)),
                          Table({"Hinh_thuc_xu_ly", "Tong_SV_vi_pham", "Tong_LienQuan_MT", "Tong_DuaXe"}, {"Khiển trách", 4, 1, 2}, {"Cảnh cáo", 3, 0, 1}))
        Assert.Contains(lines, Function(l) l.StartsWith("1 | Khiển trách | 4 | 1 |"))
        ' 7=4+3 and 1=1+0 for the first counts, 3=2+1 for Tong_DuaXe, and 0 for the columns not
        ' supplied.
        Assert.True(Has(lines, "Tổng cộng | 7 | 1 | 0 | 0 | 0 | 0 | 0 | 3 | 0 | 0 | 0"))
    End Sub

    <Fact>
    Public Sub ThongKeSinhVienNuocNgoai_GroupsMajorsUnderEachNationality()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_ThongKe_SinhVienNuocNgoai(a, b, c, d, e, f, g, h)),
                          Table({"Quoc_tich", "Tong_QTich", "Nam_QT", "Nu_QT", "Ten_Nganh", "Tong_Nganh", "Nam_Nganh", "Nu_Nganh"},
                                {"Lào", 5, 3, 2, "CNTT", 3, 2, 1}, {"Lào", 5, 3, 2, "KT", 2, 1, 1}, {"Campuchia", 1, 1, 0, "CNTT", 1, 1, 0}))
        ' Takes the five lines after the Quốc gia heading, where each nationality line is followed
        ' by its majors.
        Dim body = lines.SkipWhile(Function(l) Not l.StartsWith("Quốc gia")).Skip(1).Take(5).ToArray()
        ' Campuchia comes first although it is last in the input, so nationalities are expected in
        ' sorted order.
        Assert.Equal({"Campuchia | 1 | 1 | 0", "CNTT | 1 | 1 | 0", "Lào | 5 | 3 | 2", "CNTT | 3 | 2 | 1", "KT | 2 | 1 | 1"}, body)
    End Sub

    <Fact>
    Public Sub ThongKeTapTheKhenThuong_TotalsStudentsOfTheUnits()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_ThongKe_TapTheKhenThuong(a, b, c, d, e, f, g, h)),
                          Table({"Ten_lop", "TongSV_lop", "LyDo_CTruong"}, {"L1", 40, "Tiên tiến"}, {"L2", 35, Nothing}))
        Assert.Contains("1 | L1 | 40 | Tiên tiến |  |  |  |  | ", lines)
        ' Only the student total is checked: 40+35=75.
        Assert.True(Has(lines, "Tổng cộng | 75 |"))
    End Sub

    <Fact>
    Public Sub ThongKeTheoTinh_TotalsProvinces()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_ThongKe_TheoTinh(a, b, c, d, e, f, g, h)),
                          Table({"Ten_tinh", "Tong_so", "Tong_nam", "Tong_nu"}, {"Hà Nội", 10, 6, 4}, {"Hải Phòng", 5, 2, 3}))
        Assert.Contains("Hà Nội | 10 | 6 | 4", lines)
        ' 15=10+5, 8=6+2, 7=4+3.
        Assert.True(Has(lines, "Tổng số | 15 | 8 | 7"))
    End Sub

    <Fact>
    Public Sub ThongKeCoCauXaHoi_GroupsMajorsUnderEachLevel()
        Dim lines = Bound(Stat(Function(a, b, c, d, e, f, g, h) New rptGALRARO_Thongke_CoCauXaHoi(a, b, c, d, e, f, g, h)),
                          Table({"Ten_he", "Tong_SV_He", "Nam_he", "Ten_Nganh", "Tong_SV_Nganh", "Nam_Nganh"},
                                {"Chính quy", 15, 9, "CNTT", 10, 6}, {"Liên thông", 4, 1, "CNTT", 4, 1}, {"Chính quy", 15, 9, "KT", 5, 3}))
        ' Keeps the first cell of a line only when it is one of the level or major names, which
        ' preserves the order in which they were printed.
        Dim firstCells = lines.Select(Function(l) l.Split({" | "}, StringSplitOptions.None)(0)).
            Where(Function(c) {"Chính quy", "Liên thông", "CNTT", "KT"}.Contains(c)).ToArray()
        ' The two Chính quy rows are not adjacent in the input, yet they are expected together,
        ' followed by Liên thông and its major.
        Assert.Equal({"Chính quy", "CNTT", "KT", "Liên thông", "CNTT"}, firstCells)
    End Sub

    <Fact>
    Public Sub GiayXacNhanVayVon_FillsTheStudentsDetails()
        Dim lines = Print(New rptGiayXacVayVonTaiChinh(Table({"Ho_ten", "Ngay_sinh", "Gioi_tinh", "CMND", "Ngay_cap", "Ten_nganh", "Nien_khoa", "Ma_sv", "So_tien_hoc_phi"},
                                                             {"Nguyễn Văn An", #3/5/2001#, "Nam", "0123", Nothing, "CNTT", "2019-2023", "SV1", 1200000})))
        ' Joining the lines lets the count below run over the whole document.
        Dim text = String.Join(vbLf, lines)
        Assert.Contains("Ngày sinh: | 05/03/2001 | Giới tính: | Nam | CMND: | 0123", text)
        ' The name is expected exactly twice in the rendered text.
        Assert.Equal(2, text.Split({"Nguyễn Văn An"}, StringSplitOptions.None).Length - 1)
    End Sub

    <Fact>
    Public Sub BanSaoBangTN_FillsTheCopyFromTheRegister()
        Dim lines = Print(New rptIXLAVIO_BanSaoBangTN(Table({"Ho_ten", "Ngay_sinh", "Ten_nganh", "Nien_khoa", "So_hieu", "So_vao_so"},
                                                            {"Nguyễn Văn An", #3/5/2001#, "CNTT", "2019-2023", "A1", "V1"})))
        ' Columns missing from the table, such as Gioi_tinh and Noi_sinh, print as empty cells
        ' next to their labels.
        Assert.True(Has(lines, "Cấp cho: | Nguyễn Văn An | Giới tính: |  | Ngày, tháng, năm sinh: | 05/03/2001 | Nơi sinh: |  | Ngành đào tạo: | CNTT | Khóa học: | 2019-2023",
                         "Số hiệu văn bằng: | A1", "Số vào sổ gốc cấp văn bằng: | V1 | Số vào sổ cấp bản sao: | "))
    End Sub

    <Fact>
    Public Sub BangDiemHocTapToanKhoa_PrintsTermsInRomanAndExemptCredits()
        ' thongTu 08, mienHoc 7, term argument 0 and the flag True select the whole-course form
        ' with exempt credits and the Xep_loai_rl line.
        Dim lines = Print(New rptIXLAVIO_BangDiemHocTap_ToanKhoa(ScoreSheetRows("08", 7), 0, "", "BẢNG ĐIỂM", "0", True, PrintedDate()))
        Assert.Contains("1 | I | Toán | 3 | 8,5 | B+ | 3,5", lines)
        ' The numeral III matches the second row's Ky_thu, not its Hoc_ky of 2, and Diem_so 2.0
        ' prints as 2.
        Assert.Contains("2 | III | Lý | 2 | 6,0 | C | 2", lines)
        ' The lower-case name is title-cased, the leading word of the birthplace is dropped, and
        ' Nien_khoa gets spaces around the dash.
        Assert.True(Has(lines, "Nguyễn Văn An", "| Nam Định |", "2019 - 2023"))
        ' mienHoc 7 is padded to 07, the cumulative averages 8.123 and 3.456 print as 8,1 and 3,5,
        ' and Ngay_in is written out after the place title from ReportModel.
        Assert.True(Has(lines, "Số tín chỉ được miễn học:      07", "Xếp loại rèn luyện: | Tốt | Điểm tích lũy thang điểm 10: | 8,1 | 3,5 | Điểm tích lũy thang điểm 4: | " & ReportModel.Tieu_de_noi_ki & ", ngày 08 tháng 02 năm 2023"))
    End Sub

    <Fact>
    Public Sub BangDiemTongKetHocKy_AddsThreeColumnsPerSubject()
        ' Last argument 2 here, and 1 in the year test; the term form prints averages to two
        ' decimals.
        Dim lines = Print(New rptIXLAVIO_BangDiemTongKetHocTap_HocKy(TermSummaryRows(), Subjects(), RankCounts(), "TIÊU ĐỀ 1", "TIÊU ĐỀ 2", 2))
        ' Each subject name heads three sub-columns, and the numbering row lists the credits 3 and
        ' 2.
        Assert.True(Has(lines, "| Ngày sinh | Toán | Lý | Số tín chỉ |", "| T10 | Chữ | T4 | T10 | Chữ | T4 |", "Số thứ tự | (1) | (2) | Số tín chỉ | 3 | 2"))
        ' M1 8.46 prints with a comma as 8,5 while MS1 keeps a point as 3.5; 7.456 gives 7,46 and
        ' 3.1 gives 3,10.
        Assert.Contains("1 | SV1 | Nguyễn | An | 05/03/2001 | 8,5 | B+ | 3.5 |  |  |  | 5 | 5 | 7,46 | 3,10 | 7,46 | 3,10 | Khá", lines)
        ' The footer pairs the labels with the counts from RankCounts: Giỏi 2, Khá 1, the rest 0.
        Assert.True(Has(lines, "Xuất sắc: | 0 | Khá: | Yếu: | 1 | 0 | Giỏi: | 2 | Trung bình: | Kém: | 0 | 0"))
    End Sub

    <Fact>
    Public Sub BangDiemTongKetNamHoc_AddsThreeColumnsPerSubject()
        Dim lines = Print(New rptIXLAVIO_BangDiemTongKetHocTap_NamHoc(TermSummaryRows(), Subjects(), RankCounts(), "TIÊU ĐỀ 1", "TIÊU ĐỀ 2", 1))
        ' The year form labels the third sub-column Số instead of T4.
        Assert.True(Has(lines, "| T10 | Chữ | Số | T10 | Chữ | Số |", "Số thứ tự | (1) | (2) | Số tín chỉ | 3 | 2"))
        ' The same row to one decimal: 7.456 gives 7,5 and 3.1 gives 3,1.
        Assert.Contains("1 | SV1 | Nguyễn | An | 05/03/2001 | 8,5 | B+ | 3.5 |  |  |  | 5 | 5 | 7,5 | 3,1 | 7,5 | 3,1 | Khá", lines)
    End Sub
    ' ---- rules and branches ----

    <Fact>
    Public Sub TrungBinhChung_ScanScreenFirstAttemptReadsLan1ColumnsUnformatted()
        Dim lines = Print(New rptBangDiem_TrungBinhChung(TrungBinhChungRows(), "BẢNG ĐIỂM", 1, False))
        ' With the flag False the Lan1 columns are printed as stored, only with a comma: 14, 28,
        ' then 6,5, 2,75, 6,25 and 2,5.
        Assert.Contains(lines, Function(l) l.Contains("| L1 | 14 | 28 | 6,5 | 2,75 | 6,25 | 2,5 |"))
    End Sub

    <Fact>
    Public Sub BangDiemHocTapToanKhoa_BranchesOnTermYearAndCourse()
        ' A term of a year: no term column, no conduct rank, study (not cumulative) averages in two decimals.
        Dim term = Print(New rptIXLAVIO_BangDiemHocTap_ToanKhoa(ScoreSheetRows("", 0), 1, "2020-2021", "BẢNG ĐIỂM", "0", False, PrintedDate()))
        ' With a term given there is no Roman column, so the course name follows the row number.
        Assert.Contains("1 | Toán | 3 | 8,5 | B+ | 3,5", term)
        ' The summary shows So_tin_chi_hoc_tap 15 and the study averages 7.5 and 3.0 to two
        ' decimals as 7,50 and 3,00.
        Assert.True(Has(term, "Tổng số tín chỉ học tập: | 15 | Xếp loại học tập: | Giỏi | Điểm học tập thang điểm 10: | 7,50 | 3,00"))
        Assert.False(Has(term, "Xếp loại rèn luyện"))
        ' mienHoc is 0 here, and the exempt-credit line is expected to be absent.
        Assert.False(Has(term, "miễn học"))
        ' A whole year: the term column shows each row's Hoc_ky in Roman numerals.
        Dim year = Print(New rptIXLAVIO_BangDiemHocTap_ToanKhoa(ScoreSheetRows("", 0), 0, "2020-2021", "BẢNG ĐIỂM", "0", False, PrintedDate()))
        ' With thongTu empty the numeral follows Hoc_ky 2, whereas the whole-course case with
        ' thongTu 08 showed III.
        Assert.Contains("2 | II | Lý | 2 | 6,0 | C | 2", year)
        ' One course: the title row of the score table goes as well.
        Dim course = Print(New rptIXLAVIO_BangDiemHocTap_ToanKhoa(ScoreSheetRows("", 0), 0, "", "BẢNG ĐIỂM", "5", False, PrintedDate()))
        ' A course argument of 5 instead of 0 removes the line that pairs the title with the STT
        ' heading.
        Assert.False(Has(course, "BẢNG ĐIỂM | STT"))
        Assert.Contains("1 | Toán | 3 | 8,5 | B+ | 3,5", course)
    End Sub

    <Fact>
    Public Sub DuKienXet_TermArithmeticAroundTheYear()
        ' Term 2 looks back to term 1 of the same year and ahead to term 1 of the next.
        Dim warn = Print(New rptDanhSachDuKienXetCanhBaoHocTap(WarningRows(), "DS", 2, "2020-2021", ""))
        ' Term 2 of 2020-2021 gives previous 1/20-21, current 2/20-21 and next 1/21-22.
        Assert.True(Has(warn, "Số TCĐK 1/20-21 | Điểm TBC 1/20-21 | Số TCĐK 2/20-21 | Điểm TBC 2/20-21 | Số TC nợ | Số TCĐK 1/21-22"))
        ' Term 1 looks back to term 2 of the year before.
        Dim dismiss = Print(New rptDanhSachDuKienXetThoiHoc(WarningRows(), "DS", 1, "2020-2021", ""))
        ' Term 1 of 2020-2021 reaches back to term 2 of 2019-2020 and forward to term 2 of the
        ' same year.
        Assert.True(Has(dismiss, "Số tín chỉ đăng kí học kì 2 năm học 2019-2020", "Số tín chỉ đăng kí học kì 2 năm học 2020-2021"))
    End Sub

    <Fact>
    Public Sub BangTotNghiepCuNhan_WithoutDecisionDateUsesToday()
        ' Today is read once, so every expected string is built from the same value.
        Dim today = Date.Today
        Dim lines = Print(New rptBangTotNghiep_CuNhan(DiplomaRows(Nothing)))
        ' The month name comes from the en-US culture to match the English date line.
        Dim month = New Globalization.CultureInfo("en-US").DateTimeFormat.GetMonthName(today.Month)
        ' Day and month are padded to two digits, as on the diploma.
        Assert.True(Has(lines, today.Day.ToString("00") & " | " & month & " " & today.Year, "| " & today.Month.ToString("00") & " | "))
    End Sub

    <Fact>
    Public Sub TotNghiepTheoKhoaHoc_DecisionLineFollowsSchoolAndNumber()
        Dim second = Print(New rptDanhSachTotNghiepTheoKhoaHoc(GraduatesByCohort("12"), 2))
        ' The number 12 goes before the suffix, the day, month and year come from Ngay_QD, and
        ' school argument 2 adds a code after the school name.
        Assert.True(Has(second, "(Kèm theo Quyết định số: 12/QĐ-VB, ngày 7 tháng 9 năm 2014 của Hiệu trưởng Viện Beta - VA)"))
        Dim blank = Print(New rptDanhSachTotNghiepTheoKhoaHoc(GraduatesByCohort(""), 1))
        ' An empty number leaves blanks for the number and the date parts, and the code is not
        ' added.
        Assert.True(Has(blank, "(Kèm theo Quyết định số   /QĐ-VB ngày  tháng   năm  của Hiệu trưởng Viện Beta)"))
    End Sub

    <Fact>
    Public Sub PhuLucAndKetQuaToanKhoa_OptionalValues()
        ' A diploma number replaces the blank; a non-date enrolment leaves the date empty.
        Dim appendix = Print(New rptBangDiem_PhuLucBangCuNhan_QUABETRO(AppendixMain("B-0042", "chưa rõ"), AppendixCourses(), "PHỤ LỤC", Nothing))
        Assert.True(Has(appendix, "Số hiệu Bằng cử nhân: | B-0042"))
        ' The enrolment value is text rather than a date, so its cell is empty and the birth date
        ' follows it.
        Assert.True(Has(appendix, "Ngày nhập học: |  | 05/03/2001"))
        ' An unknown birth date prints blank.
        Dim noBirthDate = AppendixMain("", Nothing)
        ' The birth date is replaced with DBNull after the table is built, which gives two empty
        ' cells before the Ten_bac_hoc value.
        noBirthDate.Rows(0)("Ngay_sinh") = DBNull.Value
        Assert.True(Has(Print(New rptBangDiem_PhuLucBangCuNhan_QUABETRO(noBirthDate, AppendixCourses(), "PHỤ LỤC", Nothing)), "Ngày nhập học: |  |  | Đại học"))
        ' No report settings row and ranks shown: the caller's title stays and both ranks print.
        Dim baoCao = Table({"Tieu_de", "Nguoi_lap_tpm", "Ho_ten_nguoi_lap_tmp", "Chieu_cao_dong_diem_PLVB"})
        ' baoCao has columns but no rows, and the last argument is False.
        Dim transcript = Print(New rptBangKetQuaHocTap_ToanKhoa_QUABETRO("KẾT QUẢ HỌC TẬP", TranscriptMain(), True, baoCao, TranscriptCourses(), False))
        ' The caller's title is printed because no settings row replaces it.
        Assert.True(Has(transcript, "| KẾT QUẢ HỌC TẬP |"))
        Assert.True(Has(transcript, "Khá", "Tốt"))
    End Sub
End Class
