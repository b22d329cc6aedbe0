Namespace TorvoLor
Partial Public Class rptQUADEDEX_PhuLucVanBangCuNhan
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Each label shares its name with the column bound to it in Binding, but the link comes from
    ''' the string passed there, so renaming a field does not change which column it shows.
    ''' </summary>
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' These course cells are filled from DataSource rows by Binding, like the labels, with the
    ''' score cells given numeric formats there.
    ''' </summary>
    Friend WithEvents Ten_mon As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_tin_chi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemSo_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemChu_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' These summary labels get their text from the columns of the same names, bound at the end of
    ''' Binding.
    ''' </summary>
    Friend WithEvents So_tin_chi_tl As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xep_hang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TBCHT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_hieu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Loai_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nien_khoa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngon_ngu_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_nhap_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' dt is expected to carry a column for each field name that Binding uses, since every binding
    ''' reads from it.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        ' The heading and signature texts are copied once from ReportModel at construction, so
        ' later changes in ReportModel do not reach an already built report.
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        ' Ngay_in is called here, so its result is fixed when the report is created, not when it
        ' is printed.
        Ngay_in.Text = ReportModel.Ngay_in()
        ' This assignment must come before Binding, which reads DataSource at each Add call;
        ' binding first would hand every control whatever DataSource held before.
        Me.DataSource = dt
        Binding()
    End Sub

    ''' <summary>
    ''' Binds each control to a field of the same name in DataSource. Each call passes the
    ''' DataSource value current at that moment, so DataSource should be set before this runs.
    ''' </summary>
    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        ' Day-first pattern: 5 March 2001 prints as 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        ' Same day-first pattern as the birth date.
        Ngay_nhap_hoc.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", DataSource, "Ngon_ngu_dao_tao")
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")

        ' Course cells bind to the same DataSource as the student labels above.
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        So_tin_chi.DataBindings.Add("Text", DataSource, "So_tin_chi")
        ' n1 keeps one decimal, so a mark of 7.46 prints as 7.5.
        TBCMH_CaoNhat.DataBindings.Add("Text", DataSource, "TBCMH_CaoNhat", "{0:n1}")
        ' Like TBCMH_CaoNhat, this keeps one decimal, so 6.04 prints as 6.0, with the decimal
        ' separator taken from the current culture.
        DiemSo_CaoNhat.DataBindings.Add("Text", DataSource, "DiemSo_CaoNhat", "{0:n1}")
        ' No format string is given, so the letter grade prints exactly as stored.
        DiemChu_CaoNhat.DataBindings.Add("Text", DataSource, "DiemChu_CaoNhat")

        ' The grade average keeps two decimals: 3.456 prints as 3.46.
        TBCHT.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        ' Bound without a format string, so the count prints as the column holds it.
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
    End Sub

End Class
End Namespace
