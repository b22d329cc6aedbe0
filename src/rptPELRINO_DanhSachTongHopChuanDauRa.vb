' Builds a DevExpress tabular report over a DataTable supplied by the caller. Each detail row
' shows several leading columns, followed by repeated column sets that share the suffixes Diem,
' XepLoai, SoQD, NgayQD and GhiChu under the prefixes GDTC, GDQP, CDRTH and CDRNN. The constructor
' runs the designer setup and assigns the table as the data source. It then adds three group bands
' keyed on Ten_he, Khoa_hoc and Ten_khoa, stamps the heading label with the current time and binds
' every cell to its column. During printing, a BeforePrint handler rewrites the Khoa_hoc header
' text just before it is drawn.
Imports System.Drawing.Printing

Namespace TorvoLor
Partial Public Class rptPELRINO_DanhSachTongHopChuanDauRa
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Label whose designer text is replaced in the constructor by the export timestamp.
    ''' </summary>
    Friend WithEvents Tieu_de2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDTC_Diem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDTC_XepLoai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDTC_SoQD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDTC_NgayQD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDTC_GhiChu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDQP_Diem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDQP_XepLoai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDQP_SoQD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDQP_NgayQD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GDQP_GhiChu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CDRTH_DiemLT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CDRTH_DiemTH As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CDRTH_Diem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CDRTH_XepLoai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CDRTH_HoiDongThi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CDRTH_SoQD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell70 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell96 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell97 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell98 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell99 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell100 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell101 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell102 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell103 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell104 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell105 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell106 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell107 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell108 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell109 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell110 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell111 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell112 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell113 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell114 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell115 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell116 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell117 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand

    ''' <summary>
    ''' InitializeComponent must run first because it creates the bands and cells that the following
    ''' lines configure and bind.
    ''' </summary>
    Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        ' A group band starts a new group whenever its field's value changes between consecutive
        ' rows. How the three bands nest follows each band's Level, not the order of these Add
        ' calls.
        GroupHeader3.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_he"))
        GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Khoa_hoc"))
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_khoa"))
        ' The time is read once, at construction, in day/month/year order with a 24-hour clock. A
        ' report built now and printed later still shows the construction moment.
        Tieu_de2.Text = String.Format("Thời điểm xuất dữ liệu: ({0})", Date.Now.ToString("dd/MM/yyyy HH:mm"))
        ' Bindings must run after DataSource is assigned, because each binding passes
        ' Me.DataSource as it stands when the binding is added.
        Bindings()
    End Sub

    Private Sub Bindings()
        ' These three header cells bind to the same columns used as group fields, so each header
        ' prints the value that opened its group.
        Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")

        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' The format string pads day and month to two digits and prints a four-digit year, so a
        ' single-digit day gains a leading zero. The other NgayQD bindings use the same format.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        GDTC_Diem.DataBindings.Add("Text", Me.DataSource, "GDTC_Diem")
        GDTC_XepLoai.DataBindings.Add("Text", Me.DataSource, "GDTC_XepLoai")
        GDTC_SoQD.DataBindings.Add("Text", Me.DataSource, "GDTC_SoQD")
        GDTC_NgayQD.DataBindings.Add("Text", Me.DataSource, "GDTC_NgayQD", "{0:dd/MM/yyyy}")
        GDTC_GhiChu.DataBindings.Add("Text", Me.DataSource, "GDTC_GhiChu")
        GDQP_Diem.DataBindings.Add("Text", Me.DataSource, "GDQP_Diem")
        GDQP_XepLoai.DataBindings.Add("Text", Me.DataSource, "GDQP_XepLoai")
        GDQP_SoQD.DataBindings.Add("Text", Me.DataSource, "GDQP_SoQD")
        GDQP_NgayQD.DataBindings.Add("Text", Me.DataSource, "GDQP_NgayQD", "{0:dd/MM/yyyy}")
        GDQP_GhiChu.DataBindings.Add("Text", Me.DataSource, "GDQP_GhiChu")
        CDRTH_Diem.DataBindings.Add("Text", Me.DataSource, "CDRTH_Diem")
        ' Cell names and column names differ here, so a column rename in the query has to be
        ' matched in these string arguments, not in the cell names.
        CDRTH_DiemLT.DataBindings.Add("Text", Me.DataSource, "CDRTH_Diem_LyThuyet")
        CDRTH_DiemTH.DataBindings.Add("Text", Me.DataSource, "CDRTH_Diem_ThucHanh")
        CDRTH_XepLoai.DataBindings.Add("Text", Me.DataSource, "CDRTH_XepLoai")
        CDRTH_HoiDongThi.DataBindings.Add("Text", Me.DataSource, "CDRTH_HoiDongThi")
        CDRTH_SoQD.DataBindings.Add("Text", Me.DataSource, "CDRTH_SoQD")
        CDRTH_NgayQD.DataBindings.Add("Text", Me.DataSource, "CDRTH_NgayQD", "{0:dd/MM/yyyy}")
        CDRTH_GhiChu.DataBindings.Add("Text", Me.DataSource, "CDRTH_GhiChu")
        ' The CDRNN set binds one Diem column and has no separate LyThuyet or ThucHanh cells,
        ' unlike the CDRTH set above.
        CDRNN_Diem.DataBindings.Add("Text", Me.DataSource, "CDRNN_Diem")
        CDRNN_XepLoai.DataBindings.Add("Text", Me.DataSource, "CDRNN_XepLoai")
        CDRNN_HoiDongThi.DataBindings.Add("Text", Me.DataSource, "CDRNN_HoiDongThi")
        CDRNN_SoQD.DataBindings.Add("Text", Me.DataSource, "CDRNN_SoQD")
        CDRNN_NgayQD.DataBindings.Add("Text", Me.DataSource, "CDRNN_NgayQD", "{0:dd/MM/yyyy}")
        CDRNN_GhiChu.DataBindings.Add("Text", Me.DataSource, "CDRNN_GhiChu")


        Trang_thai.DataBindings.Add("Text", Me.DataSource, "Trang_thai")

    End Sub

    ''' <summary>
    ''' The binding fills Khoa_hoc.Text before this handler runs for each printed group header. The
    ''' handler then prepends the prefix to that bound value, so a bound value of 12 prints as "Khóa
    ''' 12", and the prefix does not pile up across groups.
    ''' </summary>
    Private Sub Khoa_hoc_BeforePrint(sender As Object, e As PrintEventArgs) Handles Khoa_hoc.BeforePrint
        Khoa_hoc.Text = "Khóa " & Khoa_hoc.Text
    End Sub
End Class
End Namespace
