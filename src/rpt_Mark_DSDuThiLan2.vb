Imports DevExpress.XtraPrinting
Namespace TorvoLor
Public Class rpt_Mark_DSDuThiLan2
    Dim count As Integer = 0
    Sub New(ByVal dt As DataTable)

        ' This call is required by the designer.
        count = 0
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        If ReportModel.Tieu_de_ten_bo <> "" Then
            ' An empty global keeps the designer's default heading.
            Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        End If
        If ReportModel.Tieu_de_ten_truong <> "" Then
            Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        End If
        Tieu_de1.Text = "DANH SÁCH THÍ SINH DỰ THI LẦN 2"
        Me.DataSource = dt
    End Sub
    ''' <summary>
    ''' Call after New, which sets the DataSource these bindings use.
    ''' </summary>
    Public Sub binding(ByVal ten_mon As String, ByVal tieu_de2 As String)
        Mon_hoc.Text = ten_mon
        Me.Tieu_de2.Text = tieu_de2
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Ma_sinh_vien.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
    End Sub
    Private Sub Report_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        count = 0
    End Sub
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Row number counts Detail prints; count is reset when each render of the report starts, so it
        ' starts at 1 on every render.
        count = count + 1
        TT.Text = count
    End Sub
End Class
End Namespace
