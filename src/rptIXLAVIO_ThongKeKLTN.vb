' Builds a DevExpress report over the rows of a given DataTable, with header and signer text taken
' from ReportModel and a signing-place line carrying the current date. The constructor sets the
' table as DataSource and then binds each cell to a named column. The field count is shared by two
' print handlers: the report's BeforePrint resets it, and the STT cell's BeforePrint raises it per
' row.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptIXLAVIO_ThongKeKLTN
    ''' <summary>
    ''' Counter behind the STT row numbers, starting at 0 so the first row shows 1.
    ''' </summary>
    Dim count As Integer = 0
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' Binding passes DataSource to every binding, so this assignment must come before the
        ' call.
        Me.DataSource = dt
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        ' Day and month are not zero-padded, so day 5 of month 3 reads "ngày 5 tháng 3".
        Noi_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year.ToString
        Binding()
    End Sub

    Private Sub Binding()
        MaSV.DataBindings.Add("Text", DataSource, "Ma_sv")
        HoTen.DataBindings.Add("Text", DataSource, "Ho_ten")
        Lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        TenDeTai.DataBindings.Add("Text", DataSource, "Ten_de_tai")
        GVHD.DataBindings.Add("Text", DataSource, "Ho_ten_GV")
        DiaDiem.DataBindings.Add("Text", DataSource, "Ten_co_so")
        KhoaPhong.DataBindings.Add("Text", DataSource, "So_phong")
        ThoiGian.DataBindings.Add("Text", DataSource, "ThoiGian")
        ChuTich.DataBindings.Add("Text", DataSource, "Chu_tich")
        PB1.DataBindings.Add("Text", DataSource, "PB1")
        PB2.DataBindings.Add("Text", DataSource, "PB2")
        TK1.DataBindings.Add("Text", DataSource, "TK1")
        TK2.DataBindings.Add("Text", DataSource, "TK2")
    End Sub

    Private Sub rptIXLAVIO_ThongKeKLTN_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Resetting here makes numbering restart at 1 on every rebuild.
        count = 0
    End Sub

    ''' <summary>
    ''' Replaces STT's text with a running number that starts over with each document build.
    ''' </summary>
    Private Sub STT_BeforePrint_1(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles STT.BeforePrint
        count += 1
        STT.Text = count.ToString
    End Sub
End Class
End Namespace
