' Prints a master's diploma supplement from the rows of dt. The constructor builds the signing
' place and date caption, optionally takes a score row height from the first row of dtBaoCao, and
' copies header and signer texts from ReportModel. It then sets dt as the data source and binds
' each field to a column. BeforePrint handlers adjust printed values: notes other than "CD" or "R"
' are blanked, the training duration gets " năm" appended, and the detail table turns bold when
' sttNhom exceeds 1.
Namespace TorvoLor
Public Class rptPriteLix_PhuLucVanBang_ThacSi
    Dim sttNhom As Integer = 0
    Dim mHeightRowDiem As Double = 0
    Public Sub New(dt As DataTable, dtBaoCao As DataTable)
        InitializeComponent()
        ' Today's date is the default. Months 1 and 2 use "D2" and others print plainly, so
        ' January gives "01", March "3" and December "12".
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & DateTime.Now.ToString("dd") & " tháng " & Now.Month.ToString(IIf(Now.Month <= 2, "D2", "")) & " năm " & DateTime.Now.ToString("yyyy")
        If (dtBaoCao IsNot Nothing AndAlso dtBaoCao.Rows.Count > 0) Then
            ' A parseable Ngay_in in the first report row replaces today's date with the same
            ' formatting.
            If (IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString)) Then
                Dim dDay As Date = CDate(dtBaoCao.Rows(0)("Ngay_in").ToString)
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & dDay.ToString("dd") & " tháng " & dDay.Month.ToString(IIf(dDay.Month <= 2, "D2", "")) & " năm " & dDay.ToString("yyyy")
            End If
            ' The height applies only when the value is non-empty and positive. The table and the
            ' Detail band both get it, so every row keeps that height.
            If (dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0) Then
                mHeightRowDiem = CDbl(dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString())
                TableDetail.HeightF = mHeightRowDiem
                Detail.HeightF = mHeightRowDiem
            End If
        End If
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' This must precede Binding, which reads Me.DataSource for every binding.
        Me.DataSource = dt
        Binding()
    End Sub

    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        ThoiGianDaoTao.DataBindings.Add("Text", Me.DataSource, "ThoiGianDaoTao")
        Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Ngay_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        ' The graduation date label shows the Ngay_QD column.
        Ngay_tot_nghiep.DataBindings.Add("Text", Me.DataSource, "Ngay_QD", "{0:dd/MM/yyyy}")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", Me.DataSource, "Ngon_ngu_dao_tao")
        So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")
        Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")
        ' Scores use two decimals, while the subject average and thesis score use one.
        DiemSo_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemSo_CaoNhat", "{0:n2}")
        TBCMH_CaoNhat.DataBindings.Add("Text", Me.DataSource, "TBCMH_CaoNhat", "{0:n1}")
        DiemChu_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemChu_CaoNhat")
        Ghi_chu_cao_nhat.DataBindings.Add("Text", Me.DataSource, "Ghi_chu_cao_nhat")
        So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
        TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        Diem_chu_TBCHT.DataBindings.Add("Text", Me.DataSource, "Diem_chu_TBCHT")
        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Diem_luan_van.DataBindings.Add("Text", Me.DataSource, "Diem_luan_van", "{0:n1}")
    End Sub

    Private Sub XrTable3_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TableDetail.BeforePrint
        If (sttNhom > 1) Then
            TableDetail.Font = New System.Drawing.Font("Times New Roman", 11, System.Drawing.FontStyle.Bold)
        End If
    End Sub

    Private Sub Ghi_chu_cao_nhat_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ghi_chu_cao_nhat.BeforePrint
        ' Only the exact notes "CD" and "R" stay visible.
        If (Ghi_chu_cao_nhat.Text <> "CD") And (Ghi_chu_cao_nhat.Text <> "R") Then
            Ghi_chu_cao_nhat.Text = ""
        End If
    End Sub

    Private Sub ThoiGianDaoTao_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ThoiGianDaoTao.BeforePrint
        ' A value of "2" prints as "2 năm".
        ThoiGianDaoTao.Text = ThoiGianDaoTao.Text & " năm"
    End Sub
End Class
End Namespace
