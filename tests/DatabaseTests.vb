Imports System.IO
Imports Mono.Data.Sqlite
Imports TorvoLor

''' <summary>The tests share ReportModel's titles and the database setting, so they run alone.</summary>
<CollectionDefinition("Database", DisableParallelization:=True)>
Public Class DatabaseCollection
End Class

''' <summary>The jobs that read the program's database: each test fills a SQLite database (a temp
''' file made from src/Schema.sql) and reads what the report printed from it.</summary>
<Collection("Database")>
Public Class DatabaseTests
    Implements IDisposable

    Private ReadOnly mFile As String = Path.GetTempFileName()

    Public Sub New()
        Exec(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema.sql")))
        TELVILIOConnect.Connect.DatabaseFile = mFile
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(mFile)
    End Sub

    ''' <summary>Runs a statement on the test database; values are the parameters @p0, @p1, ...</summary>
    Private Sub Exec(sql As String, ParamArray values As Object())
        Using conn As New SqliteConnection("Data Source=" & mFile)
            conn.Open()
            Using cmd As New SqliteCommand(sql, conn)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Student 1, Nguyễn Văn An, born 5 March 2001, in class K65A (2020-2024) of the major
    ''' Kế toán, speciality Kế toán doanh nghiệp, system Chính quy, faculty Kinh tế.</summary>
    Private Sub AddStudent()
        Exec("INSERT INTO GALRARO_HoSoSinhVien VALUES (1, 'SV001', 'Nguyễn Văn An', '2001-03-05 00:00:00')")
        Exec("INSERT INTO GALRARO_danhsach VALUES (1, 10)")
        Exec("INSERT INTO GALRARO_lop VALUES (10, 'K65A', '2020-2024', 20, 30, 40)")
        Exec("INSERT INTO dmChuyenNganh VALUES (20, 'Kế toán doanh nghiệp', 50)")
        Exec("INSERT INTO dmNganh VALUES (50, 'Kế toán')")
        Exec("INSERT INTO dmHe VALUES (30, 'Chính quy')")
        Exec("INSERT INTO dmKhoa VALUES (40, 'Kinh tế')")
    End Sub

    <Fact>
    Public Sub BangDiemHocKy_PrintsStudentFromDatabase()
        AddStudent()
        Dim marks = Table({"Ky_hieu", "Ten_mon", "So_hoc_trinh", "TBCMH", "Diem_chu", "Diem_so"},
                          {"M1", "Toán", 3, 8.5, "A", 4.0},
                          {"M2", "Lý", 2, 6.0, "C", 2.0})
        Dim report As New rptPELRINO_BangDiemHocKy_NEW(marks, " 1 ", "BẢNG ĐIỂM HỌC KỲ")
        report.Binding("5", "5", "7.5", "7.5", "3.2", "Khá")
        Dim lines = Print(report)
        ' The birth date comes through CONVERT(VARCHAR(10), Ngay_sinh, 103); rows are numbered as they print.
        Assert.EndsWith("Họ và tên sinh viên:  | Nguyễn Văn An | Mã SV:  | SV001 | Ngày sinh: | 05/03/2001 | Khóa:  | 2020-2024 | Ngành: | Kế toán", lines(0))
        Assert.Contains("1 | M1 | Toán | 3 | 8.5 | A | 4 | ", lines)
        Assert.Contains("2 | M2 | Lý | 2 | 6 | C | 2 | ", lines)
        ' Printed again, as preview then print, the rows are numbered from 1 again.
        Assert.Contains("1 | M1 | Toán | 3 | 8.5 | A | 4 | ", Print(report))
        ' A student with no class or birth date recorded prints with those fields blank.
        Exec("INSERT INTO GALRARO_HoSoSinhVien VALUES (2, 'SV002', 'Trần Bình', NULL)")
        Dim noClass As New rptPELRINO_BangDiemHocKy_NEW(marks, "2", "BẢNG ĐIỂM HỌC KỲ")
        noClass.Binding("5", "5", "7.5", "7.5", "3.2", "Khá")
        Assert.EndsWith("Họ và tên sinh viên:  | Trần Bình | Mã SV:  | SV002 | Ngày sinh: |  | Khóa:  |  | Ngành: | ", Print(noClass)(0))
    End Sub

    <Fact>
    Public Sub BangDiemKetNapDang_PrintsStudentFromDatabase()
        AddStudent()
        Dim years = Table({"Nam_hoc", "XepLoaiHTHK1", "TBCRLHK1", "XepLoaiRLHK1", "TBCH4HK1", "XepLoaiHTHK2", "TBCRLHK2", "XepLoaiRLHK2", "TBCH4HK2", "XepLoaiHTNam", "TBCRLNam", "XepLoaiRLNam", "TBCH4Nam"},
                          {"2022-2023", "Khá", 80, "Tốt", 3.1, "Giỏi", 85, "Tốt", 3.4, "Khá", 82.5, "Tốt", 3.25})
        Dim lines = Print(New rptPELRINO_BangDiemKetNapDang_NEW(years, "1"))
        Assert.EndsWith("Họ và tên:  | Nguyễn Văn An | Mã SV: | SV001 | Lớp: | K65A | Chuyên ngành: | Kế toán doanh nghiệp | Ngành: | Kế toán | Khoa: | Kinh tế | Khóa học: | 2020-2024 | Hệ đào tạo: | Chính quy", lines(0))
        Assert.Contains("2022-2023 | 3.1 | Khá | 80 | Tốt | 3.4 | Giỏi | 85 | Tốt | 3.25 | Khá | 82.5 | Tốt | ", lines)
        ' A student with no class prints with the class, major, faculty and system blank.
        Exec("INSERT INTO GALRARO_HoSoSinhVien VALUES (2, 'SV002', 'Trần Bình', NULL)")
        Assert.EndsWith("Họ và tên:  | Trần Bình | Mã SV: | SV002 | Lớp: |  | Chuyên ngành: |  | Ngành: |  | Khoa: |  | Khóa học: |  | Hệ đào tạo: | ", Print(New rptPELRINO_BangDiemKetNapDang_NEW(years, "2"))(0))
    End Sub

    <Fact>
    Public Sub ThongKeXetLenLop_PrintsUnitTitlesFromDatabase()
        Exec("INSERT INTO TieuDeBaoCao (ID_dv, Tieu_de_ten_truong, Tieu_de_noi_ki, Tieu_de_chuc_danh1) VALUES (@p0, @p1, @p2, @p3)", 7, "TRƯỜNG ĐẠI HỌC MẪU", "Hà Nội", "NGƯỜI LẬP BIỂU")
        ReportModel.gobjUser = New NguoiDung With {.ID_dv = 7, .UserID = 3}
        Dim report As New rptMark_ThongKeXetLenLop_TheoKhoaHoc_Lop("THỐNG KÊ XÉT LÊN LỚP", "Năm học 2022-2023")
        report.DataSource = Table({"Khoa_hoc", "Ten_lop", "So_sv_lop", "XLSL1", "XLPT1", "XLKPT1", "XLHPT1", "HTSL", "HTPT"},
                                  {"K65", "K65A", 40, 5, 0.125, 0.1, 0.05, 30, 0.75},
                                  {"K66", "K66A", 30, 3, 0.1, 0.04, 0.02, 18, 0.6},
                                  {"K65", "K65B", 20, 2, 0.1, 0.04, 0.02, 18, 0.9})
        report.binding()
        Dim lines = Print(report)
        Assert.StartsWith(" | CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM | TRƯỜNG ĐẠI HỌC MẪU | ", lines(0))
        Assert.Contains(lines, Function(l) l.StartsWith("K65A | 40 | 5 | 12.50% | "))
        ' One group per course, however its rows come; the course footer sums its classes: 60 students, 7 excellent.
        Assert.Equal({"Khóa: | K65", "Khóa: | K66"}, lines.Where(Function(l) l.StartsWith("Khóa: ")).ToArray())
        Assert.Contains(lines, Function(l) l.StartsWith("Tổng khóa | 60 | 7 | "))
        Assert.Contains(lines, Function(l) l.StartsWith("Tổng khóa | 30 | 3 | "))
        Assert.Contains(lines, Function(l) l.Contains(" | Hà Nội | ") AndAlso l.Contains(" | NGƯỜI LẬP BIỂU | "))
    End Sub

    Private Shared Function Graduate() As DataTable
        Return Table({"So_hieu", "So_vao_so", "Ho_ten", "Ten_nganh", "Loai_dao_tao", "Ngay_sinh", "Ngon_ngu_dao_tao", "Ten_bac_hoc", "Ma_sv", "Ngay_nhap_hoc", "Ngay_xet", "ThoiGianDaoTao", "So_QD", "Ngay_QD", "TBCHT", "TBCHT10", "So_tin_chi_tl", "Xep_loai", "Tong_diem_rl", "Xep_loai_rl"},
                     {"A123", "15", "Trần Thị Bình", "Kế toán", "Chính quy", New Date(2001, 3, 5), "Tiếng Việt", "Đại học", "SV002", New Date(2019, 2, 5), New Date(2023, 6, 30), "4", "12/QĐ", New Date(2023, 7, 4), 3.2, 7.9, 130, "Khá", 85, "Tốt"})
    End Function

    Private Shared Function Courses() As DataView
        Return Table({"Ten_mon", "So_tin_chi", "TBCMH", "Diem_so", "Diem_chu"},
                     {"Toán", 3, 8.5, 4.0, "A"},
                     {"Triết học", 2, 6.0, 2.0, "C"}).DefaultView
    End Function

    <Fact>
    Public Sub PhuLucVanBangCuNhan_PrintsStoredPrintSettings()
        Exec("INSERT INTO ThietLapIn VALUES (@p0, @p1, @p2, @p3, @p4)", 123526, "", "HIỆU TRƯỞNG", "Nguyễn Văn Ký", 30)
        ReportModel.Tieu_de_chuc_danh3 = "PHÓ HIỆU TRƯỞNG"
        Dim report As New rptZALTERIA_PhuLucVanBangCuNhan(Graduate())
        report.SetupDatasource(Courses())
        Dim lines = Print(report)
        Assert.Contains(lines, Function(l) l.Contains(" | TRẦN THỊ BÌNH | "))
        Assert.Contains("1 | Toán | 3 | 8.5 | 4 | A", lines)
        Assert.Contains("2 | Triết học | 2 | 6 | 2 | C", lines)
        ' The stored titles win over ReportModel's.
        Assert.Contains(lines, Function(l) l.EndsWith(" | 130 | - Điểm trung bình chung toàn khóa (Thang điểm 4) | : | 3.2 | - Xếp hạng tốt nghiệp | : | Khá | HIỆU TRƯỞNG | Nguyễn Văn Ký"))
        Assert.Contains("Tốt nghiệp theo Quyết định số: 12/QĐ, ngày 04 tháng 7 năm 2023 của Viện Minh Họa", lines)
    End Sub

    <Fact>
    Public Sub PhuLucVanBangCuNhanChinhQuy_WithoutPrintSettingsReadsTitles()
        ReportModel.Tieu_de_chuc_danh4 = "KT. HIỆU TRƯỞNG"
        Dim report As New rptZALTERIA_PhuLucVanBangCuNhan_ChinhQuy(Graduate())
        report.SetupDatasource(Courses())
        Dim lines = Print(report)
        Assert.Contains("1 | Toán | 3 | 8.5 | 4 | A", lines)
        ' Texts print by position: the label "- Điểm rèn luyện" sits 0.00001 lower than the others of its row.
        Assert.Contains(lines, Function(l) l.StartsWith(": | 85 | - Xếp loại rèn luyện | Tốt | - Điểm rèn luyện | ") AndAlso l.Contains(" | KT. HIỆU TRƯỞNG | "))
    End Sub

    <Fact>
    Public Sub GetReportTheoChucNang_IsNothingUntilSettingsAreStored()
        Assert.Null(ReportModel.GetReportTheoChucNang(123526))
        Exec("INSERT INTO ThietLapIn (ID_chuc_nang, Tieu_de_chuc_danh4) VALUES (@p0, @p1)", 123526, "HIỆU TRƯỞNG")
        Dim settings = ReportModel.GetReportTheoChucNang("123526")
        Assert.Equal("HIỆU TRƯỞNG", settings.Tieu_de_chuc_danh4)
        ' Values not stored read as empty and 0, which the reports take as "not set".
        Assert.Equal("", settings.Tieu_de_nguoi_ki4)
        Assert.Equal(0, settings.Chieu_cao_dong)
    End Sub

    <Fact>
    Public Sub SelectTable_TranslatesTheTSqlOfTheQueries()
        Assert.Equal("SELECT strftime('%d/%m/%Y', a.Ngay_sinh) AS d FROM GALRARO_HoSoSinhVien a",
                     TELVILIOConnect.Connect.ToSqlite("SELECT CONVERT(VARCHAR(10),a.Ngay_sinh, 103) AS d FROM dbo.GALRARO_HoSoSinhVien a"))
        AddStudent()
        Dim dt = DallaRix.Connect.SelectTable("select convert(varchar(10), Ngay_sinh, 103) AS d FROM DBO.GALRARO_HoSoSinhVien WHERE ID_sv = @p0", 1)
        Assert.Equal("05/03/2001", dt.Rows(0)("d"))
    End Sub
End Class
