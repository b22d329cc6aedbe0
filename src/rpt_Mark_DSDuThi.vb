' Builds a candidate-list report from a DataTable. The constructor sets the title texts,
' overriding two header titles from ReportModel only when they are non-empty, and makes the table
' the data source. binding must then fill the exam fields and bind the detail controls to columns
' of that source. A counter shared by the two BeforePrint handlers numbers the detail rows.
Namespace TorvoLor
Public Class rpt_Mark_DSDuThi
    Private count As Integer = 0
    Sub New(dt As DataTable)

        ' This call is required by the designer.
        count = 0
        InitializeComponent()
        If ReportModel.Tieu_de_ten_bo <> "" Then Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        If ReportModel.Tieu_de_ten_truong <> "" Then Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de1.Text = "DANH SÁCH THÍ SINH DỰ THI"
        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
    End Sub
    Public Sub binding(ByVal ten_mon As String,
                       ByVal ngay_thi As String,
                       ByVal Ca_thi As String,
                       ByVal tieu_de2 As String,
                       ByVal ten_phong As String)
        Mon_hoc.Text = ten_mon
        ' CDate parses using the current culture and throws if ngay_thi is not a valid date.
        Me.Ngay_thi.Text = CDate(ngay_thi).ToString("dd/MM/yyyy")
        Buoi_thi.Text = Ca_thi
        Me.Tieu_de2.Text = tieu_de2
        Phong_thi.Text = ten_phong

        ' The table given to New must have the columns Ten_lop, Ma_sv, Ho_ten and Ngay_sinh.
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Ma_sinh_vien.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")

    End Sub

    Private Sub Report_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Resetting here makes each new render of the report number its rows from 1 again.
        count = 0
    End Sub

    ''' <summary>
    ''' Row number counts Detail prints; count is reset when each render of the report starts.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Each detail print advances the count, so the third row printed shows 3.
        count = count + 1
        TT.Text = CStr(count)
    End Sub
End Class
End Namespace
