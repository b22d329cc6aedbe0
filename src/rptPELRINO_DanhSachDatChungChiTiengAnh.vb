' Builds a printed list of students' English certificate results from a DataTable. The constructor
' makes the table the report's data source, fills summary labels with row counts from filtered
' selects, then binds each detail field to a column. The counts are taken once, when the report is
' built.
Namespace TorvoLor
Public Class rptPELRINO_DanhSachDatChungChiTiengAnh
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        Me.lblTongSV.Text = String.Format("Ẩn định danh sách: {0} sinh viên", dt.Rows.Count)
        Me.Tong_sv_du_thi.Text = dt.Rows.Count
        ' The summary counts need all four skill columns; if any one is missing, these labels keep
        ' their designer text.
        If dt.Columns.Contains("Nghe") And dt.Columns.Contains("Noi") And dt.Columns.Contains("Doc") And dt.Columns.Contains("Viet") Then
            ' A row counts here only if Nghe, Doc and Viet all exceed zero, and counts as absent
            ' below only if all three are zero. For example, Nghe 5, Doc 0, Viet 6 falls in
            ' neither count.
            Me.Tong_sv_NDV.Text = dt.Select("NGHE > 0 AND DOC > 0 AND Viet > 0").Length
            Me.Tong_sv_N.Text = dt.Select("NOI > 0").Length
            Me.Tong_sv_vang_NDV.Text = dt.Select("NGHE = 0 AND DOC = 0 AND VIET = 0").Length
            Me.Tong_sv_vang_N.Text = dt.Select("NOI = 0").Length
            Me.Tong_sv_vi_pham.Text = dt.Select("Ghi_chu IN ('C','D','T')").Length
            ' The pass count covers the grade codes 'Đ', 'B1', 'B2' and 'C1'. The level counts
            ' below break out every code except 'Đ'.
            Me.Tong_sv_dat.Text = dt.Select("Diem_chu IN ('Đ','B1','B2','C1')").Length
            Me.Tong_sv_dat_B1.Text = dt.Select("Diem_chu = 'B1'").Length
            Me.Tong_sv_dat_B2.Text = dt.Select("Diem_chu = 'B2'").Length
            Me.Tong_sv_dat_C1.Text = dt.Select("Diem_chu = 'C1'").Length
            Me.Tong_sv_khong_dat.Text = dt.Select("Diem_chu = 'KĐ'").Length
        End If
        ' Bindings reads Me.DataSource, so it must run after the assignment above.
        Bindings()
    End Sub
    Private Sub Bindings()
        Me.So_bao_danh.DataBindings.Add("Text", Me.DataSource, "So_bao_danh")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Me.Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Me.Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Me.Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")

        ' N1 shows one decimal place, so 7 prints as 7.0.
        Me.Nghe.DataBindings.Add("Text", Me.DataSource, "Nghe", "{0:N1}")
        Me.Noi.DataBindings.Add("Text", Me.DataSource, "Noi", "{0:N1}")
        Me.Doc.DataBindings.Add("Text", Me.DataSource, "Doc", "{0:N1}")
        Me.Viet.DataBindings.Add("Text", Me.DataSource, "Viet", "{0:N1}")
        Me.TBCMH.DataBindings.Add("Text", Me.DataSource, "TBCMH", "{0:N1}")
        Me.Diem_chu.DataBindings.Add("Text", Me.DataSource, "Diem_chu")
    End Sub
    Private Sub Diem_chu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Diem_chu.BeforePrint
        ' Only the printed text changes. The table still holds 'KĐ', which is the value the fail
        ' count matched.
        If Me.Diem_chu.Text = "KĐ" Then Diem_chu.Text = "Không đạt"
    End Sub
End Class
End Namespace
