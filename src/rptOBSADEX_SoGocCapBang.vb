' Report that prints one line per graduate from the given table. The constructor fills the heading
' and signer labels from ReportModel, builds the decision line from the first row, and then binds
' each field to the table's columns. DataSource must be set before Binding runs, because Binding
' passes it to every binding. The BeforePrint handlers reshape the birthplace and birth date of
' each row as it prints.
Namespace TorvoLor
Public Class rptOBSADEX_SoGocCapBang
    Sub New(dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()
        Me.DataSource = dt

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4

        If dt.Rows.Count > 0 Then
            ' Only the first row is read, so every row is treated as sharing one decision. If
            ' Ngay_QD there is not a date, the label keeps its designer text.
            If (IsDate(dt.Rows(0)("Ngay_QD").ToString)) Then
                lblQuyetDinhTotNghiep.Text = String.Format("Quyết định công nhận tốt nghiệp số {0} {1} của Giám đốc Trường Mẫu", dt.Rows(0)("So_QD").ToString, ReportModel.GetReportDateChuan(CDate(dt.Rows(0)("Ngay_QD").ToString)))
            End If


        End If

        Binding()
    End Sub

    Private Sub Binding()

        Loai_dao_dao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Huyen_Tinh_NS.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        Quoc_tich.DataBindings.Add("Text", DataSource, "Quoc_tich")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        ' Only the year of Ngay_xet is shown.
        Nam_tot_nghiep.DataBindings.Add("Text", DataSource, "Ngay_xet", "{0:yyyy}")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
    End Sub
    Private Sub Huyen_Tinh_NS_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Huyen_Tinh_NS.BeforePrint
        ' Each occurrence is removed, not just a leading one, so "Huyện A, Tỉnh B" prints as
        ' "Huyện A, B".
        Huyen_Tinh_NS.Text = Huyen_Tinh_NS.Text.Replace("Tỉnh ", "")
        Huyen_Tinh_NS.Text = Huyen_Tinh_NS.Text.Replace("Thành phố ", "")
    End Sub

    Private Sub Ngay_sinh_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Ngay_sinh.BeforePrint
        If IsDate(Report.GetCurrentColumnValue("Ngay_sinh")) Then
            Dim Ngay_sinh_temp As Date = Report.GetCurrentColumnValue("Ngay_sinh")
            ' Only January and February are padded to two digits. For example, 5 Feb 2001 prints
            ' as 05/02/2001, while 5 Mar 2001 prints as 05/3/2001.
            Ngay_sinh.Text = Ngay_sinh_temp.ToString("dd") & "/" & Ngay_sinh_temp.Month.ToString(IIf(Ngay_sinh_temp.Month <= 2, "D2", "")) & "/" & Ngay_sinh_temp.ToString("yyyy")
        Else
            Ngay_sinh.Text = ""
        End If
    End Sub

End Class
End Namespace
