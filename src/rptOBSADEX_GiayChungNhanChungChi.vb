' Fills a DevExpress certificate report from a DataTable. The constructor sets the table as data
' source, copies the signing-date, title and signer captions from ReportModel, then binds labels
' to columns. BeforePrint handlers reshape each row: the name is uppercased, and the birth date
' and organising period are rebuilt from date columns or blanked when a value is not a date.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rptOBSADEX_GiayChungNhanChungChi
    Public Sub New(ByVal dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        Me.Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' Must follow the DataSource assignment, since every binding passes Me.DataSource.
        Call Binding()
    End Sub
    Private Sub Binding()
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Me.Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Me.Loai_chung_chi.DataBindings.Add("Text", Me.DataSource, "Loai_chung_chi")
        ' The control name and the column name differ on this binding.
        Me.So_hieu.DataBindings.Add("Text", Me.DataSource, "Sohieu_chung_chi")
        Me.So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")
    End Sub

    Private Sub Ho_ten_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ho_ten.BeforePrint
        Me.Ho_ten.Text = Me.Ho_ten.Text.ToUpper
    End Sub

    Private Sub Ngay_to_chuc_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ngay_to_chuc.BeforePrint
        ' Both columns must be dates, otherwise the whole line prints blank rather than half a
        ' range.
        If (IsDate(Me.Report.GetCurrentColumnValue("Tu_ngay"))) And (IsDate(Me.Report.GetCurrentColumnValue("Den_ngay"))) Then
            Dim Tu_ngay As Date = Me.Report.GetCurrentColumnValue("Tu_ngay")
            Dim Den_ngay As Date = Me.Report.GetCurrentColumnValue("Den_ngay")
            ' Day and month are not padded, so 5 March 2023 renders as "ngày 5 tháng 3 năm 2023".
            Me.Ngay_to_chuc.Text = $"Được tổ chức Từ ngày {Tu_ngay.Day} tháng {Tu_ngay.Month} năm {Tu_ngay.Year} đến ngày {Den_ngay.Day} tháng {Den_ngay.Month} năm {Den_ngay.Year}"

        Else
            Me.Ngay_to_chuc.Text = ""
        End If

    End Sub

    Private Sub Ngay_sinh_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ngay_sinh.BeforePrint
        If (IsDate(Me.Report.GetCurrentColumnValue("Ngay_sinh"))) Then
            Dim Ngay_sinh_ as date = Me.Report.GetCurrentColumnValue("Ngay_sinh")
            ' Day and month are padded to two digits, so 5 March 1990 prints as 05/03/1990.
            Me.Ngay_sinh.Text = Ngay_sinh_.tostring("dd") & "/" & Ngay_sinh_.Month.ToString("D2") & "/" & Ngay_sinh_.ToString("yyyy")
        else
            Me.Ngay_sinh.Text = ""
        end if

    End Sub
End Class
End Namespace
