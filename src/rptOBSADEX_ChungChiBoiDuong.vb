' Prints a certificate for each row of a DataTable. The constructor sets that table as the data
' source, takes the signing heading texts from ReportModel, then binds labels to columns. Per row,
' BeforePrint handlers then rewrite the bound text: the name is upper-cased, the two period dates
' become Vietnamese day/month/year phrases, and the birth date becomes a slash-separated date.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rptOBSADEX_ChungChiBoiDuong
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' Binding passes DataSource, so it must follow the assignment above.
        Binding()
    End Sub
    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Co_quan_cong_tac.DataBindings.Add("Text", DataSource, "Co_quan_cong_tac")

        Tu_ngay.DataBindings.Add("Text", DataSource, "Tu_ngay")
        Den_ngay.DataBindings.Add("Text", DataSource, "Den_ngay")

        ' This label reads column Sohieu_chungchi, not a column with its own name.
        So_hieu.DataBindings.Add("Text", DataSource, "Sohieu_chungchi")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
    End Sub

    Private Sub Ho_ten_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ho_ten.BeforePrint
        ' Runs after binding has filled Text for the current row.
        Ho_ten.Text = Ho_ten.Text.ToUpper
    End Sub

    Private Sub Tu_ngay_BeforePrint(sender As Object, e As PrintEventArgs) Handles Tu_ngay.BeforePrint
        ' Non-date values, including DBNull, blank the label rather than show the raw text.
        If IsDate(GetCurrentColumnValue("Tu_ngay")) Then
            Dim thetime As Date
            thetime = CType(GetCurrentColumnValue("Tu_ngay"), Date)
            Tu_ngay.Text = String.Format("Từ ngày {0} tháng {1} năm {2}", thetime.Day, thetime.Month, thetime.Year)
        Else
            Tu_ngay.Text = ""
        End If
    End Sub

    Private Sub Den_ngay_BeforePrint(sender As Object, e As PrintEventArgs) Handles Den_ngay.BeforePrint
        If IsDate(GetCurrentColumnValue("Den_ngay")) Then
            Dim thetime As Date
            thetime = CType(GetCurrentColumnValue("Den_ngay"), Date)
            Den_ngay.Text = String.Format("Đến ngày {0} tháng {1} năm {2}", thetime.Day, thetime.Month, thetime.Year)
        Else
            Den_ngay.Text = ""
        End If
    End Sub

    Private Sub Ngay_sinh_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ngay_sinh.BeforePrint
        If IsDate(GetCurrentColumnValue("Ngay_sinh")) Then
            Dim theDATE1 As Date = CType(GetCurrentColumnValue("Ngay_sinh"), Date)
            ' Only January and February months get two digits, e.g. 05/02/1990 but 05/3/1990.
            Ngay_sinh.Text = theDATE1.ToString("dd") & "/" & theDATE1.Month.ToString(IIf(theDATE1.Month <= 2, "D2", "")) & "/" & theDATE1.ToString("yyyy")
        Else
            Ngay_sinh.Text = ""
        End If
    End Sub
End Class
End Namespace
