Imports TorvoLor

''' <summary>
''' Each test builds DataTables with the shared helpers below, prints a report through Print and
''' checks the returned lines. Expected cells of one printed line are joined by " | ". Several tests
''' print the same report object twice, because the numbering and totals must restart on a second
''' run.
''' </summary>
Public Class Batch6Tests
    ' ---- shared rows ----

    ' ChucNang.XetTotNghiep of EnumNConst, the function code of the graduation review.
    Private Const XetTotNghiep As Integer = 123526

    ''' <summary>
    ''' True when at least one line contains every part, so parts listed together must appear on one
    ''' printed line. With no parts, any non-empty array passes; an empty array always fails.
    ''' </summary>
    Private Shared Function Has(lines As String(), ParamArray parts As String()) As Boolean
        Return lines.Any(Function(l) parts.All(Function(p) l.Contains(p)))
    End Function

    ''' <summary>
    ''' The bands touch at 7.0 and 8.5, and the GK expectation later counts a 7 as B, not F, so a
    ''' shared bound goes to the higher grade. A's upper bound is 10.1, above a score of 10.
    ''' </summary>
    Private Shared Function Grades() As DataTable
        Return Table({"Diem_chu", "Tu_diem", "Den_diem"}, {"A", 8.5, 10.1}, {"B", 7.0, 8.5}, {"F", 0.0, 7.0})
    End Function

    ''' <summary>
    ''' Component columns CC and GK are numbers while Diem_thi is text. SV3 has no CC, which makes
    ''' the statistics count two CC scores rather than three.
    ''' </summary>
    Private Shared Function Scores() As DataTable
        Return Table({"Ma_sv", "Ho_ten", "CC", "GK", "Diem_thi", "TBCMH", "Diem_chu", "Diem_so", "Ghi_chu"},
                     {"SV1", "An", 9.0, 7.0, "8", 8.5, "A", 4.0, ""},
                     {"SV2", "Bình", 6.0, 8.0, "5", 5.5, "C", 2.0, ""},
                     {"SV3", "Chi", Nothing, 9.0, "7.5", 7.0, "B", 3.0, "vắng"})
    End Function

    ''' <summary>
    ''' Column order for the Warnings rows. Every row array below must list its values in exactly
    ''' this order, ending with Ghi_chu.
    ''' </summary>
    Private Shared ReadOnly WarningColumns As String() = {"ID_nganh", "Ten_khoa", "Khoa_hoc", "Ten_nganh", "Ten_bac_hoc", "Loai_dao_tao", "Ma_sv", "Ho_ten", "Ngay_sinh", "Ten_lop", "Xep_hang_hoc_ky_truoc", "So_TCHT_Ky", "TBCHT_Ky", "TBCHT10_Ky", "Ket_qua_hoc_ky", "So_TCTL", "TBCTL", "XepHang_Nam_DaoTao", "Xep_hang_toan_khoa", "Lan_canh_bao_khong_lien_tiep", "So_lan_canh_bao_lien_tiep", "Muc_canh_bao_ky_truoc", "So_TC_No", "Xep_loai", "Ket_qua_hoi_dong", "Ghi_chu"}

    ''' <summary>Three warned students: SV1 in CNTT, SV2 and SV3 in Kinh tế; SV2 has no consecutive-warning count.</summary>
    Private Shared Function Warnings() As DataTable
        ' ID_nganh is 2 for SV1 and 1 for the others, so grouping by major puts SV2 and SV3 first.
        ' Lan_canh_bao_khong_lien_tiep and So_lan_canh_bao_lien_tiep print joined, as "3/2" and
        ' "2/1", and SV2's missing second value leaves "1" alone.
        Return Table(WarningColumns,
            {2, "CNTT", "K60", "Tin học", "Đại học", "Chính quy", "SV1", "An", #9/5/2001#, "L1", "Yếu", 15, 1.2, 4.5, "Cảnh báo 1", 60, 1.8, "Năm 2", "Yếu", 3, 2, "Mức 1", 6, "Yếu", "Cảnh báo", ""},
            {1, "Kinh tế", "K61", "Kế toán", "Đại học", "Chính quy", "SV2", "Bình", #1/3/2002#, "L2", "Kém", 12, 0.9, 3.5, "Cảnh báo 2", 30, 1.1, "Năm 1", "Kém", 1, Nothing, "Mức 2", 9, "Kém", "Thôi học", ""},
            {1, "Kinh tế", "K61", "Kế toán", "Đại học", "Chính quy", "SV3", "Cường", #2/3/2002#, "L2", "Kém", 12, 0.9, 3.5, "Cảnh báo 1", 30, 1.1, "Năm 1", "Kém", 2, 1, "Mức 1", 9, "Kém", "Cảnh báo", ""})
    End Function

    ''' <summary>
    ''' With no rows this yields an empty settings table, the case where the caller's title is kept.
    ''' Row values follow the column order: row height, score-row height, title, the title and name
    ''' pairs for signers 1, 2 and 4, then the print date.
    ''' </summary>
    Private Shared Function Settings(ParamArray rows As Object()()) As DataTable
        Return Table({"Chieu_cao_dong", "Chieu_cao_dong_diem_PLVB", "Tieu_de", "Tieu_de_chuc_danh1", "Tieu_de_nguoi_ki1", "Tieu_de_chuc_danh2", "Tieu_de_nguoi_ki2", "Tieu_de_chuc_danh4", "Tieu_de_nguoi_ki4", "Ngay_in"}, rows)
    End Function

    ''' <summary>
    ''' One committee row holds a chair, two reviewers and a secretary, each with a name and a unit.
    ''' The evaluation-minutes test expects only the first three in its numbered list.
    ''' </summary>
    Private Shared Function Committee() As DataTable
        Return Table({"Ho_ten_chu_tich", "Don_vi_chu_tich", "Ho_ten_phan_bien1", "Don_vi_phan_bien1", "Ho_ten_phan_bien2", "Don_vi_phan_bien2", "Ho_ten_thu_ky", "Don_vi_thu_ky"},
                     {"GS. Ánh", "ĐH X", "TS. Bảo", "ĐH Y", "TS. Cúc", "Viện Z", "TS. Dũng", "ĐH X"})
    End Function

    ''' <summary>
    ''' Two candidates in class L1. SV2 has no birth date, so each list that uses these rows checks
    ''' that a missing date prints as an empty cell.
    ''' </summary>
    Private Shared Function ExamList() As DataTable
        Return Table({"Ten_lop", "Ma_sv", "Ho_ten", "Ngay_sinh", "Ly_do"},
                     {"L1", "SV1", "An", #9/5/2001#, "Vắng quá 20%"},
                     {"L1", "SV2", "Bình", Nothing, "Nợ học phí"})
    End Function

    ''' <summary>
    ''' Builds count subjects with IDs 11, 12, … and names "Môn 1", "Môn 2", …, each worth 2. For
    ''' count 2 the IDs are 11 and 12, the numbers the score columns M11 and M12 carry in the test
    ''' that uses it.
    ''' </summary>
    Private Shared Function Subjects(count As Integer) As DataTable
        Dim rows = Enumerable.Range(1, count).Select(Function(i) New Object() {10 + i, "Môn " & i, 2}).ToArray()
        Return Table({"ID_mon", "Ten_mon", "So_hoc_trinh"}, rows)
    End Function

    ' ---- one test per job ----

    <Fact>
    Public Sub ThongKeBangDiemHocPhan_SubreportGivesGradeSharesPerComponent()
        ' SV4 is added with nothing but a name and a note, so the detail list must also hold a
        ' student without any score.
        Dim dt = Scores()
        dt.Rows.Add("SV4", "Dũng", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Vắng")
        ' The arguments are the scores, the part symbols (CC only), the exam-part symbols (none)
        ' and the grade bands.
        Dim report As New rptThongKe_BangDiemHocPhan(dt, Table({"Ky_hieu"}, {"CC"}), Table({"Ky_hieu"}), Grades())
        Dim lines = Print(report)
        ' The statistics' filters are cleared: the absent student, with no score, still prints.
        Assert.Contains("SV4 | Dũng |  |  |  |  |  | Vắng", lines)
        ' Each statistics line reads count, the percentage per band, then the column name. For
        ' Diem_thi, 8 and 7.5 fall in B and 5 in F, which gives 0, 2 of 3 = 66.67 and 1 of 3 =
        ' 33.33.
        Assert.Contains(lines, Function(l) l.StartsWith("TỔNG | A | B | F"))
        ' CC: 2 graded students (SV3 has none), 9 is an A and 6 an F.
        Assert.Contains("2 | 50 | 0 | 50 | CC", lines)
        ' Without exam parts the exam column is Diem_thi: 8, 5 and 7.5 of 3.
        Assert.Contains("3 | 0 | 66.67 | 33.33 | Điểm thi", lines)
    End Sub

    ''' <summary>
    ''' The footer sums each column over both faculties: 10 + 5 = 15 students, and the seven
    ''' category columns give 1+0, 2+1, 3+1, 1+1, 1+1, 1+1, 1+0 = 1, 3, 4, 2, 2, 2, 1.
    ''' </summary>
    <Fact>
    Public Sub TongHopKetQuaHocTapRenLuyen_FooterTotalsTheFaculties()
        Dim dt = Table({"Ten_khoa", "Tong_sv", "1", "2", "3", "4", "5", "6", "7"},
                       {"CNTT", 10, 1, 2, 3, 1, 1, 1, 1}, {"Kinh tế", 5, 0, 1, 1, 1, 1, 1, 0})
        Dim lines = Print(New rptTongHopKetQuaHocTapRenLuyen(dt, "KẾT QUẢ HỌC TẬP"))
        Assert.Contains(lines, Function(l) l.EndsWith("Tổng | 15 | 1 | 3 | 4 | 2 | 2 | 2 | 1"))
    End Sub

    ''' <summary>
    ''' Every answer row prints as one line with its cells in column order.
    ''' </summary>
    <Fact>
    Public Sub KhaoSatCovid19_PrintsOneLinePerAnswer()
        Dim dt = Table({"Ngaykhai", "Ma_sv", "Ho_ten", "Ngay_sinh", "Ten_lop", "Dienthoai_canhan", "Dia_chi_tt", "Trieu_chung", "Dia_qua_vung_dich", "Nhiem", "Nuoc_ngoai", "Nhan_duoc_tt_phongchong", "Noi_tru", "Dia_chi_ngoai_tru", "Email"},
                       {"01/03/2020", "SV1", "An", #9/5/2001#, "L1", "090", "Hà Nội", "Không", "Không", "Không", "Không", "Có", "Có", "", "a@b.vn"},
                       {"02/03/2020", "SV2", "Bình", Nothing, "L1", "091", "Hải Phòng", "Ho", "Có", "Không", "Không", "Có", "Không", "Số 1", "b@b.vn"})
        Dim lines = Print(New rptTongHopKhaoSatSinhVien_ChongDichBenhCovid19(dt))
        ' #9/5/2001# is September 5 as a VB literal and prints day first as 05/09/2001. The
        ' declaration date is text and prints as given, and the empty out-patient address stays an
        ' empty cell.
        Assert.Contains("01/03/2020 | SV1 | An | 05/09/2001 | L1 | 090 | Hà Nội | Không | Không | Không | Không | Có | Có |  | a@b.vn", lines)
        ' SV2 has no birth date, so its fourth cell is empty.
        Assert.Contains(lines, Function(l) l.StartsWith("02/03/2020 | SV2 | Bình |  | L1"))
    End Sub

    ''' <summary>
    ''' The ranking and the register number come from the row, while the signing date comes from the
    ''' settings table passed second.
    ''' </summary>
    <Fact>
    Public Sub ZalteriaBangTotNghiep_TitlesByGenderAndSigningDateFromSettings()
        Dim dt = Table({"Ten_nganh", "Ten_nganh_en", "Chuyen_nganh", "Chuyen_nganh_en", "Ho_ten", "Gioi_Tinh", "Ngay_sinh", "Xep_hang", "Xep_hang_en", "So_vao_so"},
                       {"Kế toán", "Accounting", "Kiểm toán", "Auditing", "Nguyễn Văn An", "Nam", #12/2/2000#, "Giỏi", "Very good", "S01"},
                       {"Kế toán", "Accounting", "Kiểm toán", "Auditing", "Trần Thị Bình", "Nữ", #1/3/2001#, "Khá", "Good", "S02"})
        ' #5/6/2023# is May 6 as a VB literal, which gives the Vietnamese date "ngày 06 tháng 05
        ' năm 2023".
        Dim lines = Print(New rptZALTERIA_BangTotNghiep(dt, Table({"Ngay_in"}, {#5/6/2023#})))
        ' "Nam" selects Mr. and Ông, the English name loses its diacritics, and the major prints
        ' upper-cased in both languages. All of these must appear on one line.
        Assert.True(Has(lines, "Mr. Nguyen Van An", "Ông Nguyễn Văn An", "KẾ TOÁN", "ACCOUNTING", "Major: Auditing", "ngày 06 tháng 05 năm 2023"))
        ' "Nữ" selects Ms. and Bà for the second graduate.
        Assert.True(Has(lines, "Ms. Tran Thi Binh", "Bà Trần Thị Bình", "Chuyên ngành: Kiểm toán"))
        ' The English signing date is the same print date.
        Assert.True(Has(lines, ", " & #5/6/2023#.ToString("MMMM d, yyyy")))
        ' The English birth date is in English whatever the machine's language.
        Dim vi = PrintIn("vi-VN", Function() New rptZALTERIA_BangTotNghiep(dt, Table({"Ngay_in"}, {#5/6/2023#})))
        ' #12/2/2000# is December 2. The vi-VN run must still print the month name in English.
        Assert.True(Has(vi, "| December 2, 2000 |"))
    End Sub

    ''' <summary>
    ''' The Zalteria warning list by cohort groups students by major and numbers them straight
    ''' through the groups, 1 to 3.
    ''' </summary>
    <Fact>
    Public Sub ZalteriaCanhBaoTheoKhoaHoc_GroupsByMajorAndJoinsWarningCounts()
        Dim lines = Print(New rptZALTERIA_DanhSachSinhVien_CanhBao_TheoKhoaHoc(Warnings(), "DANH SÁCH CẢNH BÁO", Settings()))
        ' Major 1 (SV2, SV3) prints before major 2 (SV1); SV2 has no consecutive count.
        Dim detail = lines.Where(Function(l) l.Contains(" | SV")).ToArray()
        ' Only detail lines contain " | SV", so exactly three lines are expected, one per student.
        Assert.Equal(3, detail.Length)
        ' SV2 leads because its ID_nganh of 1 sorts before SV1's 2.
        Assert.StartsWith("1 | SV2 |", detail(0))
        Assert.Contains("| Kém | 1 | Cảnh báo 2 |", detail(0))
        ' The second detail line is SV3, whose counts 2 and 1 print as "2/1".
        Assert.Contains("| Kém | 2/1 | Cảnh báo 1 |", detail(1))
        ' SV1 is numbered 3, which shows that the numbering does not restart for major 2.
        Assert.StartsWith("3 | SV1 |", detail(2))
        Assert.Contains("| Yếu | 3/2 | Cảnh báo 1 |", detail(2))
        ' A saved row height with no score-row height sets the rows' height.
        Dim report As New rptZALTERIA_DanhSachSinhVien_CanhBao_TheoKhoaHoc(Warnings(), "DANH SÁCH CẢNH BÁO", Settings({25, Nothing, "", "", "", "", "", "", "", Nothing}))
        ' The detail band must be the only DetailBand in the report, or Single throws.
        Assert.Equal(25.0F, report.Bands.OfType(Of DevExpress.XtraReports.UI.DetailBand)().Single().HeightF)
    End Sub

    ''' <summary>
    ''' Saved settings for the class list replace the caller's title, the signers and the date, and
    ''' the fourth argument is printed as extra text.
    ''' </summary>
    <Fact>
    Public Sub ZalteriaCanhBaoTheoLop_SettingsReplaceTitleSignersAndDate()
        ' The signers are: title 1 "NGƯỜI LẬP" named "Lê Lập", title 2 blank with the name "Bỏ
        ' qua", title 4 "HIỆU TRƯỞNG" with a blank name, and a print date of May 6, 2023.
        Dim settingsRow = Settings({30, 30, "TIÊU ĐỀ ĐÃ LƯU", "NGƯỜI LẬP", "Lê Lập", "", "Bỏ qua", "HIỆU TRƯỞNG", "", #5/6/2023#})
        Dim report As New rptZALTERIA_DanhSachSinhVien_CanhBao_TheoLop(Warnings(), "TIÊU ĐỀ", settingsRow, "Tổng hợp")
        Dim lines = Print(report)
        ' The saved date prints behind ReportModel.Tieu_de_noi_ki, formatted by
        ' ReportModel.GetReportDate, on the same line as the saved title and "Tổng hợp".
        Assert.True(Has(lines, "TIÊU ĐỀ ĐÃ LƯU", ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate(#5/6/2023#), "Tổng hợp"))
        ' Signers print top to bottom, then left to right: the titles, then the names; title 4's name is blanked.
        Assert.Contains(String.Join(" | ", "HIỆU TRƯỞNG", ReportModel.Tieu_de_chuc_danh2, "NGƯỜI LẬP", ReportModel.Tieu_de_nguoi_ki2, "", "Lê Lập"), lines)
        ' The blank saved title 2 falls back to ReportModel's default title and name, so the saved
        ' name "Bỏ qua" never prints.
        Assert.DoesNotContain(lines, Function(l) l.Contains("Bỏ qua"))
        ' Both saved heights are 30, and the detail band takes that height.
        Assert.Equal(30.0F, report.Bands.OfType(Of DevExpress.XtraReports.UI.DetailBand)().Single().HeightF)
        ' A saved row height with no score-row height sets the rows' height.
        report = New rptZALTERIA_DanhSachSinhVien_CanhBao_TheoLop(Warnings(), "TIÊU ĐỀ", Settings({25, Nothing, "", "", "", "", "", "", "", Nothing}))
        Assert.Equal(25.0F, report.Bands.OfType(Of DevExpress.XtraReports.UI.DetailBand)().Single().HeightF)
    End Sub

    ''' <summary>
    ''' Ket_qua drives the counts: one "Đạt" is eligible, while "Không đạt" and the missing value of
    ''' SV3 make 2 not eligible out of 3.
    ''' </summary>
    <Fact>
    Public Sub ZalteriaDanhSachXetTotNghiep_CountsEligibleStudents()
        Dim dt = Table({"Ngay_xet", "Khoa_hoc", "Nien_khoa", "Ten_nganh", "Ma_sv", "Ten_lop", "Ho_ten", "Ngay_sinh", "Noi_sinh", "Dan_toc", "Chung_chi_quoc_phong", "Chung_chi_tin_hoc", "Chung_chi_ngoai_ngu", "So_tin_chi_yeu_cau_CTrDT", "TBCHT10", "TBCHT", "So_tin_chi_tl", "Xep_hang", "Ket_qua", "So_QD", "Ly_do"},
                       {#6/1/2023#, "60", "2019-2023", "Kế toán", "SV1", "L1", "An", #9/5/2001#, "HN", "Kinh", "Có", "Có", "Có", 120, 8.1, 3.2, 120, "Giỏi", "Đạt", "QĐ1", ""},
                       {#6/1/2023#, "60", "2019-2023", "Kế toán", "SV2", "L1", "Bình", #9/6/2001#, "HP", "Kinh", "Có", "Không", "Có", 120, 6.1, 2.2, 110, "TB", "Không đạt", "", "Thiếu TC"},
                       {#6/1/2023#, "60", "2019-2023", "Kế toán", "SV3", "L1", "Cúc", #9/7/2001#, "HP", "Kinh", "Có", "Có", "Có", 120, 7.1, 2.9, 120, "Khá", Nothing, "", ""})
        ' The cohort header joins "K" with Khoa_hoc "60", the school years in parentheses and the
        ' major name.
        Dim lines = Print(New rptZALTERIA_DanhSachXetTotNghiep(dt))
        Assert.True(Has(lines, "Tổng số sinh viên: 3", "đủ điều kiện xét tốt nghiệp: 1", "không đủ điều kiện xét tốt nghiệp: 2", "K60 (2019-2023) Ngành Kế toán"))
        ' The second row prints its result, an empty decision number and its reason as the last
        ' three cells.
        Assert.Contains(lines, Function(l) l.StartsWith("2 | SV2 |") AndAlso l.EndsWith("Không đạt |  | Thiếu TC"))
        ' The filter is cleared again, so every row prints.
        Assert.Equal("", dt.DefaultView.RowFilter)
        ' SV3, whose Ket_qua is missing and so matches neither count, still prints as row 3.
        Assert.Contains(lines, Function(l) l.StartsWith("3 | SV3 |"))
    End Sub

    ''' <summary>
    ''' Course groups are numbered in Roman numerals, and the header and decision lines are filled
    ''' from the first row.
    ''' </summary>
    <Fact>
    Public Sub ZalteriaPhuLucVanBangThacSi_NumbersCourseGroupsAndWritesDecision()
        Dim dt = Table({"So_hieu", "So_vao_so", "Ngay_qd", "So_qd", "Ho_ten", "Ngay_sinh", "Gioi_tinh", "Ngay_nhap_hoc", "Chuyen_nganh", "Ma_sv", "Nien_khoa", "Ten_bac_hoc", "Ngon_ngu_dao_tao", "Loai_dao_tao", "Ten_luan_van", "Diem_luan_van", "Nhom_mon", "Ten_mon", "So_tin_chi", "TBCMH_CaoNhat", "DiemChu_CaoNhat", "DiemSo_CaoNhat", "So_tin_chi_tl", "TBCHT10", "TBCHT"},
                       {"NT1", "G1", "2023-06-01", "123/QĐ", "An", "1990-05-04", "Nam", "", "Âm nhạc", "HV1", "2021-2023", "Thạc sĩ", "Tiếng Việt", "Chính quy", "Luận văn A", 8.3, "Chuyên ngành", "Môn B", 3, 7.66, "B", 3.0, 48, 7.712, 3.166},
                       {"NT1", "G1", "2023-06-01", "123/QĐ", "An", "1990-05-04", "Nam", "", "Âm nhạc", "HV1", "2021-2023", "Thạc sĩ", "Tiếng Việt", "Chính quy", "Luận văn A", 8.3, "Chung", "Triết", 4, 8.0, "B+", 3.5, 48, 7.712, 3.166})
        ' Both rows belong to the same student, and only the course and group columns differ
        ' between them.
        Dim lines = Print(New rptZALTERIA_PhuLucVanBangThacSi(dt))
        Assert.Contains(lines, Function(l) l.StartsWith("I | Chung |"))
        Assert.Contains(lines, Function(l) l.StartsWith("II | Chuyên ngành |"))
        ' Môn B is numbered 2 after Triết. Its mark and grade points are formatted to one decimal
        ' with the current culture, just as the expectation is built.
        Assert.Contains(lines, Function(l) l.StartsWith(String.Format("2 | Môn B | 3 | {0:n1} | B | {1:n1} |", 7.66, 3.0)))
        Assert.True(Has(lines, "(Kèm theo bằng tốt nghiệp Thạc sĩ số hiệu NT1; số vào sổ: G1)"))
        ' The decision date text "2023-06-01" becomes "ngày 01 tháng 06 năm 2023". The average
        ' 7.712 is expected with two decimals, on the same line.
        Assert.True(Has(lines, "Tốt nghiệp theo Quyết định số: 123/QĐ ngày 01 tháng 06 năm 2023", String.Format("{0:n2}", 7.712), "Luận văn A | KẾT QUẢ LUẬN VĂN: | 8.3"))
        Assert.True(Has(lines, "A = 3,7; B+ = 3,5; B = 3.0;"))
        ' Printing the same report again, as preview then print does, numbers the groups from I again.
        Dim report As New rptZALTERIA_PhuLucVanBangThacSi(dt)
        ' The first print here only primes the report, so that the second print shows whether
        ' group numbering restarts at I.
        Print(report)
        Assert.Contains(Print(report), Function(l) l.StartsWith("I | Chung |"))
    End Sub

    ''' <summary>
    ''' The part and exam tables are passed as DataViews. Each symbol becomes a score column, in the
    ''' order parts first (CC, GK) and exam (THI) after.
    ''' </summary>
    <Fact>
    Public Sub AltelorBangDiemTongHopMonHoc_BuildsComponentColumns()
        Dim parts = Table({"Ky_hieu", "Chuyen_can"}, {"CC", True}, {"GK", False})
        Dim exam = Table({"Ky_hieu", "Chuyen_can"}, {"THI", False})
        ' The long list of strings supplies the ministry, school and department names, four signer
        ' titles and names, the place, and six further texts. "phòng đào tạo" is expected
        ' upper-cased in the header.
        Dim report As New rpt_ALTELOR_MARK_BangDiemTongHopMonHoc_0LTTH("BỘ", "TRƯỜNG", "PHÒNG", "cd1", "cd2", "cd3", "cd4", "n1", "n2", "n3", "n4", "Hà Nội", "T1", "T2", "T3", "T4", "T5", "T6", "phòng đào tạo", parts.DefaultView, exam.DefaultView)
        ' The data source is set after construction and binding runs after it, the order every
        ' such test in this class keeps.
        report.DataSource = Table({"Ma_sv", "Ho_ten", "Ten_lop", "CC", "GK", "THI", "TBCMH", "Ghi_chu"},
                                  {"SV1", "An", "L1", 9.0, 7.46, 6.0, 6.85, ""}, {"SV2", "Bình", "L1", Nothing, 5.0, 4.0, 4.2, "Nợ"})
        report.binding()
        Dim lines = Print(report)
        Assert.True(Has(lines, "PHÒNG ĐÀO TẠO", "| CC | GK |", "| THI |"))
        ' The school and department header must show the department passed in, not the text "VIỆN
        ' ĐÀO TẠO MẪU".
        Assert.Contains(lines, Function(l) l.StartsWith("TRƯỜNG | PHÒNG ĐÀO TẠO |") AndAlso Not l.Contains("VIỆN ĐÀO TẠO MẪU"))
        Assert.Contains(lines, Function(l) l.EndsWith("| LÃNH ĐẠO  BỘ MÔN | cd3"))
        ' Scores print with one decimal through the same format as the expectation; an empty cell
        ' sits after the name and another between GK and THI.
        Assert.Contains(String.Format("1 | L1 | SV1 | An |   | {0:n1} | {1:n1} |  | {2:n1} | {3:n1} | ", 9.0, 7.46, 6.0, 6.85), lines)
        ' SV2's missing CC prints as an empty cell, and the note "Nợ" closes the line.
        Assert.Contains(String.Format("2 | L1 | SV2 | Bình |   |  | {0:n1} |  | {1:n1} | {2:n1} | Nợ", 5.0, 4.0, 4.2), lines)
        ' Printed again, as after a preview, the rows are numbered from 1 again.
        Assert.Contains(String.Format("2 | L1 | SV2 | Bình |   |  | {0:n1} |  | {1:n1} | {2:n1} | Nợ", 5.0, 4.0, 4.2), Print(report))
    End Sub

    ''' <summary>
    ''' Trainees are numbered in data order, and the course title, period and decision text print
    ''' together on one line.
    ''' </summary>
    <Fact>
    Public Sub DanhSachLopBoiDuong_NumbersTrainees()
        Dim dt = Table({"Ho_ten", "Ngay_sinh", "Noi_sinh", "Gioi_tinh", "Dan_toc", "Don_vi_cong_tac", "Ghi_chu"},
                       {"An", #9/5/1980#, "HN", "Nam", "Kinh", "Sở GD", ""}, {"Bình", Nothing, "HP", "Nữ", "Tày", "Trường X", "x"})
        ' The third-from-last to last arguments are the course title, its period and the decision
        ' reference, which must print side by side.
        Dim report As New rpt_DanhSachLopBoiDuong("BỘ", "TRƯỜNG", "cd1", "cd2", "cd3", "n1", "n2", "n3", "Hà Nội", dt.DefaultView, "LỚP BỒI DƯỠNG K1", "TỪ 01/03/2023 - 30/04/2023", "(Kèm theo Quyết định số 9/QĐ)")
        report.DataSource = dt
        report.binding()
        Dim lines = Print(report)
        Assert.True(Has(lines, "LỚP BỒI DƯỠNG K1 | TỪ 01/03/2023 - 30/04/2023 | (Kèm theo Quyết định số 9/QĐ) |"))
        ' #9/5/1980# prints as 05/09/1980, and An's empty note leaves a trailing empty cell.
        Assert.Contains("1 | An | 05/09/1980 | HN | Nam | Kinh | Sở GD | ", lines)
        Assert.Contains("2 | Bình |  | HP | Nữ | Tày | Trường X | x", lines)
        ' Printed again, as after a preview, the rows are numbered from 1 again.
        Assert.Contains("2 | Bình |  | HP | Nữ | Tày | Trường X | x", Print(report))
    End Sub

    ''' <summary>
    ''' The older warning list groups by faculty with an upper-cased heading, and each faculty has
    ''' its own count line and numbering.
    ''' </summary>
    <Fact>
    Public Sub DanhSachSinhVienCanhBaoTheoKhoaHoc_CountsStudentsPerFaculty()
        ' A first faculty whose heading the upper-casing changes: the second heading still names its own.
        Dim dt = Warnings()
        ' The first row's faculty becomes "Công nghệ", whose upper-cased form "CÔNG NGHỆ" differs
        ' from the stored text.
        dt.Rows(0)("Ten_khoa") = "Công nghệ"
        Dim lines = Print(New rpt_DanhSachSinhVien_CanhBao_TheoKhoaHoc(dt, "DANH SÁCH CẢNH BÁO", "X"))
        ' The faculty name, a run of spaces and the training form make a single heading cell.
        Assert.True(Has(lines, "| CÔNG NGHỆ          HÌNH THỨC ĐÀO TẠO: CHÍNH QUY |"))
        Assert.True(Has(lines, "| KINH TẾ          HÌNH THỨC ĐÀO TẠO: CHÍNH QUY |"))
        ' The count is zero-padded to two digits: one student under Công nghệ, two under Kinh tế.
        Assert.Equal(1, lines.Count(Function(l) l.Contains("Danh sách này có (01) sinh viên")))
        Assert.Equal(1, lines.Count(Function(l) l.Contains("Danh sách này có (02) sinh viên")))
        ' SV3 is numbered 2 because numbering restarts in each faculty. Its cumulative credits 30
        ' and average 1.1 follow the other columns.
        Assert.Contains(lines, Function(l) l.StartsWith("2 | SV3 | Cường | 03/02/2002 |") AndAlso l.Contains("| 30 | 1.1 |"))
    End Sub

    ''' <summary>
    ''' The dismissal list prints the decision text and title passed in, and counts and numbers
    ''' students per faculty.
    ''' </summary>
    <Fact>
    Public Sub DanhSachSinhVienThoiHocTheoKhoa_PrintsDecisionAndFacultyCounts()
        Dim lines = Print(New rpt_DanhSachSinhVien_ThoiHoc_TheoKhoa(Warnings(), "Quyết định số 12/QĐ", "DANH SÁCH THÔI HỌC"))
        Assert.True(Has(lines, "Quyết định số 12/QĐ"))
        Assert.True(Has(lines, "DANH SÁCH THÔI HỌC"))
        ' Two count lines starting "(0" are expected, one for each of the two faculties in
        ' Warnings.
        Assert.Equal(2, lines.Count(Function(l) l.Contains("Danh sách này có (0")))
        ' SV1 and SV2 are both numbered 1, each first in its own faculty.
        Assert.Contains(lines, Function(l) l.StartsWith("1 | SV1 |") AndAlso l.Contains("| Cảnh báo 1 | 60 | 1.8 |"))
        Assert.Contains(lines, Function(l) l.StartsWith("1 | SV2 |") AndAlso l.Contains("| Cảnh báo 2 | 30 | 1.1 |"))
    End Sub

    ''' <summary>
    ''' The birth date prints day first with dots, and the signer's title and name share one line.
    ''' </summary>
    <Fact>
    Public Sub GiayChungNhanTaiChuc_PrintsBirthDateAndCertificateText()
        Dim report As New rpt_GALRARO_GiayChungNhanTaiChuc_ZALNEREL("BỘ", "TRƯỜNG", "PB", "cd1", "cd2", "cd3", "KT. GIÁM ĐỐC", "n1", "n2", "n3", "Lê Ký", "Hà Nội")
        report.DataSource = Table({"Ho_ten", "Ngay_sinh", "Noi_sinh"}, {"Nguyễn An", #3/5/2001#, "Hà Nam"})
        report.binding()
        Dim lines = Print(report)
        ' #3/5/2001# is March 5, which prints as "05.03.2001".
        Assert.True(Has(lines, "Hà Nam", "05.03.2001", "Nguyễn An", "Hà Nội"))
        Assert.Contains("[text of the certificate: the course completed and its result]", lines)
        Assert.True(Has(lines, "KT. GIÁM ĐỐC | Lê Ký"))
    End Sub

    ''' <summary>
    ''' Defence slots are grouped by day and then by session, and rows are numbered within each
    ''' session.
    ''' </summary>
    <Fact>
    Public Sub MarkPhanBoLich_GroupsByDayAndSessionAndBreaksLines()
        Dim report As New rpt_MarkPhanBoLich("LỊCH BẢO VỆ", "Đợt 1")
        ' In VB, "\n" inside a string literal is a backslash followed by n, not a newline. The
        ' expected lines show the text on either side of each such pair joined by a space.
        report.DataSource = Table({"Ngay", "Buoi", "Gio_bat_dau", "HoTen_MaSV", "Lop", "Ten_de_tai", "Can_bo_HD", "Hoi_dong_cham"},
                                  {"01/06", "Sáng", "8h", "An\nSV1", "L1", "DT1", "GV1", "CT: A\nTK: B"},
                                  {"01/06", "Sáng", "9h", "Bình\nSV2", "L1", "DT2", "GV2", "CT: C"},
                                  {"01/06", "Chiều", "14h", "Cường\nSV3", "L2", "DT3", "GV1", "CT: A"})
        ' The afternoon slot is number 1, and the two morning slots are 1 and 2.
        Dim lines = Print(report)
        ' The numbering restarts in each session.
        Assert.Contains("1 | 14h | Cường SV3 | L2 | DT3 | GV1 | CT: A", lines)
        Assert.Contains("1 | 8h | An SV1 | L1 | DT1 | GV1 | CT: A TK: B", lines)
        Assert.Contains("2 | 9h | Bình SV2 | L1 | DT2 | GV2 | CT: C", lines)
        ' All three rows share the day "01/06", yet it prints as a line of its own only once.
        Assert.Equal(1, lines.Count(Function(l) l = "01/06"))
    End Sub

    ''' <summary>
    ''' Lecturers are grouped by unit type and then by unit name, and the numbering runs on across
    ''' the groups.
    ''' </summary>
    <Fact>
    Public Sub MarkTongHopKLTN_GroupsLecturersByUnit()
        ' The argument is printed in parentheses after "Các lớp".
        Dim report As New rpt_MarkTongHopKLTN("K60, K61")
        ' Each role pairs a mark column (is_ct, is_pb, is_tk) with a count column, and both print
        ' as given.
        report.DataSource = Table({"Loai_dv", "Ten_dv", "Ho_ten", "is_ct", "Chu_tich", "is_pb", "Phan_bien", "is_tk", "Thu_ky"},
                                  {"Khoa", "CNTT", "GV1", "x", 2, "", 0, "x", 1},
                                  {"Khoa", "CNTT", "GV2", "", 0, "x", 3, "", 0},
                                  {"Ngoài", "Viện X", "GV3", "x", 1, "", 0, "", 0})
        Dim lines = Print(report)
        Assert.True(Has(lines, "(Các lớp K60, K61)"))
        ' After the first line, the next seven lines are exactly: the type heading, the unit
        ' heading, the unit's rows, then the same for the second unit. GV3 is numbered 3, not 1.
        Assert.Equal({"Khoa", "CNTT", "1 | GV1 | x | 2 |  | 0 | x | 1", "2 | GV2 |  | 0 | x | 3 |  | 0", "Ngoài", "Viện X", "3 | GV3 | x | 1 |  | 0 |  | 0"}, lines.Skip(1).Take(7).ToArray())
    End Sub

    ''' <summary>
    ''' binding takes the course, the exam date as text, the session, the term and the room, and
    ''' fills the header from them.
    ''' </summary>
    <Fact>
    Public Sub MarkDSDuThi_PrintsExamHeaderAndNumbersCandidates()
        Dim report As New rpt_Mark_DSDuThi(ExamList())
        report.binding("Toán", "2023-06-01", "Ca 1", "HỌC KỲ 1", "P101")
        Dim lines = Print(report)
        ' The date "2023-06-01" must print as 01/06/2023, and the class name appears in its own
        ' cell.
        Assert.True(Has(lines, "P101", "| L1 |", "Ca 1", "01/06/2023", "Toán", "HỌC KỲ 1"))
        ' Each candidate line ends with five empty cells after the birth date.
        Assert.Contains("1 | SV1 | An | 05/09/2001 |  |  |  |  | ", lines)
        Assert.Contains("2 | SV2 | Bình |  |  |  |  |  | ", lines)
    End Sub

    ''' <summary>
    ''' The second-sitting list takes only the course and the term, and prints its own fixed title.
    ''' </summary>
    <Fact>
    Public Sub MarkDSDuThiLan2_NumbersSecondSittingCandidates()
        Dim report As New rpt_Mark_DSDuThiLan2(ExamList())
        report.binding("Lý", "HỌC KỲ 2")
        Dim lines = Print(report)
        Assert.True(Has(lines, "Lý", "HỌC KỲ 2", "DANH SÁCH THÍ SINH DỰ THI LẦN 2"))
        Assert.Contains("2 | SV2 | Bình |  |  |  |  |  | ", lines)
        ' Printed again, as after a preview, the rows are numbered from 1 again.
        Assert.Contains("2 | SV2 | Bình |  |  |  |  |  | ", Print(report))
    End Sub

    ''' <summary>
    ''' binding takes the term, the course text and its credits as text.
    ''' </summary>
    <Fact>
    Public Sub MarkDSKhongDuDKDT_CutsCourseNameAndTotalsCandidates()
        Dim report As New rpt_Mark_DSKhongDuDKDT(ExamList())
        ' The course text is cut at "|", so only "Toán cao cấp" prints and the code after the bar
        ' never appears.
        report.binding("HỌC KỲ 1", "Toán cao cấp|MATH1", "3")
        Dim lines = Print(report)
        Assert.True(Has(lines, "| Mô đun/ Môn học:  | Toán cao cấp | Số tín chỉ: | 3 |"))
        Assert.DoesNotContain(lines, Function(l) l.Contains("MATH1"))
        ' The reason "Nợ học phí" from Ly_do follows the empty birth date.
        Assert.Contains("2 | SV2 | Bình |  | Nợ học phí | ", lines)
        ' The total is the number of candidates, 2, and it must not double on the second print
        ' below.
        Assert.Contains(lines, Function(l) l.StartsWith("Tổng số thí sinh :  | 2 | "))
        ' Printed again, as after a preview, the rows and the total start from 1 again.
        lines = Print(report)
        Assert.Contains("2 | SV2 | Bình |  | Nợ học phí | ", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("Tổng số thí sinh :  | 2 | "))
    End Sub

    ''' <summary>
    ''' The evaluation minutes number the chair and the two reviewers. The secretary gets no number,
    ''' and the HTML in the last argument prints as plain text.
    ''' </summary>
    <Fact>
    Public Sub NcsBienBanDanhGia_ListsChairAndReviewers()
        Dim report As New rpt_NCS_BaoVe_BienBanDanhGiaTenDeTaiVaDeCuong(Committee(), "Lê Học", "Đề tài X", "Kinh tế", "8310110", "TS. Hướng", "<b>Hội đồng</b> gồm 5 người")
        Dim lines = Print(report)
        ' The pattern "# | *" matches lines starting with a single digit and " | ", which here are
        ' the numbered committee rows.
        Assert.Equal({"1 | GS. Ánh | ĐH X | Chủ tịch", "2 | TS. Bảo | ĐH Y | Phản biện 1", "3 | TS. Cúc | Viện Z | Phản biện 2"}, lines.Where(Function(l) l Like "# | *").ToArray())
        ' Printed again, as after a preview, the members are numbered from 1 again.
        Assert.Equal(lines.Where(Function(l) l Like "# | *"), Print(report).Where(Function(l) l Like "# | *"))
        ' "<b>Hội đồng</b> gồm 5 người" is expected without its tags.
        Assert.True(Has(lines, "Lê Học", "Đề tài X", "TS. Hướng", "Hội đồng gồm 5 người"))
        ' The student's name is placed inside the fixed sentences about the defence and the
        ' presentation.
        Assert.True(Has(lines, "Buổi bảo vệ luận văn thạc sĩ chuyên ngành Kinh tế của học viên Lê Học kết thúc", "4. Học viên Lê Học trình bày luận văn thạc sĩ"))
    End Sub

    ''' <summary>
    ''' The header of the vote-counting minutes is filled from the arguments, and the last argument,
    ''' "K27", appears as a cell of its own.
    ''' </summary>
    <Fact>
    Public Sub NcsBienBanHopBanKiemPhieu_FillsHeaderFromArguments()
        Dim lines = Print(New rpt_NCS_BaoVe_BienBanHopBanKiemPhieu(Committee(), "Lê Học", "Đề tài X", "Kinh tế", "8310110", "TS. Hướng", "K27"))
        Assert.True(Has(lines, "Lê Học", "| K27 |", "[title of the vote-counting minutes]", "8310110", "Kinh tế", "Đề tài X"))
    End Sub

    ''' <summary>
    ''' The student's name and the course labels make a single header line.
    ''' </summary>
    <Fact>
    Public Sub NcsBienBanBLVACapHocVien_FillsHeaderFromArguments()
        Dim lines = Print(New rpt_NCS_BienBanBLVACapHocVien(Committee(), "Lê Học", "Đề tài X", "Kinh tế", "8310110", "TS. Hướng"))
        Assert.True(Has(lines, "Đề tài X", "| Do NCS | Khóa: | thực hiện | Lê Học |", "8310110", "Kinh tế", "[members of the evaluation committee]"))
    End Sub

    ''' <summary>
    ''' The doctoral candidate's name sits between fixed labels on one header line.
    ''' </summary>
    <Fact>
    Public Sub NcsBienBanHopHoiDongLuanAnTienSiCapCoSo_FillsHeaderFromArguments()
        Dim lines = Print(New rpt_NCS_BienBanHopHoiDongLuanAnTienSiCapCoSo(Committee(), "Lê Học", "Đề tài X", "Kinh tế", "8310110", "TS. Hướng"))
        Assert.True(Has(lines, "Đề tài X", "| Của nghiên cứu sinh | Lê Học | Khóa |", "8310110", "Kinh tế", "[questions raised]"))
    End Sub

    ''' <summary>
    ''' The decision number "15" and the date text "2020-08-05" form "Số: 15/QĐ-HVSM ngày 05 tháng
    ''' 08 năm 2020".
    ''' </summary>
    <Fact>
    Public Sub NcsBienBanHopHoiDongXetDuyet_WritesDecisionLine()
        Dim lines = Print(New rpt_NCS_BienBanHopHoiDongXetDuyet_QUABETRO(Committee(), "Lê Học", "Đề tài X", "Kinh tế", "8310110", "TS. Hướng", "<b>Hội đồng</b> gồm 5 người", "15", "2020-08-05", "ĐỀ CƯƠNG K27"))
        Assert.True(Has(lines, "| Hội đồng gồm 5 người |"))
        Assert.True(Has(lines, "3. Quyết định thành lập Hội đồng: Số: 15/QĐ-HVSM ngày 05 tháng 08 năm 2020", "2. Tên đề tài luận văn đăng ký: Đề tài X", "| Lê Học |", "ĐỀ CƯƠNG K27"))
    End Sub

    ''' <summary>
    ''' The invitation is filled from the first row only: the thesis title in quotes, the student,
    ''' the major, its code, the invited person, the time and the place.
    ''' </summary>
    <Fact>
    Public Sub NcsGiayMoiHopHoiDongDanhGia_WritesInvitationFromFirstRow()
        Dim dt = Table({"Ten_luan_van_VN", "Ho_ten", "Chuyen_nganh", "Ma_chuyen_nganh", "Ho_ten_can_bo", "Thoi_gian", "Dia_diem"},
                       {"Luận văn X", "Lê Học", "Kinh tế", "8310110", "Trân trọng kính mời TS. Ánh", "8h ngày 1/6", "Phòng 1"})
        Dim lines = Print(New rpt_NCS_GiayMoiHopHoiDongDanhGia_QUABETRO(dt))
        ' Every value must appear in this exact order on one line, with the empty "Ngành:" cell
        ' between the major and "Mã số:".
        Assert.True(Has(lines, "về đề tài ""Luận văn X"" cho học viên Lê Học. | Kinh tế | Ngành:  | Mã số: | 8310110 | Trân trọng kính mời TS. Ánh | 8h ngày 1/6 | Phòng 1 |"))
    End Sub

    ''' <summary>
    ''' A reviewer row with a name replaces both the workplace argument and the reviewer argument.
    ''' </summary>
    <Fact>
    Public Sub NcsPhieuDanhGiaDeCuong_ReviewerFromRow()
        Dim row = Table({"Ho_ten", "Co_quan_cong_tac"}, {"TS. Ánh", "ĐH X"}).Rows(0)
        ' The fifth and seventh arguments, "Cơ quan cũ" and "TS. Cũ", are the values the row
        ' overrides.
        Dim lines = Print(New rpt_NCS_PhieuDanhGiaDeCuongLuanVan(row, "Lê Học", "Đề tài X", "Kinh tế", "Cơ quan cũ", "TS. Hướng", "TS. Cũ"))
        Assert.True(Has(lines, "Lê Học", "Đề tài X", "| TS. Ánh |", "| ĐH X |", "TS. Hướng"))
        Assert.DoesNotContain(lines, Function(l) l.Contains("TS. Cũ") OrElse l.Contains("Cơ quan cũ"))
    End Sub

    ''' <summary>
    ''' Majors get Roman numerals, rows are numbered 1 to 3 straight through them, and the on-time
    ''' share prints with "%".
    ''' </summary>
    <Fact>
    Public Sub NordanorTyLeTotNghiep_NumbersMajorsAndAddsPercent()
        Dim dt = Table({"Ten_nganh", "Nien_khoa", "Tong_sv", "Tot_nghiep_truoc_han", "Tot_nghiep_dung_han", "TLTot_nghiep_dung_han", "Tot_nghiep_sau_han_1_nam", "Tot_nghiep_sau_han_2_nam", "Tot_nghiep_sau_han_3_nam", "Tot_nghiep_sau_han_4_nam", "Tong_sv_tot_nghiep", "Thoi_gian_tn_trung_binh"},
                       {"Kế toán", "2015-2019", 100, 2, 80, 80.0, 5, 2, 1, 0, 90, 4.1},
                       {"Luật", "2015-2019", 20, 0, 10, 50.0, 5, 0, 0, 0, 15, 4.5},
                       {"Kế toán", "2016-2020", 50, 0, 40, 85.5, 3, 0, 0, 0, 43, 4.0})
        Dim report As New rpt_NORDANOR_TyLeSinhVienTotNghiepCacNam(dt, "CÁC NĂM 2019-2020")
        Dim lines = Print(report)
        Assert.True(Has(lines, "I.NGÀNH: | Kế toán"))
        Assert.True(Has(lines, "II.NGÀNH: | Luật"))
        ' The on-time share 85.5 prints as "85.5%" and the average time 4.0 as "4", both through
        ' String.Format, just as the expectation is built.
        Assert.Contains(String.Format("2 | 2016-2020 | 50 | 0 | 40 | {0}% | 3 | 0 | 0 | 0 | 43 | {1}", 85.5, 4.0), lines)
        Assert.Contains(lines, Function(l) l.StartsWith("3 | 2015-2019 | 20 |"))
        ' Printed again, as after a preview, the majors are numbered from I again.
        Assert.True(Has(Print(report), "II.NGÀNH: | Luật"))
    End Sub

    ''' <summary>
    ''' The English diploma supplement takes the main rows and a separate thesis table, which is
    ''' printed as a subreport.
    ''' </summary>
    <Fact>
    Public Sub PhuLucVanBangThacSiEng_PrintsAveragesAndThesisSubreport()
        Dim dtMain = Table({"Ho_ten_EN", "Ngay_sinh", "Gioi_tinh_EN", "Ma_nganh", "Ten_nganh_En", "Ngay_nhap_hoc", "Ma_sv", "Nien_khoa", "TBCHT", "TBCHT10", "So_tin_chi_tl", "Ten_tieng_anh", "So_tin_chi", "TBCMH_Lan1", "DiemSo_Lan1", "DiemChu_Lan1", "TBCMH_CaoNhat", "DiemSo_CaoNhat", "DiemChu_CaoNhat"},
                           {"NGUYEN VAN AN", #5/4/1990#, "Male", "8340301", "Accounting", Nothing, "HV1", "2021-2023", 3.456, 8.456, 60, "Philosophy", 3, 7.46, 3.0, "B", 8.0, 3.5, "B+"})
        Dim thesis = Table({"Ten_de_tai_en"}, {"Cost accounting in small firms"})
        Dim lines = Print(New rpt_PhuLucVanBangThacSi_ENG(dtMain, thesis))
        ' TBCMH_Lan1 is formatted to one decimal, while DiemSo_Lan1 3.0 and TBCMH_CaoNhat 8.0
        ' print without decimals.
        Assert.Contains(String.Format("1 | Philosophy | 3 | {0:n1} | 3 | B | 8 | 3.5 | B+", 7.46), lines)
        ' Both averages print with two decimals, and the credit total 60 appears as a cell of its
        ' own.
        Assert.True(Has(lines, String.Format("{0:n2}", 8.456), String.Format("{0:n2}", 3.456), "Title of master thesis:", "| 60 |"))
        ' The subreport's line follows the footer line.
        Assert.Equal("Cost accounting in small firms", lines.Last())
    End Sub

    ''' <summary>
    ''' The graduation subreport prints only detail rows. Every printed line is compared, so no
    ''' header or footer line may appear.
    ''' </summary>
    <Fact>
    Public Sub TorsatraBangDiemNC3Nam_RunsSttSumAndFormatsCredits()
        Dim report As New rpt_TORSATRA_BangDiem_Tot_Nghiep_Full_NC3Nam_Sub()
        report.DataSource = Table({"STT", "Ten_mon", "So_hoc_trinh", "Ky1_1", "Ky1_1C", "Ky2_1", "Ky2_1C", "Ky1_2", "Ky1_2C", "Ky2_2", "Ky2_2C", "Ky1_3", "Ky1_3C", "Ky2_3", "Ky2_3C"},
                                  {1, "Toán", 3, "8", "B+", "", "", "7", "B", "", "", "", "", "", ""},
                                  {1, "Lý", 2, "", "", "6", "C", "", "", "", "", "9", "A", "", ""})
        ' binding runs after the data source is set.
        report.binding()
        Dim lines = Print(report)
        ' Both STT values are 1, yet the rows print as 1 and 2, and So_hoc_trinh is shown with one
        ' decimal.
        Assert.Equal({String.Format("1 | Toán | {0:n1} | 8 | B+ |  |  | 7 | B |  |  |  |  |  | ", 3), String.Format("2 | Lý | {0:n1} |  |  | 6 | C |  |  |  |  | 9 | A |  | ", 2)}, lines)
        ' Rows numbered 1, 2, 3 in STT print 1, 2, 3, not their running sum.
        report = New rpt_TORSATRA_BangDiem_Tot_Nghiep_Full_NC3Nam_Sub()
        ' With STT 1, 2, 3 a running sum would give 1, 3, 6. The third line must begin with 3.
        report.DataSource = Table({"STT", "Ten_mon"}, {1, "Toán"}, {2, "Lý"}, {3, "Hóa"})
        report.binding()
        Assert.StartsWith("3 | Hóa |", Print(report)(2))
    End Sub

    ''' <summary>
    ''' STT values 5 and 6 are ignored, and the rows print as 1 and 2 in print order.
    ''' </summary>
    <Fact>
    Public Sub TorsatraBangDiemNC_NumbersRowsInPrintOrder()
        Dim report As New rpt_TORSATRA_BangDiem_Tot_Nghiep_Full_NC_Sub()
        report.DataSource = Table({"STT", "Ten_mon", "So_hoc_trinh", "Ky1_1", "Ky2_1", "Ky1_2", "Ky2_2", "Ky1_3", "Ky2_3", "Ky1_4", "Ky2_4", "Ky1_5", "Ky2_5"},
                                  {5, "Toán", 3, "8", "", "", "", "", "", "", "", "", ""},
                                  {6, "Lý", 2, "", "6", "", "", "", "", "", "", "", "9"})
        report.binding()
        Dim lines = Print(report)
        Assert.Equal({String.Format("1 | Toán | {0:n1} | 8 |  |  |  |  |  |  |  |  | ", 3), String.Format("2 | Lý | {0:n1} |  | 6 |  |  |  |  |  |  |  | 9", 2)}, lines)
    End Sub

    ''' <summary>
    ''' One score column is added per subject, and the subject headings print between "Nợ môn" and
    ''' "Ghi chú".
    ''' </summary>
    <Fact>
    Public Sub TallaToBangDiemTongHopToanKhoa_AddsAColumnPerSubject()
        Dim dt = Table({"Ma_sv", "Ho_ten", "Ngay_sinh", "Ten_lop", "M11", "M12", "TBCHT10", "Xep_hang", "So_mon_no", "Ten_mon_no"},
                       {"SV1", "An", #9/5/2001#, "L1", "8.5", "7", 7.9, "Khá", 0, ""},
                       {"SV2", "Bình", #9/6/2001#, "L1", "4", "", 4.5, "Yếu", 1, "Môn 1"})
        ' The last argument is the title, expected upper-cased as "BẢNG ĐIỂM".
        Dim report As New rpt_TallaTo_MARK_BangDiemTongHopToanKhoa(dt, Subjects(2), "ZALTERIA", "bảng điểm")
        Dim lines = Print(report)
        Assert.True(Has(lines, "BẢNG ĐIỂM"))
        ' The subject headings come out in reverse order of the subject table, Môn 2 before Môn 1.
        Assert.True(Has(lines, "| Nợ môn | Môn 2 | Môn 1 | Ghi chú"))
        ' The subject cells follow the same order, M12's 7 and then M11's 8.5, after the rank and
        ' the debt count.
        Assert.Contains("1 | SV1 | An | 05/09/2001 | L1 | 7.9 | Khá | 0 | 7 | 8.5 | ", lines)
        ' SV2's empty M12 prints as an empty cell, and its owed course closes the line.
        Assert.Contains("2 | SV2 | Bình | 06/09/2001 | L1 | 4.5 | Yếu | 1 |  | 4 | Môn 1", lines)
    End Sub

    ''' <summary>
    ''' Each group field gets a heading and a subtotal line, and a grand total closes the list.
    ''' </summary>
    <Fact>
    Public Sub ThongKePhanLoaiTotNghiep_SubtotalsEachGroup()
        Dim dt = Table({"Ten_khoa", "Ten_lop", "Tong_so", "Nam", "Nu", "Dan_toc", "Trung_binh", "Kha", "Gioi", "Xuat_sac"},
                       {"CNTT", "L1", 10, 6, 4, 1, 2, 5, 2, 1}, {"CNTT", "L2", 8, 3, 5, 0, 1, 4, 3, 0}, {"Kinh tế", "L3", 5, 1, 4, 2, 1, 3, 1, 0})
        ' The empty row adds no group; the last row names the column of the class cell.
        Dim groups = Table({"Ten_truong", "Ten_hien_thi"}, {"Ten_khoa", "Khoa"}, {"", "Lớp"})
        ' The two titles precede the grouping table.
        Dim lines = Print(New rpt_ThongKePhanLoaiTotNghiep(dt, "T1", "T2", groups))
        Assert.Equal(2, lines.Count(Function(l) l.StartsWith("Khoa: ")))
        ' The CNTT subtotal sums L1 and L2: 10+8 = 18, 6+3 = 9, 4+5 = 9, 1+0 = 1, 2+1 = 3, 5+4 =
        ' 9, 2+3 = 5, 1+0 = 1.
        Assert.Contains("Cộng Khoa | 18 | 9 | 9 | 1 | 3 | 9 | 5 | 1 | ", lines)
        Assert.Contains("Cộng Khoa | 5 | 1 | 4 | 2 | 1 | 3 | 1 | 0 | ", lines)
        ' The grand total adds Kinh tế to CNTT: 18+5 = 23, 9+1 = 10, 9+4 = 13, and so on, with the
        ' print date on the same line.
        Assert.Contains(lines, Function(l) l.StartsWith("Tổng số | 23 | 10 | 13 | 3 | 4 | 12 | 6 | 1 | In ngày "))
    End Sub
    ' ---- rules and branches ----

    <Fact>
    Public Sub WarningLists_SavedSettingsOverrideOnlyWhenFilled()
        ' No settings row: the caller's title stays.
        Dim lines = Print(New rptZALTERIA_DanhSachSinhVien_CanhBao_TheoKhoaHoc(Warnings(), "TIÊU ĐỀ GỌI", Settings()))
        ' An empty settings table leaves the title given by the caller.
        Assert.True(Has(lines, "TIÊU ĐỀ GỌI"))
        ' A row with zero height and blank titles changes nothing: no saved name prints without its title.
        Dim report As New rptZALTERIA_DanhSachSinhVien_CanhBao_TheoLop(Warnings(), "TIÊU ĐỀ GỌI", Settings({0, 40, "", "", "Tên lẻ", "", "", "", "", Nothing}))
        lines = Print(report)
        Assert.True(Has(lines, "TIÊU ĐỀ GỌI"))
        Assert.DoesNotContain(lines, Function(l) l.Contains("Tên lẻ"))
        ' A zero saved row height is ignored even though the score-row height is 40, so the detail
        ' band keeps another height.
        Assert.NotEqual(40.0F, report.Bands.OfType(Of DevExpress.XtraReports.UI.DetailBand)().Single().HeightF)
        ' A saved title replaces the caller's.
        lines = Print(New rptZALTERIA_DanhSachSinhVien_CanhBao_TheoKhoaHoc(Warnings(), "TIÊU ĐỀ GỌI", Settings({0, 40, "TIÊU ĐỀ LƯU", "", "", "", "", "", "", Nothing})))
        Assert.True(Has(lines, "TIÊU ĐỀ LƯU"))
        Assert.DoesNotContain(lines, Function(l) l.Contains("TIÊU ĐỀ GỌI"))
    End Sub

    ''' <summary>
    ''' When there are exam parts, their columns replace the single exam column, and the average
    ''' column TBCHP follows them.
    ''' </summary>
    <Fact>
    Public Sub ThongKeBangDiemHocPhan_ExamPartsReplaceTheExamColumn()
        Dim report As New rptThongKe_BangDiemHocPhan(Scores(), Table({"Ky_hieu"}, {"CC"}), Table({"Ky_hieu"}, {"GK"}), Grades())
        Dim lines = Print(report)
        ' The header lists the parts and then the exam parts, CC then GK, before the average.
        Assert.Contains(lines, Function(l) l.StartsWith("Mã sinh viên | Họ và tên | CC | GK | TBCHP"))
        ' GK 7, 8 and 9: one A and two B of three.
        Assert.Contains("3 | 33.33 | 66.67 | 0 | GK", lines)
        Assert.DoesNotContain(lines, Function(l) l.Contains("Điểm thi"))
    End Sub

    ''' <summary>
    ''' A single group row gives no headings or subtotals. Its field fills the class cell and the
    ''' rows are numbered.
    ''' </summary>
    <Fact>
    Public Sub ThongKePhanLoaiTotNghiep_OneGroupRowOnlyNamesTheClassColumn()
        Dim dt = Table({"Ten_khoa", "Ten_lop", "Tong_so", "Nam", "Nu", "Dan_toc", "Trung_binh", "Kha", "Gioi", "Xuat_sac"},
                       {"CNTT", "L1", 10, 6, 4, 1, 2, 5, 2, 1}, {"Kinh tế", "L3", 5, 1, 4, 2, 1, 3, 1, 0})
        Dim lines = Print(New rpt_ThongKePhanLoaiTotNghiep(dt, "T1", "T2", Table({"Ten_truong", "Ten_hien_thi"}, {"Ten_lop", "Lớp"})))
        ' L1 fills the class cell from Ten_lop, and the rows are numbered 1 and 2 with no
        ' grouping.
        Assert.Contains("1 | L1 | 10 | 6 | 4 | 1 | 2 | 5 | 2 | 1", lines)
        Assert.Contains("2 | L3 | 5 | 1 | 4 | 2 | 1 | 3 | 1 | 0", lines)
        Assert.DoesNotContain(lines, Function(l) l.StartsWith("Cộng "))
        ' No group rows at all: the class cell keeps its own text.
        lines = Print(New rpt_ThongKePhanLoaiTotNghiep(dt, "T1", "T2", Table({"Ten_truong", "Ten_hien_thi"})))
        ' Without group rows, the class cell shows its designer text "Toàn trường" for every row.
        Assert.Contains("1 | Toàn trường | 10 | 6 | 4 | 1 | 2 | 5 | 2 | 1", lines)
    End Sub

    ''' <summary>
    ''' The title comes first from the function's configured title, then from the review year, and
    ''' otherwise stays the designer's text.
    ''' </summary>
    <Fact>
    Public Sub ZalteriaDanhSachXetTotNghiep_TitleFromSettingOrReviewYear()
        ' Only the columns the title and counts read are provided.
        Dim cols = {"Ngay_xet", "Khoa_hoc", "Nien_khoa", "Ten_nganh", "Ma_sv", "Ket_qua"}
        ' A blank review date keeps the designer's title.
        Dim lines = Print(New rptZALTERIA_DanhSachXetTotNghiep(Table(cols, {"", "60", "2019-2023", "Kế toán", "SV1", "Đạt"})))
        ' Ngay_xet is an empty string here, so no year can be taken from it.
        Assert.True(Has(lines, "BẢNG XÉT ĐIỀU KIỆN TỐT NGHIỆP NĂM 2022"))
        ' A title set for the function wins over the review year.
        ReportModel.Tieu_de1(XetTotNghiep) = "XÉT TỐT NGHIỆP ĐỢT 2"
        Try
            lines = Print(New rptZALTERIA_DanhSachXetTotNghiep(Table(cols, {#6/1/2023#, "60", "2019-2023", "Kế toán", "SV1", "Đạt"})))
        Finally
            ReportModel.Tieu_de1(XetTotNghiep) = ""
        End Try
        Assert.True(Has(lines, "XÉT TỐT NGHIỆP ĐỢT 2"))
        ' The review date June 1, 2023 would otherwise have given a title ending "NĂM 2023".
        Assert.DoesNotContain(lines, Function(l) l.Contains("NĂM 2023"))
    End Sub

    ''' <summary>
    ''' Subjects(39) keeps the page A4, and Subjects(40) switches it to landscape A3.
    ''' </summary>
    <Fact>
    Public Sub TallaTo_MoreThanFortyColumnsTurnsToA3()
        Dim dt = Table({"Ma_sv", "Ho_ten"}, {"SV1", "An"})
        Assert.Equal(Drawing.Printing.PaperKind.A4, New rpt_TallaTo_MARK_BangDiemTongHopToanKhoa(dt, Subjects(39), "X", "t").PaperKind)
        Assert.Equal(Drawing.Printing.PaperKind.A3Rotated, New rpt_TallaTo_MARK_BangDiemTongHopToanKhoa(dt, Subjects(40), "X", "t").PaperKind)
    End Sub

    ''' <summary>
    ''' When a row is missing, each report keeps the text from its designer or from the arguments.
    ''' </summary>
    <Fact>
    Public Sub FirstRowOverrides_KeepDesignerOrArgumentsWhenMissing()
        ' No invitation row: the designer's place and major stay.
        Dim lines = Print(New rpt_NCS_GiayMoiHopHoiDongDanhGia_QUABETRO(Table({"Ten_luan_van_VN", "Ho_ten", "Chuyen_nganh", "Ma_chuyen_nganh", "Ho_ten_can_bo", "Thoi_gian", "Dia_diem"})))
        ' An invitation table with columns but no rows leaves the designer's place and major in
        ' view.
        Assert.True(Has(lines, "Địa điểm: Phòng họp, tầng 4", "| Quản lý kinh tế |"))
        ' No reviewer name in the row: both arguments stay, even with a workplace in the row.
        Dim row = Table({"Ho_ten", "Co_quan_cong_tac"}, {Nothing, "ĐH X"}).Rows(0)
        lines = Print(New rpt_NCS_PhieuDanhGiaDeCuongLuanVan(row, "Lê Học", "Đề tài X", "Kinh tế", "Cơ quan cũ", "TS. Hướng", "TS. Cũ"))
        Assert.True(Has(lines, "| TS. Cũ |", "| Cơ quan cũ |"))
        ' The row's workplace "ĐH X" is dropped together with the missing name.
        Assert.DoesNotContain(lines, Function(l) l.Contains("ĐH X"))
        ' No print date in the settings: the Vietnamese date is the configured one; any gender but "Nam" reads Ms./Bà.
        Dim dt = Table({"Ten_nganh", "Ten_nganh_en", "Chuyen_nganh", "Chuyen_nganh_en", "Ho_ten", "Gioi_Tinh", "Ngay_sinh", "Xep_hang", "Xep_hang_en", "So_vao_so"},
                       {"Luật", "Law", "", "", "Lê Hà", Nothing, #1/3/2001#, "Khá", "Good", "S03"})
        ' Ngay_in "chưa in" is not a date, so the signing date falls back to
        ' ReportModel.Tieu_de_ngay_ki(). Gioi_Tinh is Nothing, which still yields Ms. and Bà.
        lines = Print(New rptZALTERIA_BangTotNghiep(dt, Table({"Ngay_in"}, {"chưa in"})))
        Assert.True(Has(lines, "Ms. Le Ha", "Bà Lê Hà", "| " & ReportModel.Tieu_de_ngay_ki() & " |"))
    End Sub
End Class
