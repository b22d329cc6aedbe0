' Builds a DevExpress report whose controls are bound, row by row, to named columns of the
' DataTable given to the constructor.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptIXLAVIO_DanhMonHoc_CTDT
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        ' Set before the bindings below, since each binding takes this DataSource as its source.
        Me.DataSource = dt
        Ky_hieu.DataBindings.Add("Text", DataSource, "Ky_hieu")
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        Ten_tieng_anh.DataBindings.Add("Text", DataSource, "Ten_tieng_anh")
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
        Ten_khoa.DataBindings.Add("Text", DataSource, "Ten_khoa")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Khoa_hoc")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        So.DataBindings.Add("Text", DataSource, "So")

        ' These three controls also carry each row's ID_mon in Tag, apart from the displayed Text.
        Ky_hieu.DataBindings.Add("Tag", DataSource, "ID_mon")
        Ten_mon.DataBindings.Add("Tag", DataSource, "ID_mon")
        Ten_tieng_anh.DataBindings.Add("Tag", DataSource, "ID_mon")


    End Sub
End Class
End Namespace
