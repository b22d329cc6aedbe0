' Builds a DevExpress report from a DataTable, grouped by Ten_he, with one column per year from
' tuNam to denNam. The constructor binds the table's columns and reuses the designer's cells for
' the last year. It inserts new cells for each earlier year and gives the footer cells group sums
' through SetFunction. The two BeforePrint handlers share count: the report resets it, and each
' group header advances it to number itself.
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms
Imports ESS.Bussines

Namespace TorvoLor
Public Class rptIXLAVIO_ThongKeTotNghiepTheoNganh

    Dim count As Integer = 0

    Public Sub New(ByVal dt As DataTable, ByVal tuNam As Integer, ByVal denNam As Integer)
        InitializeComponent()

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        Me.DataSource = dt
        Nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Tong.DataBindings.Add("Text", Me.DataSource, "Tong")
        GroupHeader1.GroupFields.Add(New GroupField("Ten_he"))
        Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")

        ' The year cells split the width of rowHeaderNam. For example, tuNam 2019 and denNam 2021
        ' give one third each.
        Dim widthCell = rowHeaderNam.WidthF / (denNam - tuNam + 1)

        ' Header and detail cells go in from position 2 and footer cells from position 1. Each
        ' earlier year goes one slot further, so years run in ascending order before the
        ' designer's last-year cell.
        Dim index = 2

        For nam = tuNam To denNam
            If nam = denNam Then
                rowHeaderNam.Text = nam
                rowDetailNam.DataBindings.Add("Text", Me.DataSource, nam.ToString())
                group_footer_row_detail.DataBindings.Add("Text", Me.DataSource, nam.ToString())
                SetFunction(group_footer_row_detail)
                group_footer_TC.DataBindings.Add("Text", Me.DataSource, "Tong")
                SetFunction(group_footer_TC)
            Else
                Dim header_cell = New XRTableCell
                XrTableRow6.InsertCell(header_cell, index)
                header_cell.Text = nam
                header_cell.WidthF = widthCell

                Dim row_detail_cell = New XRTableCell
                XrTableRow4.InsertCell(row_detail_cell, index)
                row_detail_cell.DataBindings.Add("Text", Me.DataSource, nam.ToString())
                row_detail_cell.WidthF = widthCell
                ' A row with no value for that year shows 0 instead of blank.
                row_detail_cell.NullValueText = "0"

                Dim row_footer_group_cell = New XRTableCell
                XrTableRow3.InsertCell(row_footer_group_cell, index - 1)
                row_footer_group_cell.DataBindings.Add("Text", Me.DataSource, nam.ToString())
                row_footer_group_cell.WidthF = widthCell

                SetFunction(row_footer_group_cell)
            End If
            index = index + 1


        Next

    End Sub


    ''' <summary>
    ''' Replaces the label's summary with a Sum that restarts for each group, so the footer shows
    ''' that group's total of its bound column.
    ''' </summary>
    Public Sub SetFunction(ByVal label As XRLabel)
        Dim xs = New XRSummary()
        xs.Func = SummaryFunc.Sum
        xs.Running = SummaryRunning.Group
        label.Summary = xs

    End Sub


    Private Sub rptIXLAVIO_ThongKeTotNghiepTheoNganh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Resetting here makes a reprinted report start its group numbering from 1 again.
        count = 0
    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        count += 1
        STT.Text = ReportModel.ToRoman(count) + "."
    End Sub

End Class
End Namespace
