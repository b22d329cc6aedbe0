' Fills a printed report whose header and signature text come from ReportModel and whose fields
' are bound to columns of the supplied DataTable. The constructor must assign DataSource before
' calling Binding, because every binding is created against that DataSource. BeforePrint handlers
' then rewrite each control's bound text just before it is drawn.
Namespace TorvoLor
Public Class rptPELRINO_PhuLucVanBang_ThacSi
    Sub New(dt As DataTable)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Ngay_ky.Text = ReportModel.Tieu_de_ngay_ki()
        ' Binding() reads DataSource, so this assignment has to come first.
        Me.DataSource = dt
        Binding()
    End Sub

    Private Sub Binding()
        Ten_dinh_huong_dt.DataBindings.Add("Text", DataSource, "Ten_dinh_huong_dt")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")

        ' This is literal text naming two columns in brackets, not a DataBindings entry like the
        ' others.
        Nien_khoa.Text = "[Khoa_hoc] ([Nien_khoa])"
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Ngay_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", DataSource, "Ngon_ngu_dao_tao")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")
        ' N2 shows two decimal places, so 7.456 prints as 7.46, with the separator set by the
        ' current culture.
        TBCTL10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:N2}")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        Ten_de_tai.DataBindings.Add("Text", DataSource, "Ten_luan_van")
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        Ky_hieu.DataBindings.Add("Text", DataSource, "Ky_hieu")
        So_tin_chi.DataBindings.Add("Text", DataSource, "So_tin_chi")
        TBCMH_CaoNhat.DataBindings.Add("Text", DataSource, "TBCMH_CaoNhat", "{0:N1}")
        DiemSo_CaoNhat.DataBindings.Add("Text", DataSource, "DiemSo_CaoNhat")
        DiemChu_CaoNhat.DataBindings.Add("Text", DataSource, "DiemChu_CaoNhat")
    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        Dim ngoaiNguValue As String = Report.GetCurrentColumnValue("Ngoai_ngu").ToString()
        ' An empty column value falls back to a fixed pass text; either branch carries the same
        ' 5-credit note.
        If ngoaiNguValue <> "" Then
            Ngoai_ngu.Text = ngoaiNguValue & "  ( Tương đương 5TC )"
        Else
            Ngoai_ngu.Text = "Đạt ( Tương đương 5TC )"
        End If
    End Sub

    Private Sub Noi_sinh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Noi_sinh.BeforePrint
        ' Removes every occurrence of the prefix, so "Tỉnh Nam Định" prints as "Nam Định".
        Noi_sinh.Text = Noi_sinh.Text.Replace("Tỉnh ", "")
    End Sub

    Private Sub So_tin_chi_tl_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles So_tin_chi_tl.BeforePrint
        ' Non-numeric text is left as is; a numeric count gets 5 added, matching the 5 credits
        ' noted in the footer, so "55" prints as "60".
        If IsNumeric(So_tin_chi_tl.Text) Then
            So_tin_chi_tl.Text = CStr(CDbl(So_tin_chi_tl.Text) + 5)
        End If
    End Sub

    Private Sub Ten_de_tai_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ten_de_tai.BeforePrint
        Ten_de_tai.Text = "Đề tài luận văn: " & Ten_de_tai.Text
    End Sub

    Private Sub Ten_dinh_huong_dt_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ten_dinh_huong_dt.BeforePrint
        ' The whole bound value is lowercased and wrapped, so "ABC" prints as "(Theo abc)".
        Ten_dinh_huong_dt.Text = "(Theo " & Ten_dinh_huong_dt.Text.ToLower() & ")"
    End Sub
End Class
End Namespace
