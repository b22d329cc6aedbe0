' Builds a report for one discipline name and two data tables. The constructor fills the header
' labels from shared ReportModel values, sets the table caption and title, and stores the tables.
' Just before each of the four subreport controls prints, it gets a new subreport as its source.
' Only the first two subreports receive the stored tables.
Namespace TorvoLor
Public Class rptIXLAVIO_ThongKeTieuChuan11
    ''' <summary>
    ''' These are read only by the BeforePrint handlers, so the constructor must run before
    ''' printing.
    ''' </summary>
    Private dt_sub1 As DataTable
    Private dt_sub2 As DataTable
    Private dt_sub3 As DataTable
    Private dt_sub4 As DataTable
    Sub New(ByVal chuyen_nganh As String, ByVal dt As DataTable, ByVal dt2 As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh2222.Text = ReportModel.Tieu_de_chuc_danh4
        tieu_de_sub1.Text = "Bảng 11.1. Tỷ lệ tốt nghiệp đúng hạn và tỷ lệ thôi học theo khóa học ngành " & chuyen_nganh
        dt_sub1 = dt
        dt_sub2 = dt2
        ' The title shows the name in upper case, while the caption keeps it as passed. A Nothing
        ' name throws here.
        Tieu_de2.Text = chuyen_nganh.ToUpper()

    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built each time this event fires, so every print binds its own
        ' instance to the stored table.
        Dim rpt As New rptIXLAVIO_ThongKeTieuChuan11_Sub1(dt_sub1)
        XrSubreport1.ReportSource = rpt
    End Sub
    Private Sub XrSubreport2_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim rpt As New rptIXLAVIO_ThongKeTieuChuan11_Sub2(dt_sub2)
        XrSubreport2.ReportSource = rpt
    End Sub
    Private Sub XrSubreport3_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport3.BeforePrint
        Dim rpt As New rptIXLAVIO_ThongKeTieuChuan11_Sub3()
        XrSubreport3.ReportSource = rpt
    End Sub
    Private Sub XrSubreport4_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport4.BeforePrint
        Dim rpt As New rptIXLAVIO_ThongKeTieuChuan11_Sub4()
        XrSubreport4.ReportSource = rpt
    End Sub

End Class
End Namespace
