' Builds a graduation-results report from a DataTable, grouped by Ten_he and Nien_khoa, with one
' detail row per class. The constructor fills the header text, works out the course line and then
' calls Binding to attach the group fields and cell bindings. During printing, BeforePrint
' handlers share counters and running sums. Group headers number the groups and clear the sums,
' each numeric detail cell adds its shown value, and GroupFooter1 writes the totals and
' percentages. The totals hold only because GroupHeader1 clears the sums before its group's detail
' cells print.
Namespace TorvoLor
Public Class rptIXLAVIO_KetQuaXetTN

    ''' <summary>
    ''' Roman-numeral counter for the Nien_khoa groups; the report's BeforePrint resets it, so
    ''' printing the report again starts over at I.
    ''' </summary>
    Dim count1 As Integer = 0
    ''' <summary>
    ''' Digit counter for the Ten_he groups; it is set back to zero at each Nien_khoa header, so
    ''' this numbering restarts after each one.
    ''' </summary>
    Dim count2 As Integer = 0
    Public Sub New(dt As DataTable, Nam As String, NienKhoa As String)
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki3

        ' Takes each distinct Nien_khoa value once, so table values K60, K60 and K61 join into
        ' "K60, K61".
        Dim dv_mh = From row In dt Select row.Field(Of String)("Nien_khoa") Distinct
        Dim list_mh As List(Of String) = dv_mh.ToList()
        Dim MonHocs As String = ""
        For Each item As String In list_mh
            If MonHocs = "" Then
                MonHocs += item.ToString
            Else
                MonHocs += ", " + item.ToString
            End If

        Next
        ' A non-empty NienKhoa argument replaces the joined list entirely; an empty one keeps the
        ' values taken from the table.
        If NienKhoa <> "" Then
            MonHocs = NienKhoa
        End If
        ' DataSource must be set before Binding runs, because every binding added there reads it.
        Me.DataSource = dt

        Me.Tieu_de1.Text = "BẢNG TỔNG HỢP KẾT QUẢ XÉT TỐT NGHIỆP ĐẠI HỌC HỆ CHÍNH QUY"
        Me.Tieu_de2.Text = "KHÓA HỌC " + MonHocs
        ' The signing line uses the current date in the "ngày … tháng … năm …" form, with day and
        ' month not zero-padded.
        Me.Noi_ky.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + DateTime.Now.Day.ToString + " tháng " + DateTime.Now.Month.ToString + " năm " + DateTime.Now.Year.ToString
        Binding()
    End Sub
    ''' <summary>
    ''' Adds the two group fields and binds each cell's Text to a column of dt; the cells summed
    ''' below rely on these columns holding numeric text.
    ''' </summary>
    Private Sub Binding()
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_he"))
        He.DataBindings.Add("Text", DataSource, "Ten_he")
        GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Nien_khoa"))
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")

        Lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        So_sv_cuoi_khoa.DataBindings.Add("Text", DataSource, "SoSVCuoiKhoa")
        So_sv_tot_nghiep.DataBindings.Add("Text", DataSource, "SoSVCongNhanTN")
        Xs.DataBindings.Add("Text", DataSource, "SLXS")
        Ty_le_xs.DataBindings.Add("Text", DataSource, "PhanTramXS")
        Gioi.DataBindings.Add("Text", DataSource, "SLGioi")
        Ty_le_gioi.DataBindings.Add("Text", DataSource, "PhanTramGioi")
        Kha.DataBindings.Add("Text", DataSource, "SLKha")
        Ty_le_kha.DataBindings.Add("Text", DataSource, "PhanTramKha")
        TB.DataBindings.Add("Text", DataSource, "SLTB")
        Ty_le_tb.DataBindings.Add("Text", DataSource, "PhanTramTB")
        So_luong_sv_k_du_dk.DataBindings.Add("Text", DataSource, "So_sv_k_du_dk")
        Ty_le.DataBindings.Add("Text", DataSource, "TyLe")
    End Sub

    Private Sub rptIXLAVIO_KetQuaXetTN_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        count1 = 0
    End Sub

    ''' <summary>
    ''' Each Nien_khoa header takes the next numeral from ReportModel.ToRoman, so the third one
    ''' prints "III.", and clears count2.
    ''' </summary>
    Private Sub GroupHeader2_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupHeader2.BeforePrint
        count1 += 1
        Me.STT1.Text = ReportModel.ToRoman(count1) + "."
        count2 = 0
    End Sub
    ''' <summary>
    ''' Each Ten_he header numbers itself and clears all seven running sums, so the footer totals
    ''' cover only this group's rows.
    ''' </summary>
    Private Sub GroupHeader1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        count2 += 1
        Me.STT2.Text = count2.ToString + "."
        sum_gioi = 0
        sum_xs = 0
        sum_tb = 0
        sum_kha = 0
        sum_so_sv_cuoi_khoa = 0
        sum_so_sv_TN = 0
        sum_so_sv_k_du_dk = 0

    End Sub
    Dim sum_so_sv_cuoi_khoa As Integer
    ''' <summary>
    ''' Runs as each detail cell prints, after its binding has filled Text; blank or non-numeric
    ''' text adds nothing, and CInt rounds a decimal such as 12.5 to 12. The six handlers below
    ''' follow the same pattern.
    ''' </summary>
    Private Sub So_sv_cuoi_khoa_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_sv_cuoi_khoa.BeforePrint
        If IsNumeric(Me.So_sv_cuoi_khoa.Text) Then
            sum_so_sv_cuoi_khoa += CInt(Me.So_sv_cuoi_khoa.Text)
        End If
    End Sub
    Dim sum_so_sv_TN As Integer
    Private Sub So_sv_tot_nghiep_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_sv_tot_nghiep.BeforePrint
        If IsNumeric(Me.So_sv_tot_nghiep.Text) Then
            sum_so_sv_TN += CInt(Me.So_sv_tot_nghiep.Text)
        End If
    End Sub
    Dim sum_xs As Integer
    Private Sub Xs_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Xs.BeforePrint
        If IsNumeric(Me.Xs.Text) Then
            sum_xs += CInt(Me.Xs.Text)
        End If
    End Sub
    Dim sum_gioi As Integer
    Private Sub Gioi_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Gioi.BeforePrint
        If IsNumeric(Me.Gioi.Text) Then
            sum_gioi += CInt(Me.Gioi.Text)
        End If
    End Sub
    Dim sum_kha As Integer
    Private Sub Kha_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Kha.BeforePrint
        If IsNumeric(Me.Kha.Text) Then
            sum_kha += CInt(Me.Kha.Text)
        End If
    End Sub
    Dim sum_tb As Integer
    Private Sub TB_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TB.BeforePrint
        If IsNumeric(Me.TB.Text) Then
            sum_tb += CInt(Me.TB.Text)
        End If
    End Sub
    Dim sum_so_sv_k_du_dk As Integer
    Private Sub So_luong_sv_k_du_dk_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_luong_sv_k_du_dk.BeforePrint
        If IsNumeric(Me.So_luong_sv_k_du_dk.Text) Then
            sum_so_sv_k_du_dk += CInt(Me.So_luong_sv_k_du_dk.Text)
        End If
    End Sub

    ''' <summary>
    ''' Writes the totals gathered since the last GroupHeader1 and derives the percentages from
    ''' them.
    ''' </summary>
    Private Sub GroupFooter1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint

        So_sv_cuoi_khoa_group.Text = sum_so_sv_cuoi_khoa.ToString

        So_sv_tot_nghiep_group.Text = sum_so_sv_TN.ToString
        Gioi_group.Text = sum_gioi.ToString
        Kha_group.Text = sum_kha.ToString
        Xs_group.Text = sum_xs.ToString
        TB_group.Text = sum_tb.ToString
        So_luong_sv_k_du_dk_group.Text = sum_so_sv_k_du_dk.ToString
        ' The division is floating point; a group with no graduates shows 0 for each grade share.
        Ty_le_xs_group.Text = If(sum_so_sv_TN = 0, 0, Math.Round((sum_xs * 100) / sum_so_sv_TN, 2)).ToString
        Ty_le_gioi_group.Text = If(sum_so_sv_TN = 0, 0, Math.Round((sum_gioi * 100) / sum_so_sv_TN, 2)).ToString
        Ty_le_tb_group.Text = If(sum_so_sv_TN = 0, 0, Math.Round((sum_tb * 100) / sum_so_sv_TN, 2)).ToString
        ' The four grade percentages are taken over graduates, not final-year students, and Khá is
        ' whatever is left of 100 after the other three are rounded, so with graduates the four add
        ' to exactly 100. For example, 1 XS, 2 Giỏi and 3 TB out of 7 graduates give 14.29, 28.57 and
        ' 42.86, which leaves 14.28 for Khá.
        Ty_le_kha_group.Text = If(sum_so_sv_TN = 0, 0, 100 - Math.Round((sum_xs * 100) / sum_so_sv_TN, 2) - Math.Round((sum_gioi * 100) / sum_so_sv_TN, 2) - Math.Round((sum_tb * 100) / sum_so_sv_TN, 2)).ToString
        ' The ineligible share is taken over final-year students rather than graduates, so 3 out
        ' of 40 gives 7.5.
        Ty_le_group.Text = Math.Round((sum_so_sv_k_du_dk * 100) / sum_so_sv_cuoi_khoa, 2).ToString
    End Sub
End Class
End Namespace
