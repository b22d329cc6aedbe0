' Builds a DevExpress student list report from a DataTable. The constructor attaches the table,
' fills heading and signature labels from ReportModel, writes the row total, and then calls
' Binding. Binding groups rows by Khoa_hoc and then by ID_khoa and binds controls to columns. Two
' BeforePrint handlers then rewrite headings from the current row's values as each one prints.
Namespace TorvoLor
Public Class rptLANNERIA_DanhSachSinhVienNoChungChi
    ''' <summary>
    ''' The table must be assigned to DataSource before Binding runs, because every binding reads
    ''' Me.DataSource.
    ''' </summary>
    Public Sub New(dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        ' The count covers all rows in the table, not one group, so an empty table prints "có 0
        ' sinh viên".
        Tong_sv.Text = "Danh sách này có " & dt.Rows.Count & " sinh viên"
        Binding()
    End Sub

    Private Sub Binding()
        ' Rows are grouped by Khoa_hoc in GroupHeader2 and by ID_khoa in GroupHeader1.
        Me.GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Khoa_hoc"))
        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("ID_khoa"))
        ' This placeholder text is replaced in Tieu_de_2_BeforePrint with the actual Khoa_hoc
        ' value.
        Tieu_de_2.Text = "Danh sách sinh vien khóa tuyển sinh [Khoa_hoc] chưa hoàn thành các chuẩn đầu ra và chứng chỉ GDTC + GDQP"
        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")

        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Thieu_tin_chi.DataBindings.Add("Text", Me.DataSource, "Thieu_tin_chi")
        Thieu_chung_chi_the_chat.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_the_chat")
        Thieu_chung_chi_quoc_phong.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_quoc_phong")
        Thieu_chung_chi_ngoai_ngu1.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_ngoai_ngu1")
        Thieu_chung_chi_ngoai_ngu2.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_ngoai_ngu2")
        Thieu_chung_chi_tin_hoc.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_tin_hoc")
        Thieu_chung_chi_ngoai_ngu.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_ngoai_ngu")

        ' The z-prefixed controls bind the same columns as the controls above, so both sets show
        ' identical values per row.
        zThieu_tin_chi.DataBindings.Add("Text", Me.DataSource, "Thieu_tin_chi")
        zThieu_chung_chi_the_chat.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_the_chat")
        zThieu_chung_chi_quoc_phong.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_quoc_phong")
        zThieu_chung_chi_ngoai_ngu1.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_ngoai_ngu1")
        zThieu_chung_chi_ngoai_ngu2.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_ngoai_ngu2")
        zThieu_chung_chi_tin_hoc.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_tin_hoc")
        zThieu_chung_chi_ngoai_ngu.DataBindings.Add("Text", Me.DataSource, "Thieu_chung_chi_ngoai_ngu")
    End Sub

    Private Sub Tieu_de_2_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Tieu_de_2.BeforePrint
        ' Reads Khoa_hoc from the row being printed, so each group gets its own heading.
        Tieu_de_2.Text = "Danh sách sinh viên khóa tuyển sinh " & Report.GetCurrentColumnValue("Khoa_hoc") & " chưa hoàn thành các chuẩn đầu ra và chứng chỉ GDTC + GDQP"
    End Sub

    Private Sub Tieu_de3_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Tieu_de3.BeforePrint
        ' A DBNull Ngay_xet becomes an empty string, and the heading is then left as designed.
        Dim ngay_xet As String = If(IsDBNull(Report.GetCurrentColumnValue("Ngay_xet")), "", CStr(Report.GetCurrentColumnValue("Ngay_xet")))
        If ngay_xet <> "" Then
            ' Only month and year are shown, with a two-digit month, so June prints as 06.
            Tieu_de3.Text = "DANH SÁCH SV CÒN NỢ CĐR NGOẠI NGỮ (XÉT TỐT NGHIỆP ĐỢT THÁNG " & CDate(ngay_xet).ToString("MM") & "/" & CDate(ngay_xet).ToString("yyyy") & ")"
        End If
    End Sub

End Class
End Namespace
