' Builds a printable list of students under academic-results warning from a prepared DataTable,
' putting the semester and school year into the title and two column headers. Rows are grouped by
' XepHang_Nam_DaoTao, and each detail label is bound to the column of the same name. At print
' time, each group heading is rewritten into a numbered line using an instance counter that the
' report-level BeforePrint resets.
Namespace TorvoLor
Public Class rptNORDANOR_DanhSachCanhBao
    Dim mSTTGroup As Integer = 0

    Public Sub New(dt As DataTable, Hoc_ky As Integer, Nam_hoc As String)
        InitializeComponent()
        Me.DataSource = dt
        Tieu_de.Text = "DANH SÁCH SINH VIÊN THUỘC DIỆN CẢNH BÁO KẾT QUẢ HỌC TẬP" & vbCrLf & "HỌC KỲ " & Hoc_ky & " NĂM HỌC " & Nam_hoc
        headerTBCHT_Ky.Text = "TBC HK " & Hoc_ky & " năm học " & Nam_hoc & " (Thang điểm 4)"
        headerSo_TC_No_Ky.Text = "Tổng số TC nợ  của kỳ " & Hoc_ky & " " & Nam_hoc & " > 50% khối lượng đã đăng ký trong kỳ " & Hoc_ky & " " & Nam_hoc
        ' The total is read from dt once, in the constructor, so 37 rows gives "(Danh sách này có
        ' 37 sinh viên)".
        Tong_sinh_vien.Text = "(Danh sách này có " & dt.Rows.Count & " sinh viên)"
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("XepHang_Nam_DaoTao"))
        XepHang_Nam_DaoTao.DataBindings.Add("Text", Me.DataSource, "XepHang_Nam_DaoTao")
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        TBCHT_Ky.DataBindings.Add("Text", Me.DataSource, "TBCHT_Ky")
        TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCTL")
        So_TC_No_Ky.DataBindings.Add("Text", Me.DataSource, "So_TC_No_Ky")
        So_TC_No.DataBindings.Add("Text", Me.DataSource, "So_TC_No")
        Muc_canh_bao.DataBindings.Add("Text", Me.DataSource, "Muc_canh_bao")
    End Sub

    Private Sub rptNORDANOR_DanhSachCanhBao_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Me.BeforePrint
        mSTTGroup = 0
    End Sub

    Private Sub XepHang_Nam_DaoTao_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles XepHang_Nam_DaoTao.BeforePrint
        ' The counter belongs to the instance and is reset before each rendering, so every output
        ' numbers its groups from 1.
        mSTTGroup += 1
        ' Text already holds the bound value here, so a value of 2 in the first group prints "1.
        ' Sinh viên năm thứ 2".
        XepHang_Nam_DaoTao.Text = mSTTGroup & ". Sinh viên năm thứ " & XepHang_Nam_DaoTao.Text
    End Sub
End Class
End Namespace
