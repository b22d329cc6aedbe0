Imports TorvoLor

''' <summary>
''' These tests set shared ReportModel titles, which stay set for later tests, and check its number,
''' date and text helpers.
''' </summary>
Public Class ReportModelTests
    ' ChucNang.XetTotNghiep of EnumNConst, which the library keeps to itself.
    Private Const XetTotNghiep As Integer = 123526

    <Fact>
    Public Sub Report_PrintsTitlesAndPlaceOfSigningSetByTheCaller()
        ReportModel.Tieu_de_ten_truong = "TRƯỜNG ĐẠI HỌC MẪU"
        ReportModel.Tieu_de_noi_ki = "Hà Nội"
        ' The constructor takes its data as a DataTable instead of a DataSource assignment.
        Dim report As New rptSoGocCapChungChi(Table({"Ho_ten", "Xep_hang", "TBCHT"}, {"An", "Khá", 7.5}))
        Dim lines = Print(report)
        Assert.Contains(lines, Function(l) l.Contains("TRƯỜNG ĐẠI HỌC MẪU"))
        ' Day and month print without leading zeros here.
        Assert.Contains(lines, Function(l) l.Contains("Hà Nội, ngày " & Date.Now.Day & " tháng " & Date.Now.Month & " năm " & Date.Now.Year))
    End Sub

    <Fact>
    Public Sub ToRoman_WritesRomanNumeralsAndNothingOutsideOneTo3999()
        Assert.Equal("I", ReportModel.ToRoman(1))
        Assert.Equal("IV", ReportModel.ToRoman(4))
        Assert.Equal("IX", ReportModel.ToRoman(9))
        Assert.Equal("XIV", ReportModel.ToRoman(14))
        Assert.Equal("XC", ReportModel.ToRoman(90))
        ' 1994 is built as M, CM, XC and IV.
        Assert.Equal("MCMXCIV", ReportModel.ToRoman(1994))
        Assert.Equal("MMMCMXCIX", ReportModel.ToRoman(3999))
        ' Both 0 and 4000 fall outside the range 1 to 3999 and give an empty string.
        Assert.Equal("", ReportModel.ToRoman(0))
        Assert.Equal("", ReportModel.ToRoman(4000))
    End Sub

    <Fact>
    Public Sub DateTexts_FollowThePlaceOfSigningAndTheStandardForm()
        ' The text starts with a comma so it can follow a place name, as Tieu_de_ngay_ki does
        ' below.
        Assert.Equal(", ngày 5 tháng 9 năm 2022", ReportModel.GetReportDate(New Date(2022, 9, 5)))
        ' Days below 10 and the months January and February take a leading zero.
        Assert.Equal("ngày 07 tháng 02 năm 2022", ReportModel.GetReportDateChuan(New Date(2022, 2, 7)))
        ' Day 16 and month 9 keep their own width.
        Assert.Equal("ngày 16 tháng 9 năm 2022", ReportModel.GetReportDateChuan(New Date(2022, 9, 16)))
        Assert.Equal("ngày 31 tháng 12 năm 2023", ReportModel.GetReportDateChuan(New Date(2023, 12, 31)))
        ReportModel.Tieu_de_noi_ki = "Đà Nẵng"
        Assert.Equal("Đà Nẵng" & ReportModel.GetReportDate(), ReportModel.Tieu_de_ngay_ki())
        ' Ngay_in reads today's date without leading zeros.
        Assert.Equal("In ngày " & Date.Today.Day & " tháng " & Date.Today.Month & " năm " & Date.Today.Year, ReportModel.Ngay_in())
    End Sub

    <Fact>
    Public Sub TitleOfAFunction_FallsBackToTheGeneralTitle()
        ReportModel.Tieu_de_chuc_danh4 = "HIỆU TRƯỞNG"
        ' When no title has been set for a function, it falls back to the general title.
        Assert.Equal("HIỆU TRƯỞNG", ReportModel.Tieu_de_chuc_danh4(XetTotNghiep))
        ReportModel.Tieu_de_chuc_danh4(XetTotNghiep) = "KT. HIỆU TRƯỞNG"
        Assert.Equal("KT. HIỆU TRƯỞNG", ReportModel.Tieu_de_chuc_danh4(XetTotNghiep))
        ' Setting the function's title leaves the general title unchanged.
        Assert.Equal("HIỆU TRƯỞNG", ReportModel.Tieu_de_chuc_danh4)
    End Sub

    <Fact>
    Public Sub Texts_LoseTheirDiacriticsOrGetCapitalised()
        Assert.Equal("Dao Thi Anh Nguyet, Ha Noi", ReportModel.ChuyenSangKhongDau("Đào Thị Ánh Nguyệt, Hà Nội"))
        Assert.Equal("", ReportModel.ChuyenSangKhongDau(""))
        Assert.Equal("Nguyễn Văn An", ReportModel.VietHoaChuCaiDau("nguyễn VĂN an"))
        ' The double space between the words is kept.
        Assert.Equal("Lê  Bình", ReportModel.VietHoaChuCaiDau("lê  bình"))
    End Sub
End Class
