Namespace TorvoLor
''' <summary>
''' The list of students under forced withdrawal that rptBangTongHopThongKe_XetLenLop_BuocThoiHoc
''' prints in its report footer: one row for each row of dtSV.
''' </summary>
Public Class rptBangTongHopThongKe_XetLenLop_BuocThoiHoc_sub
    Public Sub New(ByVal dtSV As DataTable)
        MyBase.New()
        InitializeComponent()
        Me.DataSource = dtSV
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
    End Sub
End Class
End Namespace
