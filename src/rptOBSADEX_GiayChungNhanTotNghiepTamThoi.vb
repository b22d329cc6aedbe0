Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptOBSADEX_GiayChungNhanTotNghiepTamThoi

    Private mTieu_de_truong As String

    Sub New(ByVal dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki(EnumNConst.ChucNang.XetTotNghiep)
        ' Only the first row's decision date is used, and it sets the signing date on every
        ' certificate. An empty table or a non-date value keeps the default from ReportModel.
        If dt.Rows.Count > 0 AndAlso IsDate(dt.Rows(0)("Ngay_QD")) Then
            Dim strngayqd As Date = CDate(dt.Rows(0)("Ngay_QD"))
            ' Day and month are not zero-padded: 5 May 2023 gives "ngày 5 tháng 5 năm 2023".
            Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & strngayqd.Day & " tháng " & strngayqd.Month & " năm " & strngayqd.Year
        End If
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        DataSource = dt
        ' Binding reads DataSource, so DataSource must be assigned first.
        Binding()
    End Sub

    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
    End Sub

    Private Sub Ngay_sinh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ngay_sinh.BeforePrint
        ' A missing or non-date value blanks the label.
        If IsDate(Me.Report.GetCurrentColumnValue("Ngay_sinh")) Then
            Dim dtmp_Ngay_sinh As Date = CDate(Me.Report.GetCurrentColumnValue("Ngay_sinh"))
            Ngay_sinh.Text = dtmp_Ngay_sinh.ToString("dd") & "/" & dtmp_Ngay_sinh.Month.ToString(IIf(dtmp_Ngay_sinh.Month <= 2, "D2", "")) & "/" & dtmp_Ngay_sinh.ToString("yyyy")
        Else
            Ngay_sinh.Text = ""
        End If
    End Sub

End Class
End Namespace
