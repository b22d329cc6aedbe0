' A DevExpress report that prints one line per data row with personal details, course scores and
' summary results. The constructor fills the header captions from ReportModel and takes the print
' date and detail-row height from the first row of dtBaoCao. It then sets dt as the data source
' and binds every control to its column. Detail rows are grouped by Mon_tot_nghiep, and a group
' counter kept across BeforePrint handlers switches the detail table to bold from the second group
' onward.
Namespace TorvoLor
Public Class rptPriteLix_PhuLucVanBang
    ''' <summary>
    ''' Counts group headers printed so far, so it is 1 during the first group and 2 during the
    ''' second.
    ''' </summary>
    Dim sttNhom As Integer = 0
    ''' <summary>
    ''' Stays 0 when dtBaoCao gives no positive height, and in that case the designer heights are
    ''' kept.
    ''' </summary>
    Dim mHeightRowDiem As Double = 0
    Sub New(dt As DataTable, dtBaoCao As DataTable)
        InitializeComponent()
        ' Today's date is the default signing date; months 1 and 2 use "D2", so January prints
        ' "01", while March prints "3".
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & Date.Now.ToString("dd") & " tháng " & Date.Now.Month.ToString(IIf(Date.Now.Month <= 2, "D2", "")) & " năm " & Date.Now.ToString("yyyy")
        If dtBaoCao IsNot Nothing AndAlso dtBaoCao.Rows.Count > 0 Then
            ' Ngay_in replaces today's date only when its text parses as a date.
            If IsDate(dtBaoCao.Rows(0).Item("Ngay_in").ToString) = True Then
                Dim ngayIn As Date = dtBaoCao.Rows(0).Item("Ngay_in").ToString
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & ngayIn.ToString("dd") & " tháng " & ngayIn.Month.ToString(IIf(ngayIn.Month <= 2, "D2", "")) & " năm " & ngayIn.ToString("yyyy")
            End If
            ' AndAlso skips the numeric comparison when the value is blank, and a DBNull value
            ' also gives "" through ToString.
            If dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0).Item("Chieu_cao_dong_diem_PLVB").ToString
                ' Both the table and the band get the height so that the detail rows match it.
                TableDetail.HeightF = mHeightRowDiem
                Detail.HeightF = mHeightRowDiem
            End If
        End If

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' Binding reads DataSource, so the data source must be assigned before Binding is called.
        Me.DataSource = dt
        Call Binding()
    End Sub
    Private Sub Binding()

        '-------------------------------
        ' Đổ dữ liệu
        '-------------------------------
        'Lấy dữ liệu chính
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        Ten_bac_hoc.DataBindings.Add("Text", DataSource, "Ten_bac_hoc")
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Ngay_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Ngay_tot_nghiep.DataBindings.Add("Text", DataSource, "Ngay_QD", "{0:dd/MM/yyyy}")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", DataSource, "Ngon_ngu_dao_tao")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
        ' The group header prints each time Mon_tot_nghiep changes value, which drives sttNhom.
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Mon_tot_nghiep"))
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        So_tin_chi.DataBindings.Add("Text", DataSource, "So_tin_chi")
        DiemSo_CaoNhat.DataBindings.Add("Text", DataSource, "DiemSo_CaoNhat", "{0:n2}")
        TBCMH_CaoNhat.DataBindings.Add("Text", DataSource, "TBCMH_CaoNhat", "{0:n1}")
        DiemChu_CaoNhat.DataBindings.Add("Text", DataSource, "DiemChu_CaoNhat")
        Ghi_chu_cao_nhat.DataBindings.Add("Text", DataSource, "Ghi_chu_cao_nhat")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        TBCHT10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
        TBCHT.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        Diem_chu_TBCHT.DataBindings.Add("Text", DataSource, "Diem_chu_TBCHT")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        Tong_diem_rl.DataBindings.Add("Text", DataSource, "Tong_diem_rl")
        Xep_loai_rl.DataBindings.Add("Text", DataSource, "Xep_loai_rl")
    End Sub

    Private Sub XrTable3_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TableDetail.BeforePrint
        ' The font is replaced and never reset, so every detail row stays bold from the second
        ' group onward.
        If sttNhom > 1 Then
            TableDetail.Font = New Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        End If
    End Sub
    Private Sub GroupHeader1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        sttNhom += 1
    End Sub

    Private Sub Ghi_chu_cao_nhat_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ghi_chu_cao_nhat.BeforePrint
        ' Only "CD" and "R" are kept; any other text, including blanks, prints as empty.
        If Ghi_chu_cao_nhat.Text <> "CD" And Ghi_chu_cao_nhat.Text <> "R" Then Ghi_chu_cao_nhat.Text = ""
    End Sub
End Class
End Namespace
