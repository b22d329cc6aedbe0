' Builds a DevExpress report that lists people, printing a name, birth date, birthplace, gender,
' ethnicity, workplace and note on each row, plus a running row number. The constructor fills the
' heading labels. The caller then sets DataSource and calls binding to attach the columns.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace TorvoLor
Public Class rpt_DanhSachLopBoiDuong
    Dim subdata As DataView
    Public ID_sv As String
    Public Sub SetupDatasource(ByVal dv As DataView)
        subdata = dv
    End Sub
    Private countRow As Integer = 0

    Public Sub New(ByVal Tieu_de_ten_bo As String, ByVal Tieu_de_ten_truong As String,
                   ByVal Tieu_de_chuc_danh1 As String, ByVal Tieu_de_chuc_danh2 As String, ByVal Tieu_de_chuc_danh3 As String,
                   ByVal Tieu_de_nguoi_ky1 As String, ByVal Tieu_de_nguoi_ky2 As String, ByVal Tieu_de_nguoi_ky3 As String,
                   Tieu_de_noi_ky As String,
                   dtSource As DataView, Optional Tieu_de1 As String = "", Optional Tieu_de2 As String = "",
                   Optional Tieu_de3 As String = "", Optional Tieu_de4 As String = "")

        InitializeComponent()
        ' Omitted headings default to empty strings, so their labels print blank.
        Tieu_de_1.Text = Tieu_de1
        Tieu_de_2.Text = Tieu_de2
        Tieu_de_3.Text = Tieu_de3

    End Sub
    Public Sub binding()
        ' Each binding reads from the report's current DataSource, so DataSource must be assigned
        ' before this method is called.
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The format string prints a birth date of 5 March 1990 as 05/03/1990.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        Don_vi_cong_tac.DataBindings.Add("Text", DataSource, "Don_vi_cong_tac")
        Ghi_chu.DataBindings.Add("Text", DataSource, "Ghi_chu")
    End Sub

    Private Sub rpt_DanhSachLopBoiDuong_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Without this reset, a second render would continue numbering from the previous render's
        ' last row.
        countRow = 0
    End Sub

    ''' <summary>
    ''' Row number follows print order; countRow returns to 0 each time the report is rendered.
    ''' </summary>
    Private Sub STT_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles STT.BeforePrint
        ' The increment comes before the assignment, so the first printed row shows 1.
        countRow += 1
        STT.Text = countRow
    End Sub

End Class
End Namespace
