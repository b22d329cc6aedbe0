Namespace TorvoLor
Public Class rptBELTAREXThongKeQuyMo
    '1.Khai báo các biến 
    Dim count As Integer = 0
    Dim TongSV As Integer = 0
    ''' <summary>
    ''' Binding reads Me.DataSource, so the table must be assigned before it is called; the signing
    ''' date is taken from the clock once, when the report is built.
    ''' </summary>
    Sub New(ByVal dt As DataTable)

        InitializeComponent()

        '2.Khai báo thông tin tiêu đề
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        ' Header texts are copied once here, so later changes to ReportModel do not reach an
        ' existing report.
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        '3.datasource
        Me.DataSource = dt

        '4.Khai báo thông tin ngày ký
        Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString() & " tháng " & Date.Now.Month.ToString() & " năm " & Date.Now.Year.ToString()

        '5.binding
        Call Binding()
    End Sub

    ''' <summary>
    ''' Each control's Text is bound by column name to the DataTable, so every listed column must
    ''' exist in it.
    ''' </summary>
    Private Sub Binding()
        Trinh_do.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Loai_dt.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        SLSVTaiCSDT.DataBindings.Add("Text", Me.DataSource, "So_luong_sv")
        SLSVNuCSDT.DataBindings.Add("Text", Me.DataSource, "So_luong_sv_nu")
        SLSVChoTN.DataBindings.Add("Text", Me.DataSource, "So_luong_sv_cho_TN")
        SLSVNgoaiCSDT.DataBindings.Add("Text", Me.DataSource, "So_luong_sv_ngoai_csdt")
        SLSVNuNgoaiCSDT.DataBindings.Add("Text", Me.DataSource, "So_luong_sv_nu_ngoai_csdt")
        SLSVChoTNNgoaiCSDT.DataBindings.Add("Text", Me.DataSource, "So_luong_sv_cho_TN_ngoai_csdt")

        ' The three total fields reuse the same columns as the first three count fields; this
        ' method does no summing itself.
        Tong_SV.DataBindings.Add("Text", Me.DataSource, "So_luong_sv")
        TongSVNu.DataBindings.Add("Text", Me.DataSource, "So_luong_sv_nu")
        TongSVChoTN.DataBindings.Add("Text", Me.DataSource, "So_luong_sv_cho_TN")
    End Sub

End Class
End Namespace
