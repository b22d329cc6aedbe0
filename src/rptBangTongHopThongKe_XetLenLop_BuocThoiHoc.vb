' Builds a grouped report that shows a detail subreport built from the student table, a note, and
' totals per Khoa_hoc, with a running sum of Tong_sv_theo_khoa across groups. Binding groups rows
' on Khoa_hoc and binds labels to columns of the DataSource as it stands when called, so
' DataSource must be set first. BeforePrint handlers share mKhoa_hoc and mTong_sv_theo_khoa so
' that each group's value is added once.
Namespace TorvoLor
Public Class rptBangTongHopThongKe_XetLenLop_BuocThoiHoc
    Dim mTong_sv_theo_khoa As Integer = 0
    Dim mKhoa_hoc As Integer = -1

    Public Sub New(ByVal Ghi_chu As String, ByVal dtSV As DataTable)
        MyBase.New()
        InitializeComponent()

        'Load chi tiết
        Dim rpt As rptBangTongHopThongKe_XetLenLop_BuocThoiHoc_sub = New rptBangTongHopThongKe_XetLenLop_BuocThoiHoc_sub(dtSV)
        ' The subreport draws its rows from dtSV, not from this report's DataSource.
        XrSubreport1.ReportSource = rpt

        'Load ghi chu
        lblGhi_chu.Text = Ghi_chu
    End Sub

    Public Sub Binding()
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Khoa_hoc"))
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Khoa_hoc")
        Ten_nganh.Text = "[Ten_nganh] [Khoa_hoc]"
        Tong_sv_thoi_hoc.DataBindings.Add("Text", DataSource, "Tong_sv_thoi_hoc")
        Tong_sv_theo_nganh.DataBindings.Add("Text", DataSource, "Tong_sv_theo_nganh")
        Tong_sv_theo_khoa.DataBindings.Add("Text", DataSource, "Tong_sv_theo_khoa")
        ' n2 shows ratios with two decimals.
        Ty_le_theo_nganh.DataBindings.Add("Text", DataSource, "Ty_le_theo_nganh", "{0:n2}")
        Ty_le_theo_khoa.DataBindings.Add("Text", DataSource, "Ty_le_theo_khoa", "{0:n2}")
        zTong_sv_thoi_hoc.DataBindings.Add("Text", DataSource, "Tong_sv_thoi_hoc")
        zTong_sv_theo_nganh.DataBindings.Add("Text", DataSource, "Tong_sv_theo_nganh")

    End Sub

    Private Sub rptBangTongHopThongKe_XetLenLop_BuocThoiHoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Resetting at report start keeps a reprint from adding onto the previous total.
        mTong_sv_theo_khoa = 0
    End Sub

    Private Sub Tong_sv_theo_khoa_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Tong_sv_theo_khoa.BeforePrint
        Try

            If mKhoa_hoc <> Khoa_hoc.Text Then
                ' Non-numeric text counts as 0; for groups with 30 and 45 the running total shows
                ' 30, then 75.
                mTong_sv_theo_khoa += IIf(IsNumeric(Me.Tong_sv_theo_khoa.Text), Me.Tong_sv_theo_khoa.Text, 0)
                zTong_sv_theo_khoa.Text = mTong_sv_theo_khoa
                mKhoa_hoc = Khoa_hoc.Text
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        ' The value -1 makes the first printed row of each group count once.
        mKhoa_hoc = -1
    End Sub
End Class
End Namespace
