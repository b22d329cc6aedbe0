' Builds a DevExpress graduation certificate report from a DataTable, one certificate per row. The
' constructor fills fixed header texts from ReportModel, stores the school title, sets the data
' source and binds the fields, with the average grade's format chosen by ID_he. For each detail
' row, BeforePrint handlers fill the decision number and date labels and show one of two
' average-grade label and value pairs depending on ThongTu_QuyChe. They also show a subreport only
' when the specialization differs from the major. Field handlers strip "Tỉnh " from the birthplace
' and turn the decimal point into a comma.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptIXLAVIO_GiayChungNhanTotNghiep
    ''' <summary>
    ''' Kept so Detail_BeforePrint can put the school title into the decision date sentence of every
    ''' row.
    ''' </summary>
    Private mTieu_de_truong As String

    Sub New(dt As DataTable, ID_he As Integer, Tieu_de_truong As String)
        InitializeComponent()
        Me.Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_truong1.Text = "Hiệu trưởng " & Tieu_de_truong & " chứng nhận:"
        mTieu_de_truong = Tieu_de_truong
        ' DataSource must be set before Binding runs, because every binding there refers to
        ' Me.DataSource.
        Me.DataSource = dt
        Binding(ID_he)
    End Sub

    Private Sub Binding(ID_he As Integer)
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        ' ID_he 6 formats the average with one decimal, so 7.456 prints as 7.5. Any other value
        ' uses two decimals, giving 7.46.
        If ID_he = 6 Then
            TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n1}")
            TBCHT2.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n1}")
        Else
            TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
            TBCHT2.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        End If

        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' A DBNull So_QD turns into an empty string here, which selects the dotted placeholder
        ' text below.
        Dim so_qd As String = Report.GetCurrentColumnValue("So_QD").ToString
        ' Stays at the default Date value unless Ngay_QD is a valid date, and the check further
        ' down treats that default as "no date", giving blank day, month and year slots.
        Dim ngay_qd As Date = Nothing
        If IsDate(Report.GetCurrentColumnValue("Ngay_QD")) Then
            ngay_qd = Report.GetCurrentColumnValue("Ngay_QD")
        End If

        If so_qd <> "" Then
            Me.lblSo_qd.Text = "Đã được công nhận tốt nghiệp Đại học theo Quyết định số " & so_qd
        Else
            Me.lblSo_qd.Text = "Đã được công nhận tốt nghiệp Đại học theo Quyết định số ................"
        End If

        If ngay_qd = Nothing Then
            Me.lblNgay_qd.Text = "ngày    tháng    năm    của Hiệu trưởng " & mTieu_de_truong & "."
        Else
            Me.lblNgay_qd.Text = ReportModel.GetReportDateChuan(ngay_qd) & " của Hiệu trưởng " & mTieu_de_truong & "."
        End If

        ' Code "08" shows the second label and value pair and hides the first. Any other code does
        ' the reverse, so exactly one pair is visible per row.
        If Report.GetCurrentColumnValue("ThongTu_QuyChe").ToString = "08" Then
            lblTBC2.Visible = True
            TBCHT2.Visible = True

            lblTBC1.Visible = False
            TBCHT.Visible = False
        Else
            lblTBC2.Visible = False
            TBCHT2.Visible = False

            lblTBC1.Visible = True
            TBCHT.Visible = True
        End If

        ' Bindings are added only when TBCHT has no Text binding yet: one decimal for code "08",
        ' two otherwise.
        If TBCHT.DataBindings("Text") Is Nothing AndAlso Report.GetCurrentColumnValue("ThongTu_QuyChe").ToString = "08" Then
            TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n1}")
            TBCHT2.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n1}")
        ElseIf TBCHT.DataBindings("Text") Is Nothing Then
            TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
            TBCHT2.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        End If

    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        Dim chuyen_nganh As String = Report.GetCurrentColumnValue("Chuyen_nganh").ToString
        Dim ten_nganh As String = Report.GetCurrentColumnValue("Ten_nganh").ToString
        ' The subreport is shown only when the specialization text differs from the major name. A
        ' new subreport instance carrying that text is built for each such row.
        If chuyen_nganh <> ten_nganh Then
            Me.XrSubreport1.Visible = True
            Dim r = New rptIXLAVIO_GiayChungNhanTotNghiep_sub()
            r.Chuyen_nganh.Text = Report.GetCurrentColumnValue("Chuyen_nganh").ToString
            Me.XrSubreport1.ReportSource = r
        Else
            Me.XrSubreport1.Visible = False
        End If
    End Sub

    Private Sub Noi_sinh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Noi_sinh.BeforePrint
        ' Removes every "Tỉnh " occurrence, so "Tỉnh X" prints as "X".
        Noi_sinh.Text = Noi_sinh.Text.ToString.Replace("Tỉnh ", "")
    End Sub

    Private Sub TBCHT2_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TBCHT2.BeforePrint
        ' Swaps the dot for a comma after formatting, so 7.46 prints as 7,46.
        TBCHT2.Text = TBCHT2.Text.Replace(".", ",")
    End Sub

    Private Sub TBCHT_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TBCHT.BeforePrint
        ' Same dot-to-comma conversion for the first average field.
        TBCHT.Text = TBCHT.Text.Replace(".", ",")
    End Sub

End Class
End Namespace
