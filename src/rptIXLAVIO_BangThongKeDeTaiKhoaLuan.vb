' Builds a table of thesis-topic counts over a span of years from a supplied DataTable. The
' constructor fills the heading labels from ReportModel, binds the table, then adds columns for
' each year into the year-heading, detail and footer rows. It does this for three groups, which
' read the columns H1<year>, H2<year> and TongNam<year>, each followed by an existing total cell.
' The table must therefore hold those columns for every year in the range.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_BangThongKeDeTaiKhoaLuan
    Public Sub New(dt As DataTable, Tu_nam As Integer, Den_nam As Integer)
        InitializeComponent()

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki + ReportModel.GetReportDate()

        Me.DataSource = dt

        Tieu_de.Text = "BẢNG THỐNG KÊ SỐ LƯỢNG ĐỀ TÀI KHÓA LUẬN TỐT NGHIỆP TỪ NĂM " & Tu_nam & " ĐẾN NĂM " & Den_nam
        headerDenNam.Text = "Tổng cộng đến năm " & Den_nam

        ' Insertion starts after the first two cells of each row, and each group advances the same
        ' index so all three rows stay aligned column by column.
        Dim index As Integer = 2
        Dim numOfYear As Integer = Den_nam - Tu_nam + 1
        ' VB's / divides as floating point and the result is rounded on assignment; for 2019 to
        ' 2021 this gives 370 / 5 = 74 per cell.
        Dim getWidth As Integer = 370 / (Den_nam - Tu_nam + 2)
        For index2 As Integer = Tu_nam To Den_nam

            Dim cell As New XRTableCell
            XrTableRow3.InsertCell(cell, index)

            cell.Text = index2
            cell.WidthF = getWidth

            Dim cell2 As New XRTableCell
            XrTableRow5.InsertCell(cell2, index)
            ' The field name is the prefix joined to the year, so the year 2020 binds to column
            ' H12020.
            cell2.DataBindings.Add("Text", Me.DataSource, "H1" & index2)
            cell2.WidthF = getWidth

            Dim cell3 As New XRTableCell
            XrTableRow4.InsertCell(cell3, index)
            cell3.DataBindings.Add("Text", Me.DataSource, "H1" & index2)
            cell3.WidthF = getWidth
            SetFunction(cell3)

            index = index + 1
        Next

        Tong_chinh_quy.DataBindings.Add("Text", Me.DataSource, "Tong_chinh_quy")
        zTong_chinh_quy.DataBindings.Add("Text", Me.DataSource, "Tong_chinh_quy")
        ' Skipping one position leaves the cell already at that index in place, so the next group
        ' is inserted after it.
        index = index + 1

        For index2 As Integer = Tu_nam To Den_nam

            Dim cell As New XRTableCell
            XrTableRow3.InsertCell(cell, index)

            cell.Text = index2
            cell.WidthF = getWidth

            Dim cell2 As New XRTableCell
            XrTableRow5.InsertCell(cell2, index)
            cell2.DataBindings.Add("Text", Me.DataSource, "H2" & index2)
            cell2.WidthF = getWidth

            Dim cell3 As New XRTableCell
            XrTableRow4.InsertCell(cell3, index)
            cell3.DataBindings.Add("Text", Me.DataSource, "H2" & index2)
            cell3.WidthF = getWidth
            SetFunction(cell3)

            index = index + 1
        Next

        Tong_lien_thong.DataBindings.Add("Text", Me.DataSource, "Tong_lien_thong")
        zTong_lien_thong.DataBindings.Add("Text", Me.DataSource, "Tong_lien_thong")
        index = index + 1

        ' The third group shares XrTableCell14's width, split across the years; it has one fewer
        ' new cell per row than there are years.
        getWidth = XrTableCell14.WidthF / numOfYear
        For index2 As Integer = Tu_nam To Den_nam
            ' The final year reuses the existing headerTong_nam, Tong_nam and zTong_nam cells
            ' instead of inserting new ones, while index still advances.
            If index2 = Den_nam Then
                Dim cell As New XRTableCell
                headerTong_nam.Text = index2
                Tong_nam.DataBindings.Add("Text", Me.DataSource, "TongNam" & index2)
                zTong_nam.DataBindings.Add("Text", Me.DataSource, "TongNam" & index2)
            Else

                Dim cell As New XRTableCell
                XrTableRow3.InsertCell(cell, index)
                cell.Text = index2
                cell.WidthF = getWidth

                Dim cell2 As New XRTableCell
                XrTableRow5.InsertCell(cell2, index)
                cell2.DataBindings.Add("Text", Me.DataSource, "TongNam" & index2)
                cell2.WidthF = getWidth

                Dim cell3 As New XRTableCell
                XrTableRow4.InsertCell(cell3, index)
                cell3.DataBindings.Add("Text", Me.DataSource, "TongNam" & index2)
                SetFunction(cell3)
                cell3.WidthF = getWidth
            End If

            index = index + 1
        Next

        Tong.DataBindings.Add("Text", Me.DataSource, "Tong")
        zTong.DataBindings.Add("Text", Me.DataSource, "Tong")
    End Sub

    ''' <summary>
    ''' Footer totals sum the whole report.
    ''' </summary>
    Public Sub SetFunction(label As XRLabel)
        ' Without this, a footer cell would show only a single row's bound value rather than the
        ' sum across all detail rows.
        Dim summary As New XRSummary()
        summary.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        summary.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        label.Summary = summary
    End Sub

End Class
End Namespace
