' Prints a list of students not eligible for the end-of-course exam from a DataTable, with header
' text taken from ReportModel. Call binding after construction to set course labels and bind row
' fields. A counter numbers the rows.
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rpt_Mark_DSKhongDuDKDT
    Private count As Integer = 0
    Public Sub New(ByVal dt As DataTable)
        Me.count = 0
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If ReportModel.Tieu_de_ten_bo <> "" Then
            Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        End If
        If ReportModel.Tieu_de_ten_truong <> "" Then
            Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        End If
        Tieu_de1.Text = "DANH SÁCH THÍ SINH KHÔNG ĐỦ ĐIỀU KIỆN DỰ THI KẾT THÚC MÔN HỌC/MÔ-ĐUN"
        Me.DataSource = dt
        ' The default is written back into the shared ReportModel, so later reports also see it.
        If ReportModel.Tieu_de_noi_ki = "" Then ReportModel.Tieu_de_noi_ki = "Hà Nội"
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày    tháng     năm  "
    End Sub

    Public Sub binding(ByVal tieu_de2 As String, ten_mon As String, so_tc As String)
        Me.So_tin_chi.Text = so_tc
        ' Only the text before the first "|" is kept, so "Toán|MATH" shows "Toán".
        Me.Mon_hoc.Text = ten_mon.Split("|"c).First()
        Me.Tieu_de2.Text = tieu_de2
        Lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Ma_sinh_vien.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ly_do.DataBindings.Add("Text", Me.DataSource, "Ly_do")
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As PrintEventArgs) Handles Detail.BeforePrint
        count += 1
        TT.Text = CStr(count)
        ' After the last row, tong holds the row count.
        tong.Text = count.ToString
    End Sub

    Private Sub Report_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        ' This resets the counter so each new print starts numbering at 1.
        count = 0
    End Sub
End Class
End Namespace
