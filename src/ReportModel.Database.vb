Namespace TorvoLor
' The report titles and print settings stored in the program's database (src/Schema.sql).
Partial Module ReportModel
    Private ReadOnly mHeaderTitles As String() = {"Tieu_de_ten_bo", "Tieu_de_ten_truong", "Tieu_de_phong_ban", "Tieu_de_noi_ki",
        "Tieu_de_chuc_danh1", "Tieu_de_chuc_danh2", "Tieu_de_chuc_danh3", "Tieu_de_chuc_danh4",
        "Tieu_de_nguoi_ki1", "Tieu_de_nguoi_ki2", "Tieu_de_nguoi_ki3", "Tieu_de_nguoi_ki4"}

    ''' <summary>Loads the titles stored for the user's unit (table TieuDeBaoCao) into the general
    ''' titles. With nothing stored for the unit the titles stay as they were. Titles are kept per
    ''' unit, not per user.</summary>
    Public Sub GetReportHeader(ID_dv As Integer, UserID As Integer)
        Dim dt = TELVILIOConnect.Connect.SelectTable("SELECT " & String.Join(", ", mHeaderTitles) & " FROM TieuDeBaoCao WHERE ID_dv = @p0", ID_dv)
        If dt.Rows.Count = 0 Then Return
        For Each name In mHeaderTitles
            SetTitle(name, 0, dt.Rows(0)(name).ToString())
        Next
    End Sub

    ''' <summary>The print settings stored for a function code (table ThietLapIn), or Nothing when
    ''' none are stored. An empty value reads as "" (titles) or 0 (row height).</summary>
    Public Function GetReportTheoChucNang(chucNang As Integer) As LordeLix
        Dim dt = TELVILIOConnect.Connect.SelectTable("SELECT Tieu_de_chuc_danh3, Tieu_de_chuc_danh4, Tieu_de_nguoi_ki4, Chieu_cao_dong FROM ThietLapIn WHERE ID_chuc_nang = @p0", chucNang)
        If dt.Rows.Count = 0 Then Return Nothing
        Dim r = dt.Rows(0)
        Return New LordeLix With {
            .Tieu_de_chuc_danh3 = r("Tieu_de_chuc_danh3").ToString(),
            .Tieu_de_chuc_danh4 = r("Tieu_de_chuc_danh4").ToString(),
            .Tieu_de_nguoi_ki4 = r("Tieu_de_nguoi_ki4").ToString(),
            .Chieu_cao_dong = If(IsDBNull(r("Chieu_cao_dong")), 0, CSng(r("Chieu_cao_dong")))}
    End Function
End Module
End Namespace
