' Prints a list of students from a DataTable, one row per student. The constructor sets the table
' as the report's data source and fills summary labels with counts of matching rows. It then binds
' each detail cell to a column. Just before each grade cell prints, the short pass/fail code is
' replaced by its full wording.
Imports System.Drawing.Printing
Namespace TorvoLor
Public Class rptPELRINO_DanhSachDatChungChiTinHoc
    Private mTong_sv_TH As Integer = 0
    Private mTong_sv_vang_TH As Integer = 0
    Private mTong_sv_LT As Integer = 0
    Private mTong_sv_vang_LT As Integer = 0
    Private mTong_sv_vi_pham As Integer = 0
    Private mTong_sv_dat As Integer = 0
    Private mTong_sv_khong_dat As Integer = 0
    Private mDiemQuyDoi As DataTable
    Public Sub New(ByVal dt As DataTable, ByVal DiemQuyDoi As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        lblTongSV.Text = String.Format("Ẩn định danh sách: {0} sinh viên", dt.Rows.Count)
        Tong_sv_du_thi.Text = dt.Rows.Count
        ' The counts are filled only when both LT and TH columns exist. Otherwise those labels
        ' keep their designer text.
        If dt.Columns.Contains("LT") And dt.Columns.Contains("TH") Then
            ' Each count is the number of rows that match a DataTable.Select filter. For example,
            ' TH values 5, 0 and 7 give 2 here and 1 on the next line. A null TH matches neither
            ' filter.
            Tong_sv_TH.Text = dt.Select("TH > 0").Length
            Tong_sv_vang_TH.Text = dt.Select("TH = 0").Length
            Tong_sv_LT.Text = dt.Select("LT > 0").Length
            Tong_sv_vang_LT.Text = dt.Select("LT = 0").Length
            ' These filters also need Ghi_chu and Diem_chu columns, because Select throws when a
            ' filter names a missing column.
            Tong_sv_vi_pham.Text = dt.Select("Ghi_chu IN ('C','D','T')").Length
            Tong_sv_dat.Text = dt.Select("Diem_chu = 'Đ'").Length
            Tong_sv_khong_dat.Text = dt.Select("Diem_chu = 'KĐ'").Length
        End If
        mDiemQuyDoi = DiemQuyDoi
        ' This call must come after DataSource is assigned, since every binding reads
        ' Me.DataSource.
        Bindings()
    End Sub
    Private Sub Bindings()
        So_bao_danh.DataBindings.Add("Text", Me.DataSource, "So_bao_danh")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        LT.DataBindings.Add("Text", Me.DataSource, "LT", "{0:N1}")
        TH.DataBindings.Add("Text", Me.DataSource, "TH", "{0:N1}")
        Diem_chu.DataBindings.Add("Text", Me.DataSource, "Diem_chu")
    End Sub
    ''' <summary>
    ''' This runs for each row before it prints. Any text other than the two codes prints unchanged.
    ''' </summary>
    Private Sub Diem_chu_BeforePrint(sender As Object, e As PrintEventArgs) Handles Diem_chu.BeforePrint
        If Diem_chu.Text = "Đ" Then
            Diem_chu.Text = "Đạt"
        ElseIf Diem_chu.Text = "KĐ" Then
            Diem_chu.Text = "Không đạt"
        End If
    End Sub
End Class
End Namespace
