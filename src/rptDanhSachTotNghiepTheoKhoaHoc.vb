' Builds a DevExpress report listing graduating students from a DataTable. The constructor fills
' the header captions and the decision reference line, sets the table as the data source, and then
' calls Binding to add the grouping and field bindings. During rendering, the BeforePrint handlers
' share state: each printed rank value adds to one of four counters, and STT_Group keeps a running
' number. GroupFooter2 shows those totals and clears them, so the counts depend on the detail rows
' printing before their footer.
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rptDanhSachTotNghiepTheoKhoaHoc
    ''' <summary>
    ''' Per-rank tallies for the current group. They are increased in Xep_hang_BeforePrint and
    ''' zeroed in GroupFooter2_BeforePrint.
    ''' </summary>
    Dim mXuatsac, mGioi, mKha, mTrungbinh As Integer
    Dim STTGroup As Integer = 0
    Sub New(ByVal dt As DataTable, ByVal Truong As Integer)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' The first row's So_QD and Ngay_QD are used for the whole report. CDate raises an error
        ' if Ngay_QD is not a valid date. A Truong value other than 1 or 2 leaves the caption as
        ' designed.
        If dt.Rows.Count > 0 AndAlso Not dt.Rows(0).Item("So_QD").ToString = "" Then
            If Truong = 2 Then
                Tieu_de_quyet_dinh.Text = "(Kèm theo Quyết định số: " & dt.Rows(0).Item("So_QD").ToString & "/QĐ-VB, ngày " & CDate(dt.Rows(0).Item("Ngay_QD").ToString).Day & " tháng " & CDate(dt.Rows(0).Item("Ngay_QD").ToString).Month.ToString & " năm " & CDate(dt.Rows(0).Item("Ngay_QD").ToString).Year & " của Hiệu trưởng Viện Beta - VA)"
            ElseIf Truong = 1 Then
                Tieu_de_quyet_dinh.Text = "(Kèm theo Quyết định số " & dt.Rows(0).Item("So_QD").ToString & "/QĐ-VB ngày " & CDate(dt.Rows(0).Item("Ngay_QD").ToString).Day & " tháng " & CDate(dt.Rows(0).Item("Ngay_QD").ToString).Month.ToString & " năm " & CDate(dt.Rows(0).Item("Ngay_QD").ToString).Year & " của Hiệu trưởng Viện Beta)"
            End If
        Else
            ' With no rows or an empty So_QD, a version with blank gaps is shown instead.
            If Truong = 2 Then
                Tieu_de_quyet_dinh.Text = "(Kèm theo Quyết định số:  /QĐ-VB, ngày  tháng  năm  của Hiệu trưởng Viện Beta - VA)"
            ElseIf Truong = 1 Then
                Tieu_de_quyet_dinh.Text = "(Kèm theo Quyết định số   /QĐ-VB ngày  tháng   năm  của Hiệu trưởng Viện Beta)"
            End If
        End If

        ' This must be set before Binding, because the bindings read Me.DataSource.
        Me.DataSource = dt
        Call Binding()
    End Sub
    Private Sub Binding()
        GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Khoa_hoc"))
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_nganh"))
        ' Bracketed names are placeholders that the report fills from the current row's fields.
        Tieu_de.Text = "DANH SÁCH SINH VIÊN TỐT NGHIỆP K[Khoa_hoc] ĐỢT THÁNG [Lan_xet] NĂM [Nam_hoc] [Ten_he]"
        Ten_nganh.Text = "NGÀNH: [Ten_nganh] K[Khoa_hoc]"
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT")
        So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
    End Sub
    Private Sub Tieu_de_BeforePrint(sender As Object, e As PrintEventArgs) Handles Tieu_de.BeforePrint
        Tieu_de.Text = Tieu_de.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Each print moves the number up, so the output reads "1/", "2/", and so on until GroupFooter2
    ''' resets it.
    ''' </summary>
    Private Sub STT_Group_BeforePrint(sender As Object, e As PrintEventArgs) Handles STT_Group.BeforePrint
        STTGroup += 1
        STT_Group.Text = STTGroup & "/"
    End Sub

    ''' <summary>
    ''' For example, a group with two "Giỏi" rows and one "Khá" row shows 0, 2, 1, 0, and then every
    ''' counter goes back to zero for the next group.
    ''' </summary>
    Private Sub GroupFooter2_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupFooter2.BeforePrint
        Xuatsac.Text = mXuatsac
        Gioi.Text = mGioi
        Kha.Text = mKha
        Trungbinh.Text = mTrungbinh
        mXuatsac = 0
        mGioi = 0
        mTrungbinh = 0
        mKha = 0
        STTGroup = 0
    End Sub

    Private Sub Ten_nganh_BeforePrint(sender As Object, e As PrintEventArgs) Handles Ten_nganh.BeforePrint
        Ten_nganh.Text = Ten_nganh.Text.ToUpper
    End Sub

    Private Sub Xep_hang_BeforePrint(sender As Object, e As PrintEventArgs) Handles Xep_hang.BeforePrint
        ' Only these four exact texts are counted. Any other text, including an empty one, is
        ' skipped.
        Select Case CStr(Xep_hang.Text)
            Case "Xuất sắc"
                mXuatsac += 1
            Case "Giỏi"
                mGioi += 1
            Case "Khá"
                mKha += 1
            Case "Trung bình"
                mTrungbinh += 1
        End Select
    End Sub
End Class
End Namespace
