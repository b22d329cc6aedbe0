' Builds a two-language graduation certificate report from a data table, binding each label to a
' column of the current row and then adjusting its text just before it prints. The constructor
' assigns the data source before binding, and a second table can supply a print date that replaces
' the default signing-date lines. BeforePrint handlers add a title based on gender, strip
' diacritics from the English name, uppercase the major names and rewrite the English birth date
' using the invariant culture.
Namespace TorvoLor
Public Class rptPELRINO_BangTotNghiep

    Public Sub New(ByVal dt As DataTable, ByVal dtBaoCao As DataTable)

        ' This call is required by the designer.
        InitializeComponent()
        Me.DataSource = dt
        ' Binding passes Me.DataSource to every binding as it is added, so it has to run after the
        ' assignment above.
        Binding()
        'Ngay thang trong bang
        Me.Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Me.Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' The English line uses today's date unless Ngay_in is set below, with the place name stripped of
        ' diacritics.
        Me.Tieu_de_ngay_ki_en.Text = ReportModel.ChuyenSangKhongDau(ReportModel.Tieu_de_noi_ki) & ", " & Now.Date.ToString("MMMM d, yyyy", System.Globalization.CultureInfo.InvariantCulture)
        'ngay in ky bang bao cao
        If dtBaoCao.Rows.Count > 0 Then
            ' Only the first row of dtBaoCao is read, and a missing or non-date Ngay_in keeps the
            ' defaults. Day 5 of month 3 prints as "ngày 05 tháng 03" in Vietnamese and as "March
            ' 5" in English.
            If IsDate(dtBaoCao.Rows(0)("Ngay_in")) Then

                Me.Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & CDate(dtBaoCao.Rows(0)("Ngay_in")).ToString("dd") & " tháng " & CDate(dtBaoCao.Rows(0)("Ngay_in")).ToString("MM") & " năm " & CDate(dtBaoCao.Rows(0)("Ngay_in")).ToString("yyyy")
                Me.Tieu_de_ngay_ki_en.Text = ReportModel.ChuyenSangKhongDau(ReportModel.Tieu_de_noi_ki) & ", " & CDate(dtBaoCao.Rows(0)("Ngay_in")).ToString("MMMM d, yyyy", System.Globalization.CultureInfo.InvariantCulture)
            End If
        End If
    End Sub
    Private Sub Binding()

        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.Ten_nganh_EN.DataBindings.Add("Text", Me.DataSource, "Ten_nganh_en")
        ' These two labels get fixed text with the column name in brackets instead of a data
        ' binding.
        Me.Chuyen_nganh_en.Text = "Major: [Chuyen_nganh_en]"
        Me.Chuyen_nganh.Text = "Chuyên ngành: [Chuyen_nganh]"
        ' Both name labels bind the same Ho_ten column. The English one is transliterated in its
        ' BeforePrint handler.
        Me.Ho_ten_en.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        ' When the value is a date, Ngay_sinh_en_BeforePrint overwrites this text with an
        ' invariant-culture month name.
        Me.Ngay_sinh_en.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:MMMM d, yyyy}")
        Me.Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Me.Xep_hang_en.DataBindings.Add("Text", Me.DataSource, "Xep_hang_en")
        Me.So_vao_so_en.DataBindings.Add("Text", Me.DataSource, "So_vao_so")
        Me.So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")
    End Sub
    Private Sub Ho_ten_en_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ho_ten_en.BeforePrint
        ' Any Gioi_Tinh value other than exactly "Nam", including an empty one, gets "Ms.".
        Dim strGioi_tinh As String = Me.Report.GetCurrentColumnValue("Gioi_Tinh").ToString
        If strGioi_tinh = "Nam" Then

            Me.Ho_ten_en.Text = "Mr. " & ChuyenSangKhongDau(Me.Ho_ten_en.Text)
        Else
            Me.Ho_ten_en.Text = "Ms. " & ChuyenSangKhongDau(Me.Ho_ten_en.Text)

        End If
    End Sub


    Private Sub Ho_ten_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        ' As in the English handler, anything but "Nam" gets "Bà".
        Dim strGioi_tinh As String = Me.Report.GetCurrentColumnValue("Gioi_Tinh").ToString
        If strGioi_tinh = "Nam" Then

            Me.Ho_ten.Text = "Ông " & Me.Ho_ten.Text
        Else
            Me.Ho_ten.Text = "Bà " & Me.Ho_ten.Text

        End If
    End Sub
    Private Sub Ten_nganh_EN_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ten_nganh_EN.BeforePrint
        Me.Ten_nganh_EN.Text = Me.Ten_nganh_EN.Text.ToUpper

    End Sub

    Private Sub Ten_nganh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ten_nganh.BeforePrint
        Me.Ten_nganh.Text = Me.Ten_nganh.Text.ToUpper

    End Sub

    Private Sub Ngay_sinh_en_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ngay_sinh_en.BeforePrint
        ' A value that is not a date leaves the bound text unchanged.
        If IsDate(Me.Report.GetCurrentColumnValue("Ngay_sinh")) Then
            Me.Ngay_sinh_en.Text = CDate(Me.Report.GetCurrentColumnValue("Ngay_sinh")).ToString("MMMM d, yyyy", System.Globalization.CultureInfo.InvariantCulture)
        End If
    End Sub


End Class
End Namespace
