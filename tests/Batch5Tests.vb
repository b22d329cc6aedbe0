Imports TorvoLor

''' <summary>
''' Tests for the report classes: each builds its input tables in memory, hands them to a report,
''' prints it into lines of text and checks those lines. Cells on one printed line are joined by " |
''' ", so each expected string is the report's texts in print order.
''' </summary>
Public Class Batch5Tests
    ' ---- shared row builders ----

    ''' <summary>A master's student with two courses; the second row carries the language result.</summary>
    Private Shared Function ThacSiRows() As DataTable
        ' Both rows describe one student and differ only in the course and in Ngoai_ngu, which is
        ' set on the second row alone. The tests expect 60 accumulated credits from So_tin_chi_tl
        ' 55 plus 5 for the B2 language result. Noi_sinh carries the "Tỉnh " prefix so the tests
        ' can check that it is removed.
        Return Table({"Ho_ten", "Ho_ten_en", "Ma_sv", "Ngay_sinh", "Gioi_tinh", "Gioi_tinh_En", "Noi_sinh", "Khoa_hoc", "Nien_khoa", "Ten_nganh", "Ten_nganh_En", "Ten_dinh_huong_dt", "Ten_dinh_huong_dt_En", "Ngay_nhap_hoc", "Ngon_ngu_dao_tao", "So_hieu", "TBCHT10", "So_tin_chi_tl", "Ten_luan_van", "Ten_luan_van_En", "Ten_mon", "Ten_tieng_anh", "Ky_hieu", "So_tin_chi", "TBCMH_CaoNhat", "DiemSo_CaoNhat", "DiemChu_CaoNhat", "Ngoai_ngu"},
            {"Lê An", "Le An", "SV1", #3/5/2001#, "Nam", "Male", "Tỉnh Bắc Ninh", "K30", "2021-2023", "Y học", "Medicine", "Định hướng nghiên cứu", "Research", #9/1/2021#, "Tiếng Việt", "B123", 8.456, 55, "Đề tài", "Thesis", "Toán", "Maths", "M1", 3, 8.46, 3.5, "B+", Nothing},
            {"Lê An", "Le An", "SV1", #3/5/2001#, "Nam", "Male", "Tỉnh Bắc Ninh", "K30", "2021-2023", "Y học", "Medicine", "Định hướng nghiên cứu", "Research", #9/1/2021#, "Tiếng Việt", "B123", 8.456, 55, "Đề tài", "Thesis", "Lý", "Physics", "M2", 2, 6.0, 2.0, "C", "B2"})
    End Function

    ''' <summary>Rows of the PriteLix diploma supplements: one course per Mon_tot_nghiep group, with its note.</summary>
    Private Shared Function PhuLucRows(ParamArray courses As Object()()) As DataTable
        ' Each course array supplies Mon_tot_nghiep (c(0)), Ten_mon (c(1)) and Ghi_chu_cao_nhat
        ' (c(2)), placed at positions 14, 15 and 20 of the 29-value row. Every other cell is the
        ' same on each row. Adding or removing a column in the list on the next line means
        ' changing this array at the same position, or every later value shifts into the wrong
        ' column.
        Dim rows = courses.Select(Function(c) New Object() {"Lê An", "SV1", #3/5/2001#, "Hà Nội", "Y", "Nội", "2", "Thạc sĩ", "CQ", #9/1/2021#, #6/30/2023#, "Tiếng Việt", "B1", "S1", c(0), c(1), 3, 3.5, 8.0, "B+", c(2), 60, 8.1, 3.2, "B+", "Giỏi", 85, "Tốt", 8.75}).ToArray()
        Return Table({"Ho_ten", "Ma_sv", "Ngay_sinh", "Noi_sinh", "Ten_nganh", "Chuyen_nganh", "ThoiGianDaoTao", "Ten_bac_hoc", "Loai_dao_tao", "Ngay_nhap_hoc", "Ngay_QD", "Ngon_ngu_dao_tao", "So_hieu", "So_vao_so", "Mon_tot_nghiep", "Ten_mon", "So_tin_chi", "DiemSo_CaoNhat", "TBCMH_CaoNhat", "DiemChu_CaoNhat", "Ghi_chu_cao_nhat", "So_tin_chi_tl", "TBCHT10", "TBCHT", "Diem_chu_TBCHT", "Xep_hang", "Tong_diem_rl", "Xep_loai_rl", "Diem_luan_van"}, rows)
    End Function

    Private Shared Function BaoCao(ngayIn As Object) As DataTable
        ' Ngay_in is passed through as given, so a test can use a parseable text such as
        ' "2024-02-03" or an unparseable one.
        Return Table({"Ngay_in", "Chieu_cao_dong_diem_PLVB"}, {ngayIn, 30})
    End Function

    ''' <summary>The main row of rptPRIRIZA_PhuLucVanBang; the arguments fill the columns its branches read.</summary>
    Private Shared Function PririzaMain(soQd As String, idChuyenNganh As Integer, thoiGian As String, tenLuanVan As String) As DataTable
        ' The arguments drive the report's branches, as the tests show. An empty soQd gives the
        ' blank decision template. ID_chuyen_nganh 92 names a Dược sĩ degree, 88 a Bác sĩ degree,
        ' and any other value a Cử nhân degree. An empty thoiGian prints 6 years, and an empty
        ' tenLuanVan hides the thesis line.
        Return Table({"Ma_sv", "Ho_ten", "Ngay_sinh", "Gioi_tinh", "Khoa_hoc", "Nien_khoa", "Ten_lop", "Ten_he", "Chuyen_nganh", "TBCHT10", "TBCHT", "Xep_loai", "So_QD", "Ngay_QD", "Ten_bac_hoc", "Loai_dao_tao", "Ngon_ngu_dao_tao", "Ngay_nhap_hoc", "ID_chuyen_nganh", "So_hieu", "Thoi_gian_dao_tao", "Ten_luan_van"},
            {"SV1", "Lê An", #3/5/2001#, "Nam", "K30", "2015-2021", "Y1", "Chính quy", "Y đa khoa", "8.1", "3.2", "Giỏi", soQd, #6/30/2021#, "Đại học", "Chính quy", "Tiếng Việt", #9/1/2015#, idChuyenNganh, "VB01", thoiGian, tenLuanVan})
    End Function

    Private Shared Function PririzaPrint(main As DataTable) As String()
        ' Each grade row is one school year with up to two courses side by side, using the
        ' suffixes 1 and 2. The second year fills only the first slot, and its second slot is left
        ' as Nothing.
        Dim subd = Table({"Nam_hoc", "STT1", "Ten_mon1", "So_hoc_trinh1", "TBCMH11", "TBCMH12", "Diem_so1", "Diem_chu1", "STT2", "Ten_mon2", "So_hoc_trinh2", "TBCMH21", "TBCMH22", "Diem_so2", "Diem_chu2"},
            {"2015-2016", 1, "Toán", 3, 8.0, 8.0, 3.5, "B+", 2, "Lý", 2, 6.0, 6.0, 2.0, "C"},
            {"2016-2017", 3, "Hóa", 2, 7.0, 7.0, 3.0, "B", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
        Dim report As New rptPRIRIZA_PhuLucVanBang(main, subd)
        ' The report's own data source holds one row per Nam_hoc. The test relies on the line
        ' printed right after each year heading being that year's first course from subd.
        report.DataSource = Table({"Nam_hoc"}, {"2015-2016"}, {"2016-2017"})
        Return Print(report)
    End Function

    Private Shared Function PririzaBangDiem(dtBaocao As DataTable, hide As Boolean) As String()
        ' The overall averages are strings here, while So_TC_Tichluy is a number.
        Dim main = Table({"Ma_sv", "Ho_ten", "Ngay_sinh", "Gioi_tinh", "Khoa_hoc", "Noi_sinh", "Ten_he", "Ten_nganh", "TBCTL4", "TBCTL10", "So_TC_Tichluy", "Xep_loai", "Xep_loai_rl"}, {"SV1", "Lê An", #3/5/2001#, "Nam", "K30", "Hà Nội", "Chính quy", "Y", "3.2", "8.1", 120, "Giỏi", "Tốt"})
        ' Two courses share each subreport row, so course 3 (Hóa) sits alone on the second row
        ' with an empty second slot.
        Dim subt = Table({"STT1", "Ten_mon1", "So_hoc_trinh1", "TBCMH1", "TBCMH41", "Diem_chu1", "STT2", "Ten_mon2", "So_hoc_trinh2", "TBCMH2", "TBCMH42", "Diem_chu2"},
                         {1, "Toán", 3, 8.0, 3.0, "B+", 2, "Lý", 2, 6.0, 2.0, "C"}, {3, "Hóa", 2, 7.0, 3.0, "B", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
        ' "Tiêu đề gốc" is the title the report keeps when the settings row leaves Tieu_de empty.
        ' The hide flag, when True, suppresses the rank lines, as the branch test below shows.
        Return Print(New rptPRIRIZA_BangDiemSinhVien("Tiêu đề gốc", main, True, dtBaocao, subt, hide))
    End Function

    Private Shared Function SoLuotRows() As DataTable
        ' Major 1 has two intake years. Summed, they give Tong_sv 100+50=150, So_mon_hoc 15,
        ' So_luot_hoc 500, resits 50 (10% of 500) and repeats 10 (2% of 500). Major 2 has zero
        ' enrolments, so its rates must come out as 0 rather than a division by zero. The grand
        ' total adds 40 students, giving 190.
        Return Table({"ID_nganh", "Ten_nganh", "Khoa_hoc", "Tong_sv", "So_mon_hoc", "So_luot_hoc", "So_luot_thi_lai", "Ty_le_thi_lai", "So_luot_hoc_lai", "Ty_le_hoc_lai"},
                     {1, "Y", 2020, 100, 10, 400, 40, "10", 8, "2"}, {1, "Y", 2021, 50, 5, 100, 10, "10", 2, "2"}, {2, "Dược", 2021, 40, 4, 0, 0, "0", 0, "0"})
    End Function

    Private Shared Function LopHeRows() As DataTable
        ' Y đa khoa has two classes in the 2021-2025 cohort: 30+20=50 students, with 5 excellent
        ' (10%), 10 good (20%) and 20 fairly good (40%). Dược has a single class of 10 in another
        ' cohort. All three rows share ID_he 1, so the programme totals are 60 students and 5
        ' excellent.
        Dim cols = {"ID_he", "Ten_he_va_nam", "Ten_he", "Nien_khoa", "Chuyen_nganh_khoa_hoc", "Bac_hoc_nganh", "Ten_lop", "So_luong", "Xuat_sac", "TLXuat_sac", "Gioi", "TLGioi", "Kha", "TLKha", "Trung_binh_kha", "TLTrung_binh_kha", "Trung_binh", "TLTrung_binh", "Yeu", "TLYeu", "Kem", "TLKem"}
        Return Table(cols, {1, "CQ 2023", "Chính quy", "2021-2025", "Y K1", "Y đa khoa", "Y1A", 30, 3, "10", 6, "20", 12, "40", 6, "20", 3, "10", 0, "0", 0, "0"},
                     {1, "CQ 2023", "Chính quy", "2021-2025", "Y K1", "Y đa khoa", "Y1B", 20, 2, "10", 4, "20", 8, "40", 4, "20", 2, "10", 0, "0", 0, "0"},
                     {1, "CQ 2023", "Chính quy", "2022-2026", "Dược K2", "Dược", "D2A", 10, 0, "0", 1, "10", 4, "40", 3, "30", 2, "20", 0, "0", 0, "0"})
    End Function

    Private Shared Function HoiDong() As DataTable
        ' The tests expect each member printed as number, then Hoc_ham_hoc_vi before Ho_ten, then
        ' Don_vi and Chuc_danh_hd.
        Return Table({"Ho_ten", "Hoc_ham_hoc_vi", "Don_vi", "Chuc_danh_hd"}, {"Trần B", "PGS.TS", "ĐH Y", "Chủ tịch"}, {"Lê C", "TS", "ĐH Dược", "Thư ký"})
    End Function

    Private Shared Function SoLuongRows() As DataTable
        ' KH_2021 and KH_2022 hold one value per intake year; the reports add a column for each
        ' year in the table they are given. Summed, they make 60+30=90 and 40+20=60 in the footer.
        ' So_lop_HC gives 3+2=5, Cong_so_SV 150, and the three campus columns 70, 50 and 30.
        Return Table({"STT", "Ten_he", "Ten_khoa", "Ma_chuyen_nganh", "Chuyen_nganh", "So_lop_HC", "Cong_so_SV", "cs_khoai_chau", "cs_My_Hao", "cs_Hai_Duong", "Cong_so_SV_khoa", "Ghi_chu", "Sl_All", "KH_2021", "KH_2022"},
                     {1, "CQ", "Y", "7720101", "Y khoa", 3, 100, 50, 30, 20, 150, "", 250, 60, 40}, {2, "CQ", "Y", "7720201", "Dược", 2, 50, 20, 20, 10, 150, "", 250, 30, 20})
    End Function

    ''' <summary>The totals row of the intake-year reports: the years, the sums, then Sl_All of the last row and the blank note.</summary>
    Private Const SoLuongFooter As String = "Tổng | 90 | 60 | 5 | 150 | 70 | 50 | 30 | 250 | "

    ''' <summary>The unpadded signing date those reports write from today's date.</summary>
    Private Shared Function NgayKi() As String
        ' Day and month are concatenated as plain numbers, so 3 March 2024 gives "ngày 3 tháng 3
        ' năm 2024", with no leading zeros.
        Return "ngày " & Date.Now.Day & " tháng " & Date.Now.Month & " năm " & Date.Now.Year
    End Function

    Private Shared Function SoGocRows() As DataTable
        ' The second graduate has no Ngay_bao_ve, so the reports must print an empty defence-date
        ' cell. Nam_hoc, Xep_hang and TBCHT are read by different report variants: the year
        ' column, the rank column, and "Khá/7.5" in the certificate ledger.
        Return Table({"Ten_he", "Nien_khoa", "Ho_ten", "Ngay_sinh", "Gioi_tinh", "Noi_sinh", "Dan_toc", "Quoc_tich", "Ngay_bao_ve", "Chuyen_nganh", "So_hieu", "So_vao_so", "Nam_hoc", "Xep_hang", "TBCHT"},
                     {"Thạc sĩ", "2021-2023", "Lê An", #3/5/2001#, "Nam", "Hà Nội", "Kinh", "VN", #6/30/2023#, "Y", "B1", "S1", "2023", "Khá", "7.5"},
                     {"Thạc sĩ", "2021-2023", "Trần Bình", #4/6/2000#, "Nữ", "Huế", "Kinh", "VN", Nothing, "Y", "B2", "S2", "2022", "Giỏi", "8.5"})
    End Function

    Private Shared Function RaSoatRow(ketLuan As Object) As DataTable
        ' ketLuan is left untyped so a test can pass True, False or Nothing and check each
        ' conclusion text.
        Return Table({"Ngay_nhan", "Ngay_thong_bao_ket_qua", "Ten_de_tai", "Ho_ten", "Ten_lop", "Khoa_hoc", "Chuyen_nganh", "Ho_ten_huong_dan", "Ty_le_trung_lap", "Ket_luan"},
                     {#5/1/2023#, #5/10/2023#, "Đề tài", "Lê An", "CH1", "K30", "Y", "Trần B", "12", ketLuan})
    End Function

    Private Shared Function QuadedexSoGoc(ngayQd As Object) As String()
        ' ngayQd is untyped so a test can pass either a date or text that is not a date, and check
        ' both forms of the decision line.
        Dim dt = Table({"Nien_khoa", "Loai_dao_tao", "Ho_dem", "Ten", "Ngay_sinh", "Noi_sinh", "Gioi_tinh", "Dan_toc", "Quoc_tich", "Ten_nganh", "Ngay_xet", "Xep_hang", "So_hieu", "So_vao_so", "Ma_sv", "CMND", "Ngay_cap_bang", "So_QD", "Ngay_QD"},
                       {"2019-2023", "CQ", "Lê Văn", "An", #3/5/2001#, "Hà Nội", "Nam", "Kinh", "VN", "GDTC", #6/30/2023#, "Giỏi", "B1", "S1", "SV1", "0123", #7/15/2023#, "99/QĐ", ngayQd})
        Return Print(New rptQUADEDEX_SoGocCapVanBangCuNhan(dt, "SỔ GỐC"))
    End Function

    ' ---- one test per job ----

    <Fact>
    Public Sub PelrinoPhuLucThacSi_AddsLanguageCreditsAndStripsProvince()
        Dim lines = Print(New rptPELRINO_PhuLucVanBang_ThacSi(ThacSiRows()))
        ' The province prefix is gone, and the study orientation appears in brackets on the same
        ' line.
        Assert.Contains(lines, Function(l) l.Contains("| Bắc Ninh | Nơi sinh:") AndAlso l.Contains("(Theo định hướng nghiên cứu)"))
        ' 55 accumulated credits plus 5 for the B2 language result gives 60. The language result
        ' is read from the second course row, the only row where it is set.
        Assert.Contains(lines, Function(l) l.Contains("Số tín chỉ đã tích lũy: | 60 |") AndAlso l.Contains("B2  ( Tương đương 5TC )") AndAlso l.Contains("Đề tài luận văn: Đề tài"))
    End Sub

    <Fact>
    Public Sub PelrinoPhuLucThacSiEng_PrintsPlaceOfBirthWithoutDiacritics()
        Dim lines = Print(New rptPELRINO_PhuLucVanBang_ThacSi_ENG(ThacSiRows()))
        ' The English variant prints the birthplace without diacritics, so "Tỉnh Bắc Ninh" becomes
        ' "Bac Ninh".
        Assert.Contains(lines, Function(l) l.Contains("Place of Birth: | Bac Ninh") AndAlso l.Contains("(Research)"))
        Assert.Contains(lines, Function(l) l.Contains("B2  (equal to 5 credits)") AndAlso l.Contains("Total credits: | 60 |") AndAlso l.Contains("Title of Master thesis: Thesis"))
    End Sub

    <Fact>
    Public Sub PririzaBangDiemSinhVien_TakesTitleFromSettingsAndPrintsGradeSubreport()
        ' The settings row's non-empty Tieu_de replaces the title given to the constructor. The
        ' name in Ho_ten_nguoi_lap_tmp is printed with the rank lines.
        Dim lines = PririzaBangDiem(Table({"Tieu_de", "Nguoi_lap_tpm", "Ho_ten_nguoi_lap_tmp", "Chieu_cao_dong_diem_PLVB"}, {"BẢNG ĐIỂM RIÊNG", "", "Nguyễn B", 30}), False)
        Assert.Contains(lines, Function(l) l.Contains("BẢNG ĐIỂM RIÊNG") AndAlso Not l.Contains("Tiêu đề gốc"))
        ' The first subreport row prints both course slots on one line, the second course starting
        ' at "| 2 | Lý | 2 |".
        Assert.Contains(lines, Function(l) l.StartsWith("1 | Toán | 3 | ") AndAlso l.Contains("| B+ |") AndAlso l.Contains("| 2 | Lý | 2 |"))
        Assert.Contains(lines, Function(l) l.StartsWith("3 | Hóa | 2 | "))
        Assert.Contains(lines, Function(l) l.Contains("Xếp loại học tập:") AndAlso l.Contains("Nguyễn B"))
    End Sub

    <Fact>
    Public Sub PririzaPhuLucVanBang_PrintsEachYearWithItsOwnResults()
        Dim lines = PririzaPrint(PririzaMain("12/QĐ", 92, "6", "Đề tài"))
        ' Array.IndexOf needs an exact match, so the year heading must be a line of its own. A
        ' result above 0 also proves that a line before it exists.
        Dim y2 = Array.IndexOf(lines, "2016-2017")
        Assert.True(y2 > 0)
        ' The line after the second year heading must hold course 3, which belongs only to the
        ' second year. This shows that each year prints its own results and not the first year's.
        Assert.StartsWith("3 | Hóa | 2 | ", lines(y2 + 1))
        Assert.StartsWith("1 | Toán | 3 | ", lines(Array.IndexOf(lines, "2015-2016") + 1))
        ' Thoi_gian_dao_tao "6" gains the unit "năm", and Ngay_nhap_hoc #9/1/2015# prints as
        ' 01/09/2015.
        Assert.Contains(lines, Function(l) l.Contains("Thời gian đào tạo: | 6 năm") AndAlso l.Contains("K30 (2015-2021)") AndAlso l.Contains("Ngày nhập học: | 01/09/2015"))
        ' Ngay_QD #6/30/2021# prints with a padded month, "30 tháng 06 năm 2021". ID_chuyen_nganh
        ' 92 names the Dược sĩ degree.
        Assert.Contains(lines, Function(l) l.Contains("Quyết định số 12/QĐ ngày 30 tháng 06 năm 2021") AndAlso l.Contains("Kèm theo bằng Dược sĩ số hiệu: VB01"))
    End Sub

    <Fact>
    Public Sub PriteLixBangTongHopKQHTLopHe_SumsClassesPerMajorAndProgramme()
        Dim lines = Print(New rptPriteLix_BangTongHopKQHTLopHe(LopHeRows(), "TIÊU ĐỀ", "2023"))
        ' The programme heading is a line of its own, checked by exact match.
        Assert.Contains("I. CHÍNH QUY NĂM 3", lines)
        Assert.Contains("1 | Y1A | 30 | 3 | 10 % | 6 | 20 % | 12 | 40 % | 6 | 20 % | 3 | 10 % | 0 | 0 % | 0 | 0 % | ", lines)
        ' Major "Y đa khoa": 50 students, 5 excellent = 10%; programme: 60 students, 5 excellent.
        Assert.Contains("Y đa khoa | 50 | 5 | 10% | 10 | 20% | 20 | 40% | 10 | 20% | 5 | 10% | 0 | 0% | 0 | 0% | ", lines)
        ' 5 of 60 students rounds to 8.3%. The expected text is built from Math.Round so it is
        ' formatted the same way as a Double joined to a string. The 11 good students are 6+4+1.
        Assert.Contains(lines, Function(l) l.StartsWith("Tổng (I) | 60 | 5 | " & Math.Round(500 / 60, 1) & "% | 11 | "))
        ' Printing the same report again, as preview then print does, numbers from I again and counts each class once.
        Dim report As New rptPriteLix_BangTongHopKQHTLopHe(LopHeRows(), "TIÊU ĐỀ", "2023")
        ' The first Print leaves the report in its printed state, and the second Print must start
        ' again from it. If the totals kept their values, the second run would show 120 students
        ' and 10 excellent.
        Print(report)
        Dim again = Print(report)
        Assert.Contains(again, Function(l) l.StartsWith("Tổng (I) | 60 | 5 | "))
        Assert.Contains(again, Function(l) l.StartsWith("TỔNG CỘNG | 60 | 5 | "))
    End Sub

    <Fact>
    Public Sub PriteLixPhuLucVanBang_DatesFromSettingsAndNumbersCoursesPerGroup()
        ' Mon_tot_nghiep 0 and 1 put the two courses in separate groups, so each group's numbering
        ' starts at 1. The note "CD" prints, while "X" prints blank.
        Dim lines = Print(New rptPriteLix_PhuLucVanBang(PhuLucRows({0, "Toán", "CD"}, {1, "Khóa luận", "X"}), BaoCao("2024-02-03")))
        ' Ngay_in "2024-02-03" replaces today's date in the signing line, with both day and month
        ' padded.
        Assert.Contains(lines, Function(l) l.Contains(", ngày 03 tháng 02 năm 2024"))
        Assert.Contains(lines, Function(l) l.StartsWith("1 | Toán | 3 |") AndAlso l.EndsWith("| B+ | CD"))
        Assert.Contains(lines, Function(l) l.StartsWith("1 | Khóa luận | 3 |") AndAlso l.EndsWith("| B+ | "))
    End Sub

    <Fact>
    Public Sub PriteLixPhuLucVanBangKhoaLuan_PrintsThesisAndUnpaddedMarchDate()
        Dim dt = PhuLucRows({0, "Toán", "R"})
        dt.Columns.Add("Ten_luan_van", GetType(String))
        dt.Rows(0)("Ten_luan_van") = "Đề tài KL"
        ' The thesis variant reads Ten_luan_van, which PhuLucRows does not supply, so the test
        ' adds the column and fills it on the only row.
        Dim lines = Print(New rptPriteLix_PhuLucVanBang_KhoaLuan(dt, BaoCao("2024-03-09")))
        ' This variant pads the day but not the month: 9 March prints as "ngày 09 tháng 3".
        Assert.Contains(lines, Function(l) l.Contains(", ngày 09 tháng 3 năm 2024") AndAlso l.Contains("Khóa luận tốt nghiệp: Đề tài KL"))
        Assert.Contains(lines, Function(l) l.StartsWith("1 | Toán | 3 |") AndAlso l.EndsWith("| B+ | R"))
    End Sub

    <Fact>
    Public Sub PriteLixPhuLucVanBangThacSi_AddsYearsUnitAndNumbersAllCourses()
        Dim dt = PhuLucRows({0, "Toán", "CD"}, {1, "Luận văn", "X"})
        For Each c In {"Chu_tich_hoi_dong", "Phan_bien1", "Phan_bien2", "Uy_vien", "Thu_ky_hoi_dong"}
            ' A column whose expression is a quoted literal gives every row that literal, so each
            ' committee cell reads as its own column name. The second column's text carries the
            ' prefix "CQ ".
            dt.Columns.Add(c, GetType(String), "'" & c & "'")
            dt.Columns.Add("CQ_Congtac_" & c, GetType(String), "'CQ " & c & "'")
        Next
        ' Nothing is passed in place of the settings table; the signing date then comes from
        ' today.
        Dim lines = Print(New rptPriteLix_PhuLucVanBang_ThacSi(dt, Nothing))
        Assert.Contains(lines, Function(l) l.Contains("| Thời gian đào tạo: | 2 năm |"))
        ' Unlike the plain supplement, this variant numbers courses across groups, so Luận văn in
        ' group 1 is number 2.
        Assert.Contains(lines, Function(l) l.StartsWith("2 | Luận văn | 3 |") AndAlso l.EndsWith("| B+ | "))
        ' Each committee member and workplace prints on its caption's line (texts in position order).
        Assert.Contains(lines, Function(l) l.Contains("| Chu_tich_hoi_dong | CQ Chu_tich_hoi_dong | Chủ tịch hội đồng: | Phan_bien1 | CQ Phan_bien1 | Phản biện 1: | Phản biện 2: | CQ Phan_bien2 | Phan_bien2 | CQ Uy_vien | Ủy viên: | Uy_vien | CQ Thu_ky_hoi_dong | Ủy viên thư ký: | Thu_ky_hoi_dong |"))
    End Sub

    <Fact>
    Public Sub PriteLixThongKeSoLuotHoc_SumsMajorsAndReport()
        ' An intake year of 0 keeps the per-major subtotals, so major 1's sums 150, 15, 500, 50,
        ' 10 and the rates 10 and 2 appear under TỔNG.
        Dim lines = Print(New rptPriteLix_ThongKe_SoLuotHoc_TheoNganh(SoLuotRows(), "HK1 2023", 0))
        Assert.Contains(" | TỔNG |  | 150 | 15 | 500 | 50 | 10 | 10 | 2", lines)
        Assert.Contains(" | TỔNG CỘNG |  | 190 | 19 | 500 | 50 | 10 | 10 | 2", lines)
        ' Printing the same report again, as preview then print does, sums the rows once.
        Dim report As New rptPriteLix_ThongKe_SoLuotHoc_TheoNganh(SoLuotRows(), "HK1 2023", 0)
        Print(report)
        ' The second Print must give the same grand total. Sums carried over from the first run
        ' would double it to 380.
        Assert.Contains(" | TỔNG CỘNG |  | 190 | 19 | 500 | 50 | 10 | 10 | 2", Print(report))
    End Sub

    <Fact>
    Public Sub QuadedexDanhSachNoMon_AddsAColumnPerSubjectAndSumsIt()
        ' Each TBCMH_n column lines up with the subject whose ID_mon is n, and that subject's
        ' Ten_viet_tat becomes the header. Bình has no TOAN value, so the TOAN cell prints empty.
        Dim dt = Table({"Ho_ten", "Ten_lop", "TBCMH_1", "TBCMH_2", "TBCMH_3"}, {"An", "L1", 4.0, 3.0, 2.0}, {"Bình", "L1", Nothing, 1.0, 4.0})
        Dim mon = Table({"ID_mon", "Ten_viet_tat"}, {1, "TOAN"}, {2, "LY"}, {3, "HOA"})
        Dim lines = Print(New rptQUADEDEX_DanhSachNoMonThiDenCuoiKy(dt, mon, "T1", "T2"))
        Assert.Contains("STT | HỌ VÀ TÊN | LỚP | TOAN | LY | HOA", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("2 | Bình | L1 |  | "))
        ' The totals add each subject column: TOAN 4.0 plus a missing value is 4, LY 3+1=4, and
        ' HOA 2+4=6. The same line carries the signing date returned by
        ' ReportModel.Tieu_de_ngay_ki.
        Assert.Contains(lines, Function(l) l.StartsWith(" | TỔNG SỐ |  | 4 | 4 | 6 | " & ReportModel.Tieu_de_ngay_ki() & " | "))
    End Sub

    <Fact>
    Public Sub QuadedexPhuLucVanBangCuNhan_BindsStudentAndCourses()
        ' The second course has no grades, so its three grade cells must print empty rather than
        ' as zeros.
        Dim dt = Table({"Ho_ten", "Gioi_tinh", "Ngay_sinh", "Ten_lop", "Ma_sv", "Chuyen_nganh", "Ngay_nhap_hoc", "Ngon_ngu_dao_tao", "Nien_khoa", "Loai_dao_tao", "So_hieu", "Ten_mon", "So_tin_chi", "TBCMH_CaoNhat", "DiemSo_CaoNhat", "DiemChu_CaoNhat", "TBCHT", "Xep_hang", "So_tin_chi_tl"},
                       {"Lê An", "Nam", #3/5/2001#, "L1", "SV1", "GDTC", #9/1/2019#, "Tiếng Việt", "4 năm", "Chính quy", "B1", "Toán", 3, 7.0, 3.0, "B", 3.0, "Giỏi", 120},
                       {"Lê An", "Nam", #3/5/2001#, "L1", "SV1", "GDTC", #9/1/2019#, "Tiếng Việt", "4 năm", "Chính quy", "B1", "Lý", 2, Nothing, Nothing, Nothing, 3.0, "Giỏi", 120})
        Dim lines = Print(New rptQUADEDEX_PhuLucVanBangCuNhan(dt))
        Assert.Contains(lines, Function(l) l.Contains("| GDTC | 3- Ngày nhập học: | 01/09/2019 | 4- Ngôn ngữ đào tạo: | Tiếng Việt | 5- Thời gian đào tạo: | 4 năm |") AndAlso l.Contains("| 7- Hình thức đào tạo: | Chính quy |") AndAlso l.Contains("| B1 |"))
        Assert.Contains(lines, Function(l) l.StartsWith("1 | Toán | 3 | ") AndAlso l.EndsWith(" | B"))
        Assert.Contains("2 | Lý | 2 |  |  | ", lines)
        ' The grading-scale table is fixed text, printed whatever the student's results are.
        Assert.Contains(lines, Function(l) l.Contains("| Trung bình | 5 - 5.4 | 1.5 | D+ |") AndAlso l.Contains("| Khá | 7 - 7.9 | 3 | B |"))
    End Sub

    <Fact>
    Public Sub QuadedexSoGocCapVanBang_WritesDecisionFromFirstRow()
        Dim lines = QuadedexSoGoc(#6/30/2023#)
        ' Ngay_QD from the first row prints as "ngày 30 tháng 06 năm 2023".
        Assert.Contains(lines, Function(l) l.Contains("Quyết định công nhận tốt nghiệp số 99/QĐ ngày 30 tháng 06 năm 2023"))
        ' The student line shows that CMND is printed right after Noi_sinh, that Ngay_xet gives
        ' the year 2023, and that Ngay_cap_bang prints as 15/07/2023.
        Assert.Contains(lines, Function(l) l.StartsWith("1 | SV1 | Lê Văn | An | 05/03/2001 | Hà Nội | 0123 |") AndAlso l.Contains("| GDTC | 2023 | Giỏi |") AndAlso l.Contains("15/07/2023"))
    End Sub

    <Fact>
    Public Sub SoGocCapBangThacSi_ListsGraduatesWithDefenceDate()
        Dim lines = Print(New rptSoGocCapBangThacSi(SoGocRows(), "A", "B"))
        ' Dates print as dd/MM/yyyy, and cells with no value in this table print empty.
        Assert.Contains("1 | Lê An | 05/03/2001 | Hà Nội | Nam | Kinh | VN |  | 30/06/2023 | Y | B1 | S1 |  | ", lines)
        ' With Ngay_bao_ve Nothing, the defence-date cell is empty rather than a default date.
        Assert.Contains("2 | Trần Bình | 06/04/2000 | Huế | Nữ | Kinh | VN |  |  | Y | B2 | S2 |  | ", lines)
    End Sub

    <Fact>
    Public Sub SoGocCapBangCuNhan_PrintsYearAndRankFromTheirColumns()
        Dim lines = Print(New rptSoGocCapBang_CuNhan_KySu_BacSi(SoGocRows(), "A"))
        ' The bachelor ledger prints Nam_hoc and Xep_hang in their own cells, after Chuyen_nganh.
        Assert.Contains("1 | Lê An | 05/03/2001 | Hà Nội | Nam | Kinh | VN | Y | 2023 | Khá | B1 | S1 |  | ", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("2 | Trần Bình |") AndAlso l.Contains("| 2022 | Giỏi |"))
    End Sub

    <Fact>
    Public Sub SoGocCapChungChi_MergesRankAndScore()
        Dim lines = Print(New rptSoGocCapChungChi(SoGocRows()))
        ' The certificate ledger merges Xep_hang and TBCHT into one cell, separated by "/".
        Assert.Contains("1 | Lê An | 05/03/2001 | Hà Nội | Nam | Kinh | Khá/7.5 | B1 | S1 |  | ", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("2 | Trần Bình |") AndAlso l.Contains("| Giỏi/8.5 | B2 | S2 |"))
    End Sub

    <Fact>
    Public Sub ThacSyBangKeChiHoiDong_NumbersMembersOnceAndMergesTheirRows()
        Dim cols = {"Chuyen_nganh", "Ma_cb", "Ho_ten", "Hoc_ham_hoc_vi", "Don_vi", "Ma_so_thue", "So_tai_khoan", "Ten_ngan_hang", "Chuc_danh_hd", "So_gio_chuan", "So_gio_chuan_phan_bien", "Tong_so_gio_chuan", "So_tien_gio_chuan", "So_tien_chi", "Tong_so_tien_chi", "So_tien_thue", "So_tien_nhan", "Ho_ten_sinh_vien"}
        ' The first two rows are one member, CB1, with two students. The third row has the same
        ' name but a different Ma_cb and tax code, and is numbered as a second member. So
        ' numbering does not follow the name alone.
        Dim dt = Table(cols, {"Y", "CB1", "Lê A", "TS", "Khoa Y", "MST1", "TK1", "VCB", "Chủ tịch", 2, 1, 3, 1000, 1000, 3000, 300, 2700, "HV1"},
                       {"Y", "CB1", "Lê A", "TS", "Khoa Y", "MST1", "TK1", "VCB", "Chủ tịch", 2, 1, 3, 1000, 1000, 3000, 300, 2700, "HV2"},
                       {"Y", "CB2", "Lê A", "TS", "Khoa Y", "MST2", "TK2", "VCB", "Thư ký", 1, 0, 1, 500, 500, 500, 0, 500, "HV1"})
        Dim lines = Print(New rptThacSy_BangKeChiHoiDong(dt, "BẢNG KÊ"))
        Dim first = Array.FindIndex(lines, Function(l) l.StartsWith("1 | Lê A | TS | Khoa Y | MST1 |"))
        Assert.True(first > 0)
        ' The continuation row blanks the member's personal cells but keeps the committee role,
        ' and it ends with the second student, HV2.
        Assert.StartsWith(" |  |  |  |  |  |  | Chủ tịch |", lines(first + 1))
        Assert.EndsWith("| HV2", lines(first + 1))
        Assert.StartsWith("2 | Lê A | TS | Khoa Y | MST2 |", lines(first + 2))
        ' Printing the same report again, as preview then print does, numbers the members from 1 again.
        Dim report As New rptThacSy_BangKeChiHoiDong(dt, "BẢNG KÊ")
        Print(report)
        ' Without a reset between runs, the second Print would continue numbering from the first
        ' run's last member.
        Assert.Contains(Print(report), Function(l) l.StartsWith("1 | Lê A | TS | Khoa Y | MST1 |"))
    End Sub

    <Fact>
    Public Sub ThacSyBienBanHoiDong_WritesMeetingDateDecisionAndMembers()
        Dim dt = Table({"Ngay_bao_ve", "Thoi_gian", "So_qd", "Ngay_qd", "Ho_ten", "Khoa_hoc", "Ten_de_tai"}, {#6/5/2023#, "8 giờ 30", "12/QĐ", #5/1/2023#, "Lê An", "K30", "Đề tài"})
        Dim lines = Print(New rptThacSy_BienBanHoiDongChamLuanVan(dt, HoiDong()))
        ' Ngay_bao_ve #6/5/2023# prints as "05 tháng 06", and the time text follows it as given.
        ' Ngay_qd #5/1/2023# prints as "01 tháng 05".
        Assert.Contains(lines, Function(l) l.Contains("Hôm nay, ngày 05 tháng 06 năm 2023, 8 giờ 30") AndAlso l.Contains("Quyết định số 12/QĐ ngày 01 tháng 05 năm 2023 của Giám đốc"))
        Assert.Contains("1. | PGS.TS | Trần B | ĐH Y | Chủ tịch", lines)
        Assert.Contains("2. | TS | Lê C | ĐH Dược | Thư ký", lines)
    End Sub

    <Fact>
    Public Sub ThacSyKetLuanHoiDong_FillsStudentFieldsFromItsRow()
        Dim lines = Print(New rptThacSy_KetLuanHoiDongChamLuanVan(Table({"Ho_ten", "Ten_lop", "Khoa_hoc", "Ten_de_tai"}, {"Lê An", "CH1", "K30", "Đề tài A"})))
        ' Student name, class and cohort are combined into one sentence cell placed after the
        ' thesis title.
        Assert.Contains(lines, Function(l) l.Contains("| Đề tài A | Do học viên: Lê An, Lớp: CH1 Khóa: K30 thực hiện. |"))
    End Sub

    <Fact>
    Public Sub ThacSyKetQuaRaSoat_PrintsTitleDatesAndPassedConclusion()
        Dim lines = Print(New rptThacSy_KetQuaRaSoatLuanVan(RaSoatRow(True)))
        ' The dates print as dd/MM/yyyy, and a Ket_luan of True prints "Đạt".
        Assert.Contains(lines, Function(l) l.Contains("| 01/05/2023 | Ngày thông báo kết quả rà soát: | 10/05/2023 | Tên đề tài luận văn, luận án: Đề tài |") AndAlso l.Contains("| Luận văn của học viên | Đạt |"))
    End Sub

    <Fact>
    Public Sub ThacSyPhieuDangKyDeTai_BindsStudentAndDotsAMissingBirthDate()
        ' The second student has no birth date. The form must print a dotted blank for it rather
        ' than a default date.
        Dim dt = Table({"Ho_ten", "Ngay_sinh", "Ten_lop", "Khoa_hoc", "Nien_khoa", "Co_quan_cong_tac", "Chuc_vu_can_bo", "Cap_bac", "Dienthoai_canhan", "Dia_chi_bao_tin", "Email"},
                       {"Lê An", #9/5/1990#, "CH1", "K30", "2021-2023", "BV", "BS", "Đại úy", "09", "HN", "a@b"}, {"Lê Bình", Nothing, "CH1", "K30", "2021-2023", "BV", "BS", "Đại úy", "09", "HN", "a@b"})
        Dim lines = Print(New rptThacSy_PhieuDangKyDeTai(dt))
        Assert.Contains(lines, Function(l) l.Contains("| Họ và tên: | Lê An | Ngày sinh: | 05/09/1990 |"))
        Assert.Contains(lines, Function(l) l.Contains("| Họ và tên: | Lê Bình | Ngày sinh: | ..................... |"))
    End Sub

    <Fact>
    Public Sub ThacSyQuyetDinhThanhLapHoiDong_WritesDecisionAndListsMembers()
        Dim dt = Table({"So_qd", "Ngay_qd", "Ho_ten", "Khoa_hoc", "Nien_khoa", "Ten_de_tai", "Chuyen_nganh", "Ma_chuyen_nganh", "Ho_ten_huong_dan"}, {"12/QĐ", #5/1/2023#, "Lê An", "K30", "2021-2023", "Đề tài", "Y", "8720101", "PGS. Trần B"})
        Dim lines = Print(New rptThacSy_QuyetDinhThanhLapHoiDongBaoVeCaNhan(dt, HoiDong()))
        ' The expected text keeps the two spaces before "Giám đốc" exactly as the report prints
        ' them. The cohort line combines Khoa_hoc with Nien_khoa in brackets.
        Assert.Contains(lines, Function(l) l.Contains("Kèm theo Quyết định số: 12/QĐ ngày 01 tháng 05 năm 2023 của  Giám đốc") AndAlso l.Contains("Lê An - Cao học khóa: K30 (2021-2023)"))
        Assert.Contains("1. | PGS.TS | Trần B | ĐH Y | Chủ tịch", lines)
        Assert.Contains("2. | TS | Lê C | ĐH Dược | Thư ký", lines)
    End Sub

    <Fact>
    Public Sub ThongKeHocBongDanhSach_WritesDecisionAndCountsStudents()
        ' Tong_tien, Sotien_chu and Tong_sv repeat on every row. The footer prints them as given
        ' rather than summing them, so it shows 2 students and not 4.
        Dim dt = Table({"So_qd", "Ngay_qd", "Ma_sv", "Ho_ten", "Ngay_sinh", "Ten_lop", "TBCHT", "TBCRL", "Ten_xep_loai", "HB_HT", "So_tai_khoan", "Chi_nhanh", "Tong_tien", "Sotien_chu", "Tong_sv"},
                       {"15", #3/2/2023#, "SV1", "An", #3/5/2001#, "L1", "3.6", 90, "Xuất sắc", 5000, "TK1", "CN1", 8000, "Tám nghìn", 2},
                       {"15", #3/2/2023#, "SV2", "Bình", #3/5/2001#, "L1", "3.2", 80, "Giỏi", 3000, "TK2", "CN1", 8000, "Tám nghìn", 2})
        Dim lines = Print(New rptThongKeHocBong_DanhSach_MauTruong(dt, "T1", "T2"))
        ' The header line starts with two texts from ReportModel, then the two titles given to the
        ' constructor. So_qd 15 and Ngay_qd #3/2/2023# fill the decision text.
        Assert.Contains(lines, Function(l) l.StartsWith(ReportModel.Tieu_de_ten_truong & " | " & ReportModel.Tieu_de_phong_ban & " | T1 | T2 | (Kèm theo Quyết định số: 15 / QĐ - HVM, ngày 02 tháng 03 năm 2023) | TT |"))
        Assert.Contains(lines, Function(l) l.StartsWith("2 | SV2 | Bình | 05/03/2001 | L1 | 3.2 | 80 | Giỏi |"))
        Assert.Contains(lines, Function(l) l.StartsWith("Tổng tiền: |") AndAlso l.Contains("Tám nghìn") AndAlso l.EndsWith("| 2"))
    End Sub

    <Fact>
    Public Sub ThongKeHocBongKKHT_RateFromPrintedTotalsSkipsBlankRows()
        ' The rows' rates, 75% and 30%, average 52.5%. The total rate must instead be worked out
        ' from the summed counts: 36 of 60 is 60%. The RHM row is all Nothing; it prints blank
        ' cells and adds nothing to the sums.
        Dim dt = Table({"Ten_khoa", "Ten_he", "So_xuat", "So_suat_dat", "Ty_le_dat", "Xuatsac", "Gioi", "Kha"}, {"Y", "CQ", 40, 30, "75%", 5, 10, 15}, {"Dược", "CQ", 20, 6, "30%", 2, 2, 2}, {"RHM", "CQ", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
        Dim lines = Print(New rptThongKeHocBong_TongHop_KKHT_MauTruong(dt.DefaultView, "T1", "T2"))
        Assert.Contains("3 | RHM | CQ |  |  |  |  |  |  | ", lines)
        ' The remaining sums are 5+2=7 excellent, 10+2=12 good and 15+2=17 fairly good.
        Assert.Contains("Tổng cộng | 60 | 36 | 60% | 7 | 12 | 17 | ", lines)
    End Sub

    <Fact>
    Public Sub ThongKeHocBongTaiNang_TotalsClasses()
        Dim dt = Table({"Ten_lop", "Si_so", "So_xuat", "So_suat_dat", "Muc1", "Muc2", "Muc3"}, {"L1", 50, 5, 4, 1, 2, 1}, {"L2", 40, 4, 2, 0, 1, 2})
        Dim lines = Print(New rptThongKeHocBong_TongHop_TaiNang_MauTruong(dt.DefaultView, "T1", "T2"))
        Assert.Contains("2 | L2 | 40 | 4 | 2 | 0 | 1 | 2 | ", lines)
        ' The class sums are 50+40=90, 5+4=9, 4+2=6, then 1, 3 and 3 for the three levels.
        Assert.Contains("Tổng cộng | 90 | 9 | 6 | 1 | 3 | 3 | ", lines)
    End Sub

    <Fact>
    Public Sub ThongKeKetQuaHocTap_PrintsItsDetailOncePerRow()
        Dim report As New rptThongKeKetQuaHocTap()
        report.DataSource = Table({"Ten_lop"}, {"L1"}, {"L2"}, {"L3"})
        ' Only the line count is compared. Going from three rows to one must remove exactly two
        ' lines, so each data row prints one detail line.
        Dim before = Print(report).Length
        report.DataSource = Table({"Ten_lop"}, {"L1"})
        Assert.Equal(before - 2, Print(report).Length)
    End Sub

    <Fact>
    Public Sub ThongKeKetQuaRenLuyen_GroupsByProgrammeAndFormatsRates()
        Dim dt = Table({"Ten_he", "Ten_lop", "Tong_sv", "Xuat_sac", "tl_Xuat_sac", "Tot", "TL_Tot", "Kha", "TL_Kha", "Trung_binh", "TL_Trung_binh", "Yeu", "TL_Yeu", "Kem", "TL_Kem"},
                       {"CQ", "L1", 10, 5, 50, 3, 30, 2, 20, 0, 0, 0, 0, 0, 0}, {"CQ", "L2", 90, 9, 10, 40, 44, 41, 46, Nothing, Nothing, 0, 0, 0, 0})
        Dim lines = Print(New rptThongKeKetQuaRenLuyenTheoKhoa(dt, "TK"))
        Assert.Contains("Hệ:  | CQ", lines)
        ' Rates are numbers formatted as "0.00%", so 10 prints as 10.00% in a culture that uses a
        ' point. Building the expectation with String.Format keeps it in the same culture as the
        ' report. The Nothing values of Trung_binh print as empty cells.
        Assert.Contains(String.Format("2 | L2 | 90 | 9 | {0:0.00}% | 40 | {1:0.00}% | 41 | {2:0.00}% |  |  | 0 | {3:0.00}% | 0 | {3:0.00}%", 10, 44, 46, 0), lines)
    End Sub

    <Fact>
    Public Sub ThongKeNhapHocTheoNganh_TotalsEveryColumn()
        Dim dt = Table({"Ma_nganh", "Ten_nganh", "Tong_so", "Da_nhap_hoc", "Nhap_hoc_online", "Nhap_hoc_offline", "Nhap_hoc_cs1", "Nhap_hoc_cs2", "Nhap_hoc_cs3"}, {"N1", "Y", 100, 80, 50, 30, 40, 30, 10}, {"N2", "Dược", 50, 20, 5, 15, 10, 5, 5})
        Dim lines = Print(New rptThongKeNhapHocTheoNganh(dt.DefaultView))
        Assert.Contains("2 | N2 | Dược | 50 | 20 | 5 | 15 | 10 | 5 | 5", lines)
        ' The totals are 150, 100, 55, 45, 50, 35 and 15. The signer's title and name from
        ' ReportModel follow them on the same line.
        Assert.Contains(" |  | Tổng số | 150 | 100 | 55 | 45 | 50 | 35 | 15 | " & ReportModel.Tieu_de_chuc_danh1 & " | " & ReportModel.Tieu_de_nguoi_ki1, lines)
    End Sub

    <Fact>
    Public Sub ThongKeSinhVienTheoQD_BindsDecisionCounts()
        Dim dt = Table({"Ten_lop", "Tong_so", "Nam", "Nu", "BaoLuu_SoluongQuyetDinh", "ThoiHoc_SoLuongQuyetDinh", "XetHocTiep_SoLuongQuyetDinh", "BaoLuu_SoQuyetDinh", "ThoiHoc_SoQuyetDinh", "XetHocTiep_SoQuyetDinh", "BaoLuu_SoSinhVien", "ThoiHoc_SoSinhVien", "XetHocTiep_SoSinhVien"},
                       {"L1", 50, 20, 30, 1, 2, 0, "QĐ1", "QĐ2", "", 1, 3, 0}, {"L2", 40, 10, 30, 0, 1, 1, "", "QĐ3", "QĐ4", 0, 1, 2})
        Dim lines = Print(New rptThongKeSinhVienTheoQD(dt, "THỐNG KÊ"))
        ' Each decision type prints three cells: its decision count, its decision numbers and its
        ' student count. L2 gives 0/""/0 for reserves, 1/QĐ3/1 for withdrawals and 1/QĐ4/2 for
        ' continuation.
        Assert.Contains("2 | L2 | 40 | 10 | 30 | 0 |  | 0 | 1 | QĐ3 | 1 | 1 | QĐ4 | 2", lines)
    End Sub

    <Fact>
    Public Sub ThongKeSoLuongSVhocKy_AddsAColumnPerIntakeYear()
        ' The third table lists the intake years. Each row of it adds a column, filled here from
        ' KH_2021 and KH_2022.
        Dim lines = Print(New rptThongKeSoLuongSVhocKy(SoLuongRows(), "T1", Table({"Khoa_hoc"}, {2021}, {2022})))
        Assert.Contains(lines, Function(l) l.Contains("| 2021 | 2022 |"))
        ' The year values, 60 and 40, come right after the major's name and before So_lop_HC.
        Assert.Contains("1 | Y | CQ | 7720101 | Y khoa | 60 | 40 | 3 | 100 | 50 | 30 | 20 | 150 | ", lines)
        ' The footer ends with this report's place name and today's date. NgayKi rebuilds that
        ' date at assertion time.
        Assert.Contains(SoLuongFooter & " | Bình Minh, " & NgayKi() & " | Người lập", lines)
        ' A term with no intake years still builds, without year columns.
        Assert.Contains(Print(New rptThongKeSoLuongSVhocKy(SoLuongRows(), "T1", Table({"Khoa_hoc"}))), Function(l) l.StartsWith("1 | Y | CQ | 7720101 | Y khoa | "))
    End Sub

    <Fact>
    Public Sub ThongKeSoLuongSVhocKyBk1_AddsAColumnPerIntakeYear()
        Dim lines = Print(New rptThongKeSoLuongSVhocKy_bk1(SoLuongRows(), "T1", Table({"Khoa_hoc"}, {2021}, {2022})))
        ' The exact match shows that this variant's line begins with Ten_he, without the STT and
        ' Ten_khoa cells.
        Assert.Contains("CQ | 7720201 | Dược | 30 | 20 | 2 | 50 | 20 | 20 | 10 | 150 | ", lines)
        Assert.Contains(SoLuongFooter & " | Hưng Yên, " & NgayKi() & " | Người lập", lines)
    End Sub

    <Fact>
    Public Sub ThongKeTinhHinhViecLam_BindsEachMajor()
        Dim dt = Table({"Chuyen_nganh", "Tong_sv", "Thoi_hoc", "Dang_hoc", "Tot_nghiep"}, {"Y", 100, 5, 20, 75}, {"Dược", 50, 0, 10, 40})
        Dim lines = Print(New rptThongKeTinhHinhViecLam(dt, "VIỆC LÀM"))
        ' Tot_nghiep prints before Dang_hoc, not in the table's column order: 75 comes before 20.
        Assert.Contains("1 | Y | 100 | 5 | 75 | 20", lines)
        Assert.Contains("2 | Dược | 50 | 0 | 40 | 10", lines)
    End Sub

    ' ---- rules and branches ----

    <Fact>
    Public Sub PririzaPhuLucVanBang_Branches()
        ' No decision number: the blank template; no thesis: its line is hidden; no training time: 6 years;
        ' major 88: Bác sĩ, any other: Cử nhân.
        Dim lines = PririzaPrint(PririzaMain("", 88, "", ""))
        ' An empty So_QD prints the fixed blank decision line in place of a number and date.
        ' ID_chuyen_nganh 88 names the Bác sĩ degree.
        Assert.Contains(lines, Function(l) l.Contains("Quyết định số        /QĐ-ZALBEVIA ngày    tháng    năm 20   của Giám đốc") AndAlso l.Contains("Kèm theo bằng Bác sĩ số hiệu: VB01"))
        Assert.DoesNotContain(lines, Function(l) l.Contains("Đề tài khóa luận tốt nghiệp"))
        Assert.Contains(lines, Function(l) l.Contains("Thời gian đào tạo: | 6 năm"))
        ' Any major other than 88 and 92, here 5, names the Cử nhân degree.
        Assert.Contains(PririzaPrint(PririzaMain("1", 5, "", "")), Function(l) l.Contains("Kèm theo bằng Cử nhân số hiệu"))
    End Sub

    <Fact>
    Public Sub PririzaBangDiemSinhVien_HidesRanksAndKeepsTitleWhenSettingsAreEmpty()
        ' Empty settings keep the constructor's title. With hide set to True, neither rank caption
        ' is printed.
        Dim lines = PririzaBangDiem(Table({"Tieu_de", "Nguoi_lap_tpm", "Ho_ten_nguoi_lap_tmp", "Chieu_cao_dong_diem_PLVB"}, {"", "", "", 0}), True)
        Assert.Contains(lines, Function(l) l.Contains("Tiêu đề gốc"))
        Assert.DoesNotContain(lines, Function(l) l.Contains("Xếp loại học tập:") OrElse l.Contains("Xếp loại rèn luyện:"))
    End Sub

    <Fact>
    Public Sub PriteLixPhuLuc_SigningDateAndNotes()
        ' A date that does not parse leaves today's date; notes other than CD and R print blank.
        Dim today = Date.Now
        ' All three courses share group 0 and are numbered 1 to 3. "không rõ" is not a date, so
        ' the signing date stays today's.
        Dim lines = Print(New rptPriteLix_PhuLucVanBang_ThacSi(PhuLucRows({0, "Toán", "R"}, {0, "Lý", "CD"}, {0, "Hóa", "HL"}), BaoCao("không rõ")))
        ' Only the padded day and the year are checked against today.
        Assert.Contains(lines, Function(l) l.Contains(", ngày " & today.ToString("dd") & " tháng ") AndAlso l.Contains(" năm " & today.Year))
        Assert.Contains(lines, Function(l) l.StartsWith("1 | Toán |") AndAlso l.EndsWith("| R"))
        Assert.Contains(lines, Function(l) l.StartsWith("2 | Lý |") AndAlso l.EndsWith("| CD"))
        ' A note other than R or CD, here "HL", prints as an empty last cell.
        Assert.Contains(lines, Function(l) l.StartsWith("3 | Hóa |") AndAlso l.EndsWith("| B+ | "))
    End Sub

    <Fact>
    Public Sub Subtotals_HiddenFootersAndEmptyGroups()
        ' A positive intake year hides the per-major subtotals; a major with no enrolments rates 0.
        Dim all = Print(New rptPriteLix_ThongKe_SoLuotHoc_TheoNganh(SoLuotRows(), "HK1", 0))
        ' Major 2's subtotal has zero enrolments, so both of its rates print 0.
        Assert.Contains(" | TỔNG |  | 40 | 4 | 0 | 0 | 0 | 0 | 0", all)
        Dim year = Print(New rptPriteLix_ThongKe_SoLuotHoc_TheoNganh(SoLuotRows(), "HK1", 2021))
        ' A positive intake year hides every per-major subtotal line.
        Assert.DoesNotContain(year, Function(l) l.StartsWith(" | TỔNG |"))
        ' The grand total is still 190 with the year set to 2021, so the 2020 row is counted too.
        Assert.Contains(" | TỔNG CỘNG |  | 190 | 19 | 500 | 50 | 10 | 10 | 2", year)
        ' A major with a single class prints no major footer in the class summary.
        Dim lopHe = Print(New rptPriteLix_BangTongHopKQHTLopHe(LopHeRows(), "T", "2023"))
        ' Dược has only one class, so no major summary line is printed for it.
        Assert.DoesNotContain(lopHe, Function(l) l.StartsWith("Dược |"))
    End Sub

    <Fact>
    Public Sub ConclusionAndDecisionBranches()
        ' Only a true Ket_luan passes, a missing one fails; a Ngay_QD that is not a date keeps the blank decision line.
        Assert.Contains(Print(New rptThacSy_KetQuaRaSoatLuanVan(RaSoatRow(False))), Function(l) l.Contains("| Không đạt |"))
        Assert.Contains(Print(New rptThacSy_KetQuaRaSoatLuanVan(RaSoatRow(Nothing))), Function(l) l.Contains("| Không đạt |"))
        ' A Ngay_QD that is text and not a date leaves the decision line with blank gaps for the
        ' number and the date.
        Assert.Contains(QuadedexSoGoc("chưa có"), Function(l) l.Contains("Quyết định công nhận tốt nghiệp số    ngày    tháng    năm "))
    End Sub
End Class
