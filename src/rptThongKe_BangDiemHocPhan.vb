' Builds a per-student score-sheet report. Its middle columns are created at run time: one for
' each component score and one for each exam component, or a single exam-score column if there are
' none. Its rows bind to the given table. While adding each column, the constructor also counts
' the students with a score in that column and works out what percentage falls into each
' letter-grade band, collecting these figures in a statistics table. That table and the grade
' bands are kept in fields and handed to a subreport just before it prints.
Imports ESS.Bussines

Namespace TorvoLor
Public Class rptThongKe_BangDiemHocPhan
    Dim mdtThongKe As DataTable
    Dim mdtDiemQuyDoi As DataTable
    Public Sub New(ByVal dt As DataTable, ByVal dtThanhPhanMon As DataTable, ByVal dtThanhPhanThi As DataTable, ByVal dtDiemQuyDoi As DataTable)

        ' This call is required by the designer.
        InitializeComponent()
        Me.DataSource = dt
        Dim dv As DataView
        dv = dt.DefaultView
        ' Cells are inserted from position 2, after the two existing cells of each row. Header and
        ' detail cells share the same j so the two rows stay aligned.
        Dim j As Integer = 2
        ' The width of the hTBCMH cell is split evenly among the dynamic columns plus one. For
        ' example, a width of 300 with 2 component rows and no exam rows gives 300 / (1 + 2 + 1) =
        ' 75 per cell.
        Dim count As Double = hTBCMH.Width / (IIf(dtThanhPhanThi.Rows.Count > 0, dtThanhPhanThi.Rows.Count, 1) + dtThanhPhanMon.Rows.Count + 1)
        Dim dtThongKe As New DataTable
        dtThongKe.Columns.Add("Tong", GetType(Int32))
        dtThongKe.Columns.Add("Ky_hieu", GetType(String))
        For i As Int32 = 0 To dtDiemQuyDoi.Rows.Count - 1
            ' Adds one Double column per letter grade, named by Diem_chu, so each statistics row
            ' can be indexed by grade name below.
            dtThongKe.Columns.Add(dtDiemQuyDoi.Rows(i).Item("Diem_chu"), GetType(Double))
        Next
        'Thanh phần từng môn
        For i As Int32 = 0 To dtThanhPhanMon.Rows.Count - 1
            '--------------------------------
            Dim xrCell As New DevExpress.XtraReports.UI.XRTableCell
            xrCell.Text = dtThanhPhanMon.Rows(i).Item("Ky_hieu")
            Me.XrTableRow1.InsertCell(xrCell, j)
            xrCell.WidthF = count
            '---------------------------------------
            Dim xrHeaderCell As New DevExpress.XtraReports.UI.XRTableCell
            ' Binds to the column of dt whose name equals Ky_hieu, so dt must carry a column with
            ' exactly that name.
            xrHeaderCell.DataBindings.Add("Text", Me.DataSource, dtThanhPhanMon.Rows(i).Item("Ky_hieu"))
            Me.XrTableRow2.InsertCell(xrHeaderCell, j)
            xrHeaderCell.WidthF = count
            j += 1
            '-------------------------------------------
            Dim Row As DataRow = dtThongKe.NewRow
            ' dv is dt's default view, so this filter makes dv.Count the number of students with a
            ' value in this column; that count is stored as Tong.
            dv.RowFilter = dtThanhPhanMon.Rows(i).Item("Ky_hieu") & " >= '0'"
            Row("Tong") = dv.Count
            Row("Ky_hieu") = dtThanhPhanMon.Rows(i).Item("Ky_hieu")
            Dim strFilter As String = "1=1 "
            For k As Int32 = 0 To dtDiemQuyDoi.Rows.Count - 1
                ' Each band covers scores from Tu_diem up to, but not including, Den_diem. The
                ' stored value is the band count over Tong, times 100, rounded to 2 places; for
                ' example, 12 of 40 students gives 30.
                Row(dtDiemQuyDoi.Rows(k).Item("Diem_chu")) = Math.Round(dt.Select(dtThanhPhanMon.Rows(i).Item("Ky_hieu") & " >= '" & dtDiemQuyDoi.Rows(k).Item("Tu_diem") & "' AND " & dtThanhPhanMon.Rows(i).Item("Ky_hieu") & " < '" & dtDiemQuyDoi.Rows(k).Item("Den_diem") & "'").Length / dv.Count * 100, 2)
            Next
            dtThongKe.Rows.Add(Row)
        Next
        ' When no exam components are given, a single "Điểm thi" column bound to Diem_thi takes
        ' their place.
        If dtThanhPhanThi.Rows.Count > 0 Then
            For i As Integer = 0 To dtThanhPhanThi.Rows.Count - 1
                '--------------------------------
                Dim xrCell As New DevExpress.XtraReports.UI.XRTableCell
                xrCell.Text = dtThanhPhanThi.Rows(i).Item("Ky_hieu")
                Me.XrTableRow1.InsertCell(xrCell, j)
                xrCell.WidthF = count
                '---------------------------------------
                Dim xrHeaderCell As New DevExpress.XtraReports.UI.XRTableCell
                xrHeaderCell.DataBindings.Add("Text", Me.DataSource, dtThanhPhanThi.Rows(i).Item("Ky_hieu"))
                Me.XrTableRow2.InsertCell(xrHeaderCell, j)
                xrHeaderCell.WidthF = count
                j += 1
                '-------------------------------------------
                Dim Row As DataRow = dtThongKe.NewRow
                dv.RowFilter = dtThanhPhanThi.Rows(i).Item("Ky_hieu") & " >= '0'"
                Row("Tong") = dv.Count
                Row("Ky_hieu") = dtThanhPhanThi.Rows(i).Item("Ky_hieu")
                For k As Int32 = 0 To dtDiemQuyDoi.Rows.Count - 1
                    Row(dtDiemQuyDoi.Rows(k).Item("Diem_chu")) = Math.Round(dt.Select(dtThanhPhanThi.Rows(i).Item("Ky_hieu") & " >= '" & dtDiemQuyDoi.Rows(k).Item("Tu_diem") & "' AND " & dtThanhPhanThi.Rows(i).Item("Ky_hieu") & " < '" & dtDiemQuyDoi.Rows(k).Item("Den_diem") & "'").Length / dv.Count * 100, 2)
                Next
                dtThongKe.Rows.Add(Row)
            Next
        Else
            '--------------------------------
            Dim xrCell As New DevExpress.XtraReports.UI.XRTableCell
            xrCell.Text = "Điểm thi"
            Me.XrTableRow1.InsertCell(xrCell, j)
            xrCell.WidthF = count
            '----------------------------------
            Dim xrHeaderCell As New DevExpress.XtraReports.UI.XRTableCell
            xrHeaderCell.DataBindings.Add("Text", Me.DataSource, "Diem_thi")
            Me.XrTableRow2.InsertCell(xrHeaderCell, j)
            xrHeaderCell.WidthF = count
            j += 1
            '-------------------------------------------
            Dim Row As DataRow = dtThongKe.NewRow
            dv.RowFilter = "Diem_thi >= '0'"
            Row("Tong") = dv.Count
            Row("Ky_hieu") = "Điểm thi"
            For k As Int32 = 0 To dtDiemQuyDoi.Rows.Count - 1
                ' Diem_thi is converted to Double before it is compared with the band limits.
                Row(dtDiemQuyDoi.Rows(k).Item("Diem_chu")) = Math.Round(dt.Select("Convert(Diem_thi, 'System.Double') >= '" & dtDiemQuyDoi.Rows(k).Item("Tu_diem") & "' AND  Convert(Diem_thi, 'System.Double') < '" & dtDiemQuyDoi.Rows(k).Item("Den_diem") & "'").Length / dv.Count * 100, 2)
            Next
            dtThongKe.Rows.Add(Row)
        End If
        ' Clears the filter the loops left on dt's default view.
        dv.RowFilter = ""


        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        TBCMH.DataBindings.Add("Text", Me.DataSource, "TBCMH")
        Diem_chu.DataBindings.Add("Text", Me.DataSource, "Diem_chu")
        Diem_so.DataBindings.Add("Text", Me.DataSource, "Diem_so")
        Ghi_chu.DataBindings.Add("Text", Me.DataSource, "Ghi_chu")


        ' Both tables are kept for the subreport built in BeforePrint.
        mdtThongKe = dtThongKe
        mdtDiemQuyDoi = dtDiemQuyDoi
    End Sub

    ''' <summary>
    ''' Builds a fresh subreport from the statistics and grade bands each time the subreport is
    ''' about to print.
    ''' </summary>
    Private Sub XrSubreport1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        Dim rpt = New rptThongKe_BangDiemHocPhan_sub(mdtThongKe, mdtDiemQuyDoi)
        XrSubreport1.ReportSource = rpt
    End Sub

End Class
End Namespace
