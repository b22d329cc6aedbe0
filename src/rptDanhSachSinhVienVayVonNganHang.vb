' Lays out a DevExpress report of students with bank loans, binding each label's text to a column
' of the report's DataSource and numbering the rows. The report's BeforePrint resets the counter,
' then each STT print adds one, so rows read 1, 2, 3.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptDanhSachSinhVienVayVonNganHang
    ''' <summary>
    ''' Row counter shared by both BeforePrint handlers.
    ''' </summary>
    Dim numOrder As Integer = 0
    Public Sub New(Optional ByVal dv As DataView = Nothing, Optional ByVal tieu_de As String = "")
        InitializeComponent()
    End Sub
    Public Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' Shows the loan date as day/month/year, e.g. 05/03/2021.
        Ngay_vay.DataBindings.Add("Text", DataSource, "Ngay_vay", "{0:dd/MM/yyyy}")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        ' The CCCD label takes its text from the CMND column.
        CCCD.DataBindings.Add("Text", DataSource, "CMND")
        So_tien.DataBindings.Add("Text", DataSource, "So_tien")
        Ten_to_chuc.DataBindings.Add("Text", DataSource, "Ten_ngan_hang")
        Dia_chi.DataBindings.Add("Text", DataSource, "Dia_chi_tt")
        Thoi_han_vay.DataBindings.Add("Text", DataSource, "Thoi_han_vay")
        ' A fixed text, the same on every row.
        Tinh_trang_vay.Text = "Có"
    End Sub

    Private Sub rptDanhSachSinhVienVayVonNganHang_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Resetting here makes a reprint start again from 1.
        numOrder = 0
    End Sub

    Private Sub STT_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles STT.BeforePrint
        numOrder = numOrder + 1
        STT.Text = CStr(numOrder)
    End Sub
End Class
End Namespace
