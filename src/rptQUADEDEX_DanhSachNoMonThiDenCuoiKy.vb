' Builds a tabular report with one column per subject row in dtMon and a running report-wide total
' under each column. Header and signature texts come from ReportModel and the two title arguments,
' and dt becomes the data source. Each subject column is bound to dt's "TBCMH_" plus ID_mon field,
' formatted to one decimal. All subjects but the last get new cells, while the last fills the
' cells already in the layout.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptQUADEDEX_DanhSachNoMonThiDenCuoiKy
    Public Sub New(ByVal dt As DataTable,
                   ByVal dtMon As DataTable,
                   ByVal Tieu_de1 As String,
                   ByVal Tieu_de2 As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.txtTieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.txtTieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo


        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2

        Me.Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Me.Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3

        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
        Me.Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        ' Set before the loop, since every binding below passes Me.DataSource.
        Me.DataSource = dt

        Dim iX As Integer = 3
        ' Example: 5 subject rows give 164 per inserted column. With no subject rows, the Double
        ' division yields Infinity and the loop never runs.
        Dim dWidth As Double = 820 / dtMon.Rows.Count

        For i As Integer = 0 To dtMon.Rows.Count - 1
            If i = dtMon.Rows.Count - 1 Then
                Me.hTBCMH.Text = dtMon.Rows(i).Item("Ten_viet_tat").ToString()
                Me.TBCMH.DataBindings.Add("Text", Me.DataSource, "TBCMH_" & dtMon.Rows(i).Item("ID_mon"), "{0:n1}")
                Me.zTong.DataBindings.Add("Text", Me.DataSource, "TBCMH_" & dtMon.Rows(i).Item("ID_mon"), "{0:n1}")
                SetFunction(Me.zTong)
            Else
                Dim CellTieude As New XRTableCell
                Dim Cell As New XRTableCell
                Dim CellTongSo As New XRTableCell

                ' iX starts at 3 and grows by one per inserted column, so the new cells keep dtMon
                ' order from index 3 in each of the three rows.
                Me.XrTableRow1.InsertCell(CellTieude, iX)
                CellTieude.WidthF = dWidth
                CellTieude.Text = dtMon.Rows(i).Item("Ten_viet_tat").ToString()

                Me.XrTableRow2.InsertCell(Cell, iX)
                Cell.DataBindings.Add("Text", Me.DataSource, "TBCMH_" & dtMon.Rows(i).Item("ID_mon"), "{0:n1}")
                Cell.WidthF = dWidth

                Me.XrTableRow3.InsertCell(CellTongSo, iX)
                CellTongSo.DataBindings.Add("Text", Me.DataSource, "TBCMH_" & dtMon.Rows(i).Item("ID_mon"), "{0:n1}")
                CellTongSo.WidthF = dWidth
                SetFunction(CellTongSo)

                iX += 1
            End If
        Next

        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
    End Sub

    ''' <summary>
    ''' Sums the bound value over every row of the report, skipping nulls, so the cell shows a
    ''' report-wide total instead of a single row's value.
    ''' </summary>
    Public Sub SetFunction(ByVal label As XRLabel)
        Dim summary As New XRSummary()
        summary.Func = SummaryFunc.Sum
        summary.Running = SummaryRunning.Report
        summary.IgnoreNullValues = True
        label.Summary = summary
    End Sub
End Class
End Namespace
