' Builds a DevExpress master report whose constructor binds the master table and keeps a second
' table, while BeforePrint handlers format dates from the current master row into sentences and
' hand the subreport a fresh sub-report built on the kept table.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rptThacSy_BienBanHoiDongChamLuanVan
    ''' <summary>
    ''' Kept from the constructor until the subreport prints.
    ''' </summary>
    Dim _dtsub As DataTable
#Region "Khoi tao"
    Sub New(dt As DataTable, dtSub As DataTable)
        InitializeComponent()
        ' Set master data.
        Me.DataSource = dt

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        _dtsub = dtSub
    End Sub
#End Region
    Private Sub Thoi_gian_bao_ve_BeforePrint(sender As Object, e As PrintEventArgs) Handles Thoi_gian_bao_ve.BeforePrint
        ' CDate throws if the column holds DBNull or a non-date value.
        Dim Thoi_gian_bao_ve As Date = CDate(Report.GetCurrentColumnValue("Ngay_bao_ve"))
        ' Day 5 and month 3 print as 05 and 03, because dd and MM pad to two digits.
        Me.Thoi_gian_bao_ve.Text = "Hôm nay, ngày " + Thoi_gian_bao_ve.ToString("dd") + " tháng " + Thoi_gian_bao_ve.ToString("MM") + " năm " + Thoi_gian_bao_ve.ToString("yyyy") + ", " & Report.GetCurrentColumnValue("Thoi_gian")
    End Sub

    Private Sub So_qd_BeforePrint(sender As Object, e As PrintEventArgs) Handles So_qd.BeforePrint
        Dim So_qd_value As String = Report.GetCurrentColumnValue("So_qd")
        Dim Ngay_qd As Date = CDate(Report.GetCurrentColumnValue("Ngay_qd"))
        Me.So_qd.Text = "Tại Trường Đào tạo Mẫu, Hội đồng chấm Luận văn Thạc sĩ được thành lập theo Quyết định số " + So_qd_value + " ngày " + Ngay_qd.ToString("dd") + " tháng " + Ngay_qd.ToString("MM") + " năm " + Ngay_qd.ToString("yyyy") + " của Giám đốc"
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrSubreport1.BeforePrint
        Dim rpSub As New rptThacSy_BienBanHoiDongChamLuanVan_sub(_dtsub)
        ' Each print of the subreport gets a new sub-report instance over the same stored table.
        XrSubreport1.ReportSource = rpSub
    End Sub
End Class
End Namespace
