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
        foreach (var r in rows) dt.Rows.Add(r);
        return dt;
    }

    // Two years; each semester view holds the courses of both, which the report splits by year.
    static string[] PrintTranscript(XtraReport report, Action<DataView, DataView> setup, Action binding)
    {
        var courses = "Nam_hoc,Ten_mon,So_hoc_trinh,TBCMH_Lan1,TBCMH_Lan2";
        var sem1 = Table(courses, new object[] { "2020-2021", "Toán cao cấp", 3, 4.0, 6.5 }, new object[] { "2020-2021", "Triết học", 2, 7.0, 0.0 }, new object[] { "2021-2022", "Kinh tế vi mô", 3, 8.0, 0.0 });
        var sem2 = Table(courses, new object[] { "2020-2021", "Tin học", 2, 9.0, 0.0 }, new object[] { "2021-2022", "Kế toán", 3, 5.5, 0.0 });
        setup(sem1.DefaultView, sem2.DefaultView);
        report.DataSource = Table("Nam_hoc", new object[] { "2020-2021" }, new object[] { "2021-2022" });
        binding();
        return Print(report);
    }

    // Each year prints its semester I subreport (left) before its semester II one (right), each numbered from 1.
    static void AssertYearsHoldTheirOwnCourses(string[] lines)
    {
        var courseRows = lines.Where(l => System.Text.RegularExpressions.Regex.IsMatch(l, @"^\d+ \| ")).ToArray();
        Assert.Equal(new[] { "1 | Toán cao cấp | 3 | 4.0 | 6.5", "2 | Triết học | 2 | 7.0 | 0.0", "1 | Tin học | 2 | 9.0 | 0.0",
                             "1 | Kinh tế vi mô | 3 | 8.0 | 0.0", "1 | Kế toán | 3 | 5.5 | 0.0" }, courseRows);
    }

    [Fact]
    public void TotNghiepCQ_PrintsEachYearsSemestersThroughItsSubreports()
    {
        var report = new rptMARK_BangDiemSinhVien_TotNghiep_CQ("BỘ", "TRƯỜNG", "cd1", "cd2", "cd3", "cd4", "nk1", "nk2", "nk3", "nk4", "Hà Nội");
        AssertYearsHoldTheirOwnCourses(PrintTranscript(report, report.SetupDatasource, report.binding));
    }

    [Fact]
    public void TotNghiepVLVH_PrintsEachYearsSemestersThroughItsSubreports()
    {
        var report = new rptMARK_BangDiemSinhVien_TotNghiep_VLVH("BỘ", "TRƯỜNG", "cd1", "cd2", "cd3", "cd4", "nk1", "nk2", "nk3", "nk4", "Hà Nội");
        var lines = PrintTranscript(report, report.SetupDatasource, report.binding);
        AssertYearsHoldTheirOwnCourses(lines);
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
        report.setupDynamicControls(Table("Ky_hieu,Ty_le,ID_thanh_phan", new object[] { "CC", 10, 1 }, new object[] { "KT", 30, 2 }).DefaultView);
        var lines = Print(report);
        Assert.Contains(lines, l => l.Contains("CC(10%)") && l.Contains("KT"));
        Assert.Contains(lines, l => l.StartsWith("1 | SV1 | An | 04/03/2001") && l.Contains("| 7 | 8 |") && l.Contains("7.6"));
        Assert.Contains(lines, l => l.StartsWith("2 | SV2 | Bình | 09/01/2002"));
    }
}
