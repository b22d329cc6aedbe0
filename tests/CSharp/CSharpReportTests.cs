/*
 * Exercises three reports by exporting each to plain text and asserting on the exported lines.
 * Helpers build typed DataTables from object rows. The transcript helper feeds two semester views
 * and a two-year student table to a report, then checks that each year's subreports list only that
 * year's courses and that the student header and graduation results print. It takes
 * SetupDatasource and binding as delegates, so the CQ and VLVH reports share one scenario.
 */
using System;
using System.Data;
using System.IO;
using System.Linq;
using System.Text;
using DevExpress.XtraReports.UI;
using TorvoLor;
using Xunit;

public class CSharpReportTests
{
    /// <summary>
    /// Splits only on \n and drops empty entries, so assertions see non-blank lines; they rely on
    /// the exporter separating cells with " | ".
    /// </summary>
    static string[] Print(XtraReport report)
    {
        using (var ms = new MemoryStream())
        {
            report.ExportToText(ms);
            return Encoding.UTF8.GetString(ms.ToArray()).Split(new[] { "\n" }, StringSplitOptions.RemoveEmptyEntries);
        }
    }

    static DataTable Table(string columns, params object[][] rows)
    {
        var dt = new DataTable();
        var names = columns.Split(',');
        for (int i = 0; i < names.Length; i++)
            dt.Columns.Add(names[i], rows.Select(r => r[i]).First(v => v != null).GetType());
        // Each row must list its values in the same order as the column names.
        foreach (var r in rows) dt.Rows.Add(r);
        return dt;
    }

    // Two years; each semester view holds the courses of both, which the report splits by year.
    static string[] PrintTranscript(XtraReport report, Action<DataView, DataView> setup, Action binding)
    {
        var courses = "Nam_hoc,Ten_mon,So_hoc_trinh,TBCMH_Lan1,TBCMH_Lan2";
        var sem1 = Table(courses, new object[] { "2020-2021", "Toán cao cấp", 3, 4.0, 6.5 }, new object[] { "2020-2021", "Triết học", 2, 7.0, 0.0 }, new object[] { "2021-2022", "Kinh tế vi mô", 3, 8.0, 0.0 });
        var sem2 = Table(courses, new object[] { "2020-2021", "Tin học", 2, 9.0, 0.0 }, new object[] { "2021-2022", "Kế toán", 3, 5.5, 0.0 });
        // The views are handed over before DataSource and binding are set, matching the order the
        // report needs at print time.
        setup(sem1.DefaultView, sem2.DefaultView);
        var student = "Nam_hoc,Ho_ten,Ma_sv,Ngay_sinh,Ten_lop,Ten_nganh,Chuyen_nganh,Nien_khoa,Ten_tinh,Ten_bac_hoc,Ten_he,Ten_mon_TN1,Mon_TN1,Ten_mon_TN2,Mon_TN2,Ten_mon_TN3,Mon_TN3,TBCTN,TBCTK,Xep_hang_TN,Xep_loai_RL,TBCHT10";
        object[] Year(string namHoc) => new object[] { namHoc, "Nguyễn Văn An", "SV1", new DateTime(2001, 2, 4), "K65A", "Kế toán", "Kế toán DN", "2019-2023", "Nam Định", "Đại học", "Chính quy",
                                                       "Chính trị", 7.5, "Kinh tế học", 8.0, "Kế toán tài chính", 6.5, 7.33, 7.1, "Khá", "Tốt", 7.65 };
        // One student row per year makes the report print twice, and each pass filters the shared
        // views to its own year.
        report.DataSource = Table(student, Year("2020-2021"), Year("2021-2022"));
        binding();
        return Print(report);
    }

    // Each year prints its semester I subreport (left) before its semester II one (right), each numbered from 1.
    static void AssertYearsHoldTheirOwnCourses(string[] lines)
    {
        // Course rows are picked out as lines that start with digits followed by " | ".
        var courseRows = lines.Where(l => System.Text.RegularExpressions.Regex.IsMatch(l, @"^\d+ \| ")).ToArray();
        Assert.Equal(new[] { "1 | Toán cao cấp | 3 | 4.0 | 6.5", "2 | Triết học | 2 | 7.0 | 0.0", "1 | Tin học | 2 | 9.0 | 0.0",
                             "1 | Kinh tế vi mô | 3 | 8.0 | 0.0", "1 | Kế toán | 3 | 5.5 | 0.0" }, courseRows);
    }

    // The student header and the graduation results print the student's row.
    static void AssertStudentAndResults(string[] lines)
    {
        // Ngay_sinh 2001-02-04 must print as 04/02/2001, through the dd/MM/yyyy format applied in
        // binding().
        Assert.Contains(lines, l => l.Contains("Họ và tên | Nguyễn Văn An | Mã sinh viên  | : | SV1 |") && l.Contains("Ngày sinh | : | 04/02/2001 |")
            && l.Contains("| Đại học |") && l.Contains("| Nam Định |") && l.Contains("| Chính quy |") && l.EndsWith("| K65A | Chuyên ngành | Kế toán DN"));
        // Mon_TN2 is 8.0 but is expected as 8, while 7.5 keeps its decimal, matching the default
        // text form of a double.
        Assert.Contains(lines, l => l.Contains("| Chính trị | 7.5 | Điểm trung bình chung toàn khóa | 7.65 |") && l.Contains("| Kinh tế học | 8 | Điểm xếp loại tốt nghiệp | 7.1 |")
            && l.Contains("| Kế toán tài chính | 6.5 | Xếp loại tốt nghiệp | Khá |") && l.Contains("| Điểm trung bình tốt nghiệp | 7.33 | Xếp loại Rèn luyện | Tốt |"));
    }

    [Fact]
    public void TotNghiepCQ_PrintsEachYearsSemestersThroughItsSubreports()
    {
        var report = new rptMARK_BangDiemSinhVien_TotNghiep_CQ("BỘ", "TRƯỜNG", "cd1", "cd2", "cd3", "cd4", "nk1", "nk2", "nk3", "nk4", "Hà Nội");
        var lines = PrintTranscript(report, report.SetupDatasource, report.binding);
        AssertYearsHoldTheirOwnCourses(lines);
        AssertStudentAndResults(lines);
    }

    [Fact]
    public void TotNghiepVLVH_PrintsEachYearsSemestersThroughItsSubreports()
    {
        var report = new rptMARK_BangDiemSinhVien_TotNghiep_VLVH("BỘ", "TRƯỜNG", "cd1", "cd2", "cd3", "cd4", "nk1", "nk2", "nk3", "nk4", "Hà Nội");
        var lines = PrintTranscript(report, report.SetupDatasource, report.binding);
        AssertYearsHoldTheirOwnCourses(lines);
        AssertStudentAndResults(lines);
        // The constructor took the signing date from ReportModel.GetReportDate(), so the same call
        // yields the text to look for.
        Assert.Contains(lines, l => l.Contains(ReportModel.GetReportDate()));
    }

    [Fact]
    public void DiemThiTungMon_NumbersStudentsAndAddsAColumnPerMarkComponent()
    {
        var report = new rptESS_DanhSachDiemThiTungMonTheoLop("BỘ", "TRƯỜNG", "cd1", "cd2", "cd3", "cd4", "nk1", "nk2", "nk3", "nk4", "Hà Nội");
        report.DataSource = Table("Ma_sv,Ho_ten,Ngay_sinh,TP1,TP2,TBCBP,Diem_thi,TBCHP",
            new object[] { "SV1", "An", new DateTime(2001, 3, 4), 7.0, 8.0, 7.56, 6.0, 6.5 },
            new object[] { "SV2", "Bình", new DateTime(2002, 1, 9), 5.0, 9.0, 7.0, 8.0, 7.7 });
        report.binding();
        // Runs after binding, with one row per mark component; the assertion expects Ky_hieu CC
        // with Ty_le 10 to head a column as CC(10%).
        report.setupDynamicControls(Table("Ky_hieu,Ty_le,ID_thanh_phan", new object[] { "CC", 10, 1 }, new object[] { "KT", 30, 2 }).DefaultView);
        var lines = Print(report);
        Assert.Contains(lines, l => l.Contains("CC(10%)") && l.Contains("KT"));
        // Students are numbered from 1 in data order, and TBCBP 7.56 is expected to appear on the
        // line as 7.6.
        Assert.Contains(lines, l => l.StartsWith("1 | SV1 | An | 04/03/2001") && l.Contains("| 7 | 8 |") && l.Contains("7.6"));
        Assert.Contains(lines, l => l.StartsWith("2 | SV2 | Bình | 09/01/2002"));
    }
}
