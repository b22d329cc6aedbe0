' Fills an English-language DevExpress report for a master's student from a single DataTable. The
' constructor stamps the signing line, sets the table as DataSource and only then calls Binding,
' because every binding there reads Me.DataSource. BeforePrint handlers rewrite the bound text
' just before each control renders. They wrap or prefix titles, reshape place of birth, add five
' credits to the total, and fill the foreign-language line in the footer.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptPELRINO_PhuLucVanBang_ThacSi_ENG
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        ' InvariantCulture keeps the month name in English whatever culture the machine uses.
        Ngay_ky.Text = "Riverdale, " & System.DateTime.Now.ToString("MMMM dd, yyyy", System.Globalization.CultureInfo.InvariantCulture)
        Me.DataSource = dt
        Binding()
    End Sub
    Private Sub Binding()
        Me.Ten_dinh_huong_dt_En.DataBindings.Add("Text", Me.DataSource, "Ten_dinh_huong_dt_En")
        Me.Ho_ten_en.DataBindings.Add("Text", Me.DataSource, "Ho_ten_en")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        ' This is plain text with bracketed column names rather than a DataBinding, so the report
        ' engine fills both fields at print time.
        Me.Nien_khoa.Text = "[Khoa_hoc] ([Nien_khoa])"
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh_En")
        Me.Gioi_tinh_en.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh_En")
        Me.Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Me.Ngay_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Me.So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        Me.TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:N2}")
        Me.So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        Me.Ten_de_tai.DataBindings.Add("Text", Me.DataSource, "Ten_luan_van_En")
        Me.Ten_mon_en.DataBindings.Add("Text", Me.DataSource, "Ten_tieng_anh")
        Me.Ky_hieu.DataBindings.Add("Text", Me.DataSource, "Ky_hieu")
        Me.So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")
        Me.TBCMH_CaoNhat.DataBindings.Add("Text", Me.DataSource, "TBCMH_CaoNhat", "{0:N1}")

        Me.DiemSo_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemSo_CaoNhat")
        Me.DiemChu_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemChu_CaoNhat")
    End Sub

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        Dim strDiemNgoaiNgu As String
        ' A DBNull value gives "" here, so the fallback "Pass" text is printed.
        strDiemNgoaiNgu = Me.Report.GetCurrentColumnValue("Ngoai_ngu").ToString()
        If strDiemNgoaiNgu <> "" Then
            Ngoai_ngu.Text = CStr(strDiemNgoaiNgu & "  (equal to 5 credits)")
        Else : Ngoai_ngu.Text = CStr("Pass (equivalent to 5 credits)")
        End If
    End Sub
    Private Sub Noi_sinh_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Noi_sinh.BeforePrint
        If Noi_sinh.Text <> "" Then
            ' Every occurrence of "Tỉnh " is removed, not only a leading one.
            Noi_sinh.Text = Noi_sinh.Text.Replace("Tỉnh ", "")
            Noi_sinh.Text = ReportModel.ChuyenSangKhongDau(Noi_sinh.Text)
        Else : Noi_sinh.Text = ""
        End If
    End Sub
    Private Sub So_tin_chi_tl_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles So_tin_chi_tl.BeforePrint
        If IsNumeric(So_tin_chi_tl.Text) Then
            ' With late binding, VB adds numerically: "40" + 5 gives 45. The five matches the
            ' credits the footer gives for the foreign language.
            So_tin_chi_tl.Text = So_tin_chi_tl.Text + 5
        End If
    End Sub
    Private Sub Ten_de_tai_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Ten_de_tai.BeforePrint
        Ten_de_tai.Text = "Title of Master thesis: " & Ten_de_tai.Text
    End Sub

    Private Sub Ten_dinh_huong_dt_En_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Ten_dinh_huong_dt_En.BeforePrint
        Ten_dinh_huong_dt_En.Text = "(" & Ten_dinh_huong_dt_En.Text & ")"
    End Sub
End Class
End Namespace
