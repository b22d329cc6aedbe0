' Builds a DevExpress report of student counts per major, with one column per course year that is
' added when the report is built. The constructor sets the data source and titles. It then widens
' the header, detail and footer table rows so that each row of dtKhoaHoc gets a cell, and finally
' binds the fixed cells. dtKhoaHoc and DataSource must both be set before the Draw_ methods run,
' because those methods read the years and bind to the data source.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptThongKeSoLuongSVhocKy
    Dim dtKhoaHoc As DataTable
    Dim count As Integer = 0
    Public Sub New(ByVal dt As DataTable, Tieu_de_1 As String, ByVal _dtKhoaHoc As DataTable)
        InitializeComponent()

        Me.DataSource = dt

        Me.Tieu_de_1.Text = Tieu_de_1

        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' The date is read once, when the report is built, and day and month are written without
        ' leading zeros.
        Me.XrLabel3.Text = "Bình Minh, ngày " + DateTime.Now.Day.ToString + " tháng " + DateTime.Now.Month.ToString + " năm " & DateTime.Now.Year

        ' Assigned before the three Draw_ calls below, which all read the course-year rows from
        ' it.
        dtKhoaHoc = _dtKhoaHoc
        Draw_TieuDeKhoaHoc(lbTieu_de_khoa_hoc1)
        Draw_Bin(lbGia_tri)
        Draw_Footer(lblGiaTriFooter)
        Binding()

    End Sub
    ''' <summary>
    ''' The z_ cells are footer copies of the detail columns, and each gets a group sum through
    ''' SetFunciton.
    ''' </summary>
    Sub Binding()
        Me.STT.DataBindings.Add("Text", Me.DataSource, "STT")
        Me.Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        Me.Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        Me.Ma_nganh.DataBindings.Add("Text", Me.DataSource, "Ma_chuyen_nganh")
        Me.Ten_chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Me.So_lop_HC.DataBindings.Add("Text", Me.DataSource, "So_lop_HC")
        Me.Cong_so_SV.DataBindings.Add("Text", Me.DataSource, "Cong_so_SV")
        Me.cs_khoai_chau.DataBindings.Add("Text", Me.DataSource, "cs_khoai_chau")
        Me.cs_My_Hao.DataBindings.Add("Text", Me.DataSource, "cs_My_Hao")
        Me.cs_Hai_Duong.DataBindings.Add("Text", Me.DataSource, "cs_Hai_Duong")
        Me.Cong_so_SV_khoa.DataBindings.Add("Text", Me.DataSource, "Cong_so_SV_khoa")
        Me.Ghi_chu.DataBindings.Add("Text", Me.DataSource, "Ghi_chu")
        Me.z_So_lop_HC.DataBindings.Add("Text", Me.DataSource, "So_lop_HC")
        SetFunciton(z_So_lop_HC)
        Me.z_Cong_so_SV.DataBindings.Add("Text", Me.DataSource, "Cong_so_SV")
        SetFunciton(z_Cong_so_SV)
        Me.z_cs_khoai_chau.DataBindings.Add("Text", Me.DataSource, "cs_khoai_chau")
        SetFunciton(z_cs_khoai_chau)
        Me.z_Cong_so_SV_khoa.DataBindings.Add("Text", Me.DataSource, "Sl_All")
        Me.z_cs_Hai_Duong.DataBindings.Add("Text", Me.DataSource, "cs_Hai_Duong")
        SetFunciton(z_cs_Hai_Duong)
        Me.z_cs_My_Hao.DataBindings.Add("Text", Me.DataSource, "cs_My_Hao")
        SetFunciton(z_cs_My_Hao)

    End Sub
    Private Sub Draw_TieuDeKhoaHoc(ByVal lbTieu_de_khoa_hoc As XRTableCell)
        Dim wth As Decimal = lbTieu_de_khoa_hoc.WidthF

        ' The division is skipped when dtKhoaHoc has no rows, since no cells are added then. For
        ' example, a 330-wide cell with 3 years gives each added cell a width of 110.
        If dtKhoaHoc.Rows.Count > 0 Then wth = wth / (dtKhoaHoc.Rows.Count)

        ' The last year reuses the designer cell, and each earlier year gets a new cell inserted
        ' at that cell's current index. This pushes the designer cell right each time, so the
        ' years keep the table's row order from left to right. With no rows, nothing changes.
        For i As Integer = 0 To dtKhoaHoc.Rows.Count - 1
            If i = dtKhoaHoc.Rows.Count - 1 Then
                lbTieu_de_khoa_hoc.Text = dtKhoaHoc.Rows.Item(i).Item("Khoa_hoc").ToString

            Else
                Dim cell As New XRTableCell
                cell.Text = dtKhoaHoc.Rows.Item(i).Item("Khoa_hoc").ToString

                XrTableRow6.InsertCell(cell, lbTieu_de_khoa_hoc.Index)


                cell.WidthF = wth

            End If

        Next

    End Sub
    Private Sub Draw_Bin(Ten_Cot As XRTableCell)


        Dim wth As Decimal = Ten_Cot.WidthF

        Dim dem As Integer = dtKhoaHoc.Rows.Count

        If dem > 0 Then wth = wth / (dem)

        For i As Integer = 0 To dtKhoaHoc.Rows.Count - 1


            If i = dem - 1 Then
                ' The cell is bound to a data column named KH_ plus the year value, so a year
                ' "K45" needs a column "KH_K45" in the report's data table.
                Ten_Cot.Name = "KH_" & dtKhoaHoc.Rows.Item(i).Item("Khoa_hoc")
                Ten_Cot.DataBindings.Add("Text", Me.DataSource, Ten_Cot.Name)

            Else
                Dim cell As New XRTableCell
                cell.Name = "KH_" & dtKhoaHoc.Rows.Item(i).Item("Khoa_hoc")

                ' Inserting before Ten_Cot keeps the detail cells in the same order as the header
                ' cells built by Draw_TieuDeKhoaHoc.
                XrTableRow2.InsertCell(cell, Ten_Cot.Index)
                cell.DataBindings.Add("Text", Me.DataSource, cell.Name)
                cell.WidthF = wth
            End If

        Next


    End Sub
    Private Sub Draw_Footer(Ten_Cot As XRTableCell)


        Dim wth As Decimal = Ten_Cot.WidthF

        Dim dem As Integer = dtKhoaHoc.Rows.Count

        If dem > 0 Then wth = wth / (dem)

        ' Mirrors Draw_Bin for the footer row, and also gives each year cell a group sum so that
        ' it totals that year's column.
        For i As Integer = 0 To dtKhoaHoc.Rows.Count - 1


            If i = dtKhoaHoc.Rows.Count - 1 Then
                Ten_Cot.Name = "KH_" & dtKhoaHoc.Rows.Item(i).Item("Khoa_hoc").ToString
                Ten_Cot.DataBindings.Add("Text", Me.DataSource, Ten_Cot.Name)
                SetFunciton(Ten_Cot)

            Else
                Dim cell As New XRTableCell
                cell.Name = "KH_" & dtKhoaHoc.Rows.Item(i).Item("Khoa_hoc").ToString

                XrTableRow4.InsertCell(cell, Ten_Cot.Index)

                cell.WidthF = wth
                cell.DataBindings.Add("Text", Me.DataSource, cell.Name)
                SetFunciton(cell)
            End If

        Next

    End Sub
    Sub SetFunciton(label As XRTableCell)
        ' Each cell gets its own XRSummary object, so no summary settings are shared between
        ' cells.
        Dim summary As XRSummary = New XRSummary()
        'Find the sum for each group.
        summary.Func = SummaryFunc.Sum
        ' Group running restarts the sum for each group instead of adding up across the whole
        ' report.
        summary.Running = SummaryRunning.Group
        label.Summary = summary
    End Sub

    Private Sub Ten_khoa_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ten_khoa.BeforePrint

    End Sub
End Class
End Namespace
