' Prints a confirmation of a training program as a DevExpress report built from a DataTable. The
' constructor fills the header labels from ReportModel, makes the table the data source and binds
' each label to a column. As each row prints, the five numeric cell labels add their text to
' running totals. The group footer then writes those totals out. The totals are cleared in the
' report-level BeforePrint.
Imports DevExpress.XtraPrinting

Namespace TorvoLor
Public Class rptIXLAVIO_GiayXacNhanCTDT
    Dim count As Integer = 0
    ''' <summary>
    ''' Running totals for the credit and period columns. They are Integer, so any fractional text
    ''' added to them is rounded to a whole number when stored.
    ''' </summary>
    Dim sum_so_tc, sum_so_tiet_lt, sum_so_tiet_th_truong, sum_so_tiet_th_bv, sum_so_tiet_tong As Integer


    Public Sub New(ByVal dt As DataTable, ByVal mo_ta As String)
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki3
        ' Binding reads Me.DataSource, so it must run after this assignment.
        Me.DataSource = dt
        Me.Noi_dung_ctdt.Text = mo_ta
        Binding()
    End Sub


    Private Sub Binding()
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh")
        Me.Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Me.Lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Me.Bac_dao_tao.DataBindings.Add("Text", Me.DataSource, "Bac_dao_tao")
        Me.He_dao_tao.DataBindings.Add("Text", Me.DataSource, "He_dao_tao")
        Me.Nganh_dao_tao.DataBindings.Add("Text", Me.DataSource, "Nganh_dao_tao")
        Me.Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")

        ' Per-row subject fields. The five numeric ones also feed the totals through their own
        ' BeforePrint handlers below.
        Me.Ten_mon_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        Me.So_tc.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh")
        Me.So_tiet_ly_thuyet.DataBindings.Add("Text", Me.DataSource, "Ly_thuyet")
        Me.So_tiet_th_truong.DataBindings.Add("Text", Me.DataSource, "Thuc_Hanh_Tai_truong")
        Me.So_tiet_th_bv.DataBindings.Add("Text", Me.DataSource, "Thuc_Hanh_Benh_Vien")
        Me.So_tiet_th_tong.DataBindings.Add("Text", Me.DataSource, "Tong_so_tiet")


    End Sub
    ''' <summary>
    ''' The totals are cleared only here, when the report starts printing, and not per group. Each
    ''' footer therefore shows sums over every row printed since then.
    ''' </summary>
    Private Sub rptIXLAVIO_GiayXacNhanCTDT_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint

        count += 1
        sum_so_tc = 0
        sum_so_tiet_lt = 0
        sum_so_tiet_th_bv = 0
        sum_so_tiet_th_truong = 0
        sum_so_tiet_tong = 0
    End Sub
    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
    End Sub

    ''' <summary>
    ''' Shows the totals gathered by the cell handlers. For example, credit cells 3, blank and 2
    ''' give 5, because the blank fails IsNumeric and is skipped.
    ''' </summary>
    Private Sub GroupFooter1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        Me.So_tc_group.Text = sum_so_tc
        Me.So_tiet_lt_group.Text = sum_so_tiet_lt
        Me.So_tiet_th_bc_group.Text = sum_so_tiet_th_bv
        Me.So_tiet_th_truong_group.Text = sum_so_tiet_th_truong
        Me.Tong_group.Text = sum_so_tiet_tong
    End Sub
    ''' <summary>
    ''' Reads the bound text as the label prints. Empty or non-numeric text is skipped, and numeric
    ''' text is added through implicit string-to-number conversion.
    ''' </summary>
    Private Sub So_tc_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_tc.BeforePrint

        If IsNumeric(Me.So_tc.Text) Then
            sum_so_tc += Me.So_tc.Text
        End If

    End Sub
    Private Sub So_tiet_ly_thuyet_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_tiet_ly_thuyet.BeforePrint
        If IsNumeric(Me.So_tiet_ly_thuyet.Text) Then
            sum_so_tiet_lt += Me.So_tiet_ly_thuyet.Text
        End If
    End Sub
    Private Sub So_tiet_th_truong_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_tiet_th_truong.BeforePrint
        If IsNumeric(Me.So_tiet_th_truong.Text) Then
            sum_so_tiet_th_truong += Me.So_tiet_th_truong.Text
        End If
    End Sub
    Private Sub So_tiet_th_bv_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_tiet_th_bv.BeforePrint
        If IsNumeric(Me.So_tiet_th_bv.Text) Then
            sum_so_tiet_th_bv += Me.So_tiet_th_bv.Text
        End If
    End Sub
    ''' <summary>
    ''' Sums the printed total-period column itself rather than adding the other three period totals
    ''' together.
    ''' </summary>
    Private Sub So_tiet_th_tong_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_tiet_th_tong.BeforePrint
        If IsNumeric(Me.So_tiet_th_tong.Text) Then
            sum_so_tiet_tong += Me.So_tiet_th_tong.Text
        End If
    End Sub


End Class
End Namespace
