' Prints a certificate report, one row of a DataTable at a time. The constructor sets the table as
' data source, copies the signing date, title and signer captions from ReportModel, then binds
' labels to table columns. BeforePrint handlers then reshape each bound value just before it is
' drawn.
Namespace TorvoLor
Public Class rptOBSADEX_ChungChiNghiepVu
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        ' These captions come from ReportModel once per report, not per row, so every printed row
        ' shows the same signing block.
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' Must run after DataSource is assigned, because each binding reads DataSource at the
        ' moment it is added.
        Binding()
    End Sub

#Region "Binding"
    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Co_quan_cong_tac.DataBindings.Add("Text", DataSource, "Co_quan_cong_tac")
        Tu_ngay.DataBindings.Add("Text", DataSource, "Tu_ngay")
        Den_ngay.DataBindings.Add("Text", DataSource, "Den_ngay")
        So_hieu.DataBindings.Add("Text", DataSource, "Sohieu_chungchi")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
    End Sub
#End Region

#Region "Event"
    Private Sub Chuyen_nganh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Tieu_de_chuyen_nganh.BeforePrint
        Tieu_de_chuyen_nganh.Text = Tieu_de_chuyen_nganh.Text.ToUpper()
        ' The replacement target is uppercase, so it only matches after ToUpper above; swapping
        ' these two steps would leave a doubled phrase in place.
        Tieu_de_chuyen_nganh.Text = Tieu_de_chuyen_nganh.Text.Replace("NGHIỆP VỤ NGHIỆP VỤ", "NGHIỆP VỤ")
    End Sub

    Private Sub Ho_ten_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        Ho_ten.Text = Ho_ten.Text.ToUpper()
    End Sub

    Private Sub Tu_ngay_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Tu_ngay.BeforePrint
        ' IsDate guards CDate, so a null or non-date value prints blank instead of throwing. Day
        ' and month print without leading zeros, e.g. day 5, month 3 gives "Từ ngày 5 tháng 3".
        If IsDate(Report.GetCurrentColumnValue("Tu_ngay")) Then
            Dim da As Date = CDate(Report.GetCurrentColumnValue("Tu_ngay"))
            Tu_ngay.Text = String.Format("Từ ngày {0} tháng {1} năm {2}", da.Day, da.Month, da.Year)
        Else
            Tu_ngay.Text = ""
        End If
    End Sub

    Private Sub Den_ngay_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Den_ngay.BeforePrint
        If IsDate(Report.GetCurrentColumnValue("Den_ngay")) Then
            Dim da As Date = CDate(Report.GetCurrentColumnValue("Den_ngay"))
            Den_ngay.Text = String.Format("Đến ngày {0} tháng {1} năm {2}", da.Day, da.Month, da.Year)
        Else
            Den_ngay.Text = ""
        End If
    End Sub

    Private Sub Ngay_sinh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ngay_sinh.BeforePrint
        ' The date is rebuilt as day/month/year text; a value that is not a date leaves the field
        ' empty.
        If IsDate(Report.GetCurrentColumnValue("Ngay_sinh")) Then
            Dim Ngay_sinh As Date = CDate(Report.GetCurrentColumnValue("Ngay_sinh"))
            Me.Ngay_sinh.Text = (Ngay_sinh.ToString("dd") & "/" & Ngay_sinh.Month.ToString(IIf(Ngay_sinh.Month <= 2, "D2", "")) & "/" & Ngay_sinh.ToString("yyyy"))
        Else
            Me.Ngay_sinh.Text = ""
        End If
    End Sub
#End Region
End Class
End Namespace
