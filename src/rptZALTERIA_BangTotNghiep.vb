Imports DevExpress.XtraReports.UI
Namespace TorvoLor
''' <summary>
''' Prints a bilingual graduation sheet, one row of dt at a time. The constructor sets the
''' signing-date captions once, and the BeforePrint handlers below rewrite each bound label for the
''' row being printed.
''' </summary>
Public Class rptZALTERIA_BangTotNghiep

    Sub New(ByVal dt As DataTable, ByVal dtBaoCao As DataTable)
        InitializeComponent()
        DataSource = dt
        ' Must follow setting DataSource, since each binding is made against it.
        Binding()

        ' These are the default captions. The English caption is the place name passed through
        ' ChuyenSangKhongDau, then today's date in invariant culture, for example "December 2,
        ' 2012".
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Tieu_de_ngay_ki_en.Text = ChuyenSangKhongDau(ReportModel.Tieu_de_noi_ki) & ", " & Now.Date.ToString("MMMM d, yyyy", System.Globalization.CultureInfo.InvariantCulture)
        ' AndAlso checks that row 0 exists before Ngay_in is read, so an empty dtBaoCao keeps the
        ' defaults. dtBaoCao must still contain a Ngay_in column.
        If dtBaoCao.Rows.Count > 0 AndAlso IsDate(dtBaoCao.Rows(0).Item("Ngay_in")) Then
            ' The Vietnamese and English signing dates are replaced by Ngay_in from the first dtBaoCao row when
            ' that is a date.
            Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & CDate(dtBaoCao.Rows(0).Item("Ngay_in")).ToString("dd") & " tháng " & CDate(dtBaoCao.Rows(0).Item("Ngay_in")).ToString("MM") & " năm " & CDate(dtBaoCao.Rows(0).Item("Ngay_in")).ToString("yyyy")
            Tieu_de_ngay_ki_en.Text = ChuyenSangKhongDau(ReportModel.Tieu_de_noi_ki) & ", " & CDate(dtBaoCao.Rows(0).Item("Ngay_in")).ToString("MMMM d, yyyy", System.Globalization.CultureInfo.InvariantCulture)
        End If
    End Sub

    Private Sub Binding()
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Ten_nganh_EN.DataBindings.Add("Text", DataSource, "Ten_nganh_en")

        ' The bracketed field names are filled from each row at print time.
        Chuyen_nganh_en.Text = "Major: [Chuyen_nganh_en]"
        Chuyen_nganh.Text = "Chuyên ngành: [Chuyen_nganh]"

        ' Both name labels take Ho_ten. The English one gets its prefix and ChuyenSangKhongDau
        ' applied only in Ho_ten_en_BeforePrint.
        Ho_ten_en.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        ' Same column in two formats, e.g. 02/12/2012 and December 2, 2012.
        Ngay_sinh_en.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:MMMM d, yyyy}")

        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        Xep_hang_en.DataBindings.Add("Text", DataSource, "Xep_hang_en")

        ' Both labels show the same So_vao_so value, and no handler here changes it.
        So_vao_so_en.DataBindings.Add("Text", DataSource, "So_vao_so")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
    End Sub

    ''' <summary>
    ''' Any Gioi_Tinh other than exactly "Nam", including empty, prints "Ms.".
    ''' </summary>
    Private Sub Ho_ten_en_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ho_ten_en.BeforePrint
        Dim gt As String = Me.Report.GetCurrentColumnValue("Gioi_Tinh").ToString
        If gt = "Nam" Then
            ' Only the bound name is passed to ChuyenSangKhongDau, and the "Mr. " prefix is added
            ' outside that call.
            Ho_ten_en.Text = "Mr. " & ChuyenSangKhongDau(Ho_ten_en.Text)
        Else
            Ho_ten_en.Text = "Ms. " & ChuyenSangKhongDau(Ho_ten_en.Text)
        End If
    End Sub

    ''' <summary>
    ''' Any Gioi_Tinh other than exactly "Nam" prints "Bà".
    ''' </summary>
    Private Sub Ho_ten_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        Dim gt As String = Me.Report.GetCurrentColumnValue("Gioi_Tinh").ToString
        If gt = "Nam" Then
            Ho_ten.Text = "Ông " & Ho_ten.Text
        Else
            Ho_ten.Text = "Bà " & Ho_ten.Text
        End If
    End Sub

    Private Sub Ten_nganh_EN_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ten_nganh_EN.BeforePrint
        ' Uppercasing happens at print time, so only the printed text changes and the Ten_nganh_en
        ' column keeps its case.
        Ten_nganh_EN.Text = Ten_nganh_EN.Text.ToUpper
    End Sub

    Private Sub Ten_nganh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ten_nganh.BeforePrint
        Ten_nganh.Text = Ten_nganh.Text.ToUpper
    End Sub

    Private Sub Ngay_sinh_en_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ngay_sinh_en.BeforePrint
        ' This replaces the bound "{0:MMMM d, yyyy}" text with an invariant-culture rendering, so
        ' month names stay English whatever the machine culture. A value that is not a date leaves
        ' the bound text as it is.
        If IsDate(Me.Report.GetCurrentColumnValue("Ngay_sinh")) Then
            Ngay_sinh_en.Text = CDate(Me.Report.GetCurrentColumnValue("Ngay_sinh")).ToString("MMMM d, yyyy", System.Globalization.CultureInfo.InvariantCulture)
        End If
    End Sub
End Class
End Namespace
