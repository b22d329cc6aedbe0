' A report that binds its rows to the first constructor table, builds each row's header text from
' its decision number and date, and fills the subreport from the second table when it prints.
Namespace TorvoLor
Public Class rptThacSy_QuyetDinhThanhLapHoiDongBaoVeCaNhan

    ''' <summary>
    ''' Kept so the subreport can be built at print time.
    ''' </summary>
    Private mdtSub As DataTable
    Public Sub New(ByVal dt As DataTable, ByVal dtSub As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        mdtSub = dtSub
    End Sub

    Private Sub So_quyet_dinh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles So_quyet_dinh.BeforePrint
        Dim strSoQuyetDinh As String = Me.Report.GetCurrentColumnValue("So_qd")
        Dim dNgayQuyetDinh As Date = Me.Report.GetCurrentColumnValue("Ngay_qd")
        ' Day and month come out zero-padded to two digits, with the four-digit year.
        So_quyet_dinh.Text = "Kèm theo Quyết định số: " & strSoQuyetDinh & " ngày " & dNgayQuyetDinh.ToString("dd") & " tháng " _
            & dNgayQuyetDinh.ToString("MM") & " năm " & dNgayQuyetDinh.ToString("yyyy") & " của " & vbCrLf & "Giám đốc Trường Đào tạo Sao Mai"

    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built on every print pass, each from the same stored table.
        Dim rpt As New rptThacSy_QuyetDinhThanhLapHoiDongBaoVeCaNhan_sub(mdtSub)
        XrSubreport1.ReportSource = rpt
    End Sub
End Class
End Namespace
