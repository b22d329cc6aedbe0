-- The tables of the program's database that the reports read: the student records that
-- rptPELRINO_BangDiemHocKy_NEW and rptPELRINO_BangDiemKetNapDang_NEW look up, the report titles of
-- each unit (ReportModel.GetReportHeader) and the print settings of each function code
-- (ReportModel.GetReportTheoChucNang). Plain SQL, as SQLite runs it.
CREATE TABLE GALRARO_HoSoSinhVien (ID_sv INTEGER PRIMARY KEY, Ma_sv TEXT, Ho_ten TEXT, Ngay_sinh DATETIME);
CREATE TABLE GALRARO_danhsach (ID_sv INTEGER, ID_lop INTEGER);
CREATE TABLE GALRARO_lop (ID_lop INTEGER PRIMARY KEY, Ten_lop TEXT, Nien_khoa TEXT, ID_chuyen_nganh INTEGER, ID_he INTEGER, ID_khoa INTEGER);
CREATE TABLE dmChuyenNganh (ID_chuyen_nganh INTEGER PRIMARY KEY, Chuyen_nganh TEXT, ID_nganh INTEGER);
CREATE TABLE dmNganh (ID_nganh INTEGER PRIMARY KEY, Ten_nganh TEXT);
CREATE TABLE dmHe (ID_he INTEGER PRIMARY KEY, Ten_he TEXT);
CREATE TABLE dmKhoa (ID_khoa INTEGER PRIMARY KEY, Ten_khoa TEXT);
CREATE TABLE TieuDeBaoCao (ID_dv INTEGER PRIMARY KEY, Tieu_de_ten_bo TEXT, Tieu_de_ten_truong TEXT, Tieu_de_phong_ban TEXT, Tieu_de_noi_ki TEXT,
    Tieu_de_chuc_danh1 TEXT, Tieu_de_chuc_danh2 TEXT, Tieu_de_chuc_danh3 TEXT, Tieu_de_chuc_danh4 TEXT,
    Tieu_de_nguoi_ki1 TEXT, Tieu_de_nguoi_ki2 TEXT, Tieu_de_nguoi_ki3 TEXT, Tieu_de_nguoi_ki4 TEXT);
CREATE TABLE ThietLapIn (ID_chuc_nang INTEGER PRIMARY KEY, Tieu_de_chuc_danh3 TEXT, Tieu_de_chuc_danh4 TEXT, Tieu_de_nguoi_ki4 TEXT, Chieu_cao_dong REAL);
