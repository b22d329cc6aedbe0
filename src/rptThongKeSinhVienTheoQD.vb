' Fills a report from a caller-supplied DataTable: the constructor sets the table as data source,
' binds thirteen labels to same-named columns, then shows the given title.
Namespace TorvoLor
Public Class rptThongKeSinhVienTheoQD

    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de As String)
        InitializeComponent()
        ' Binding reads Me.DataSource, so the table must be assigned before it is called.
        Me.DataSource = dt
        Binding()
        ' The title is set once as plain text rather than bound to a column.
        mTieu_de.Text = Tieu_de
    End Sub

    ''' <summary>
    ''' Each Text property binds to the column with the identical name, so renaming a column in the
    ''' table requires the same rename here.
    ''' </summary>
    Private Sub Binding()
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Tong_so.DataBindings.Add("Text", Me.DataSource, "Tong_so")
        Nam.DataBindings.Add("Text", Me.DataSource, "Nam")
        Nu.DataBindings.Add("Text", Me.DataSource, "Nu")
        BaoLuu_SoluongQuyetDinh.DataBindings.Add("Text", Me.DataSource, "BaoLuu_SoluongQuyetDinh")
        ThoiHoc_SoLuongQuyetDinh.DataBindings.Add("Text", Me.DataSource, "ThoiHoc_SoLuongQuyetDinh")
        XetHocTiep_SoLuongQuyetDinh.DataBindings.Add("Text", Me.DataSource, "XetHocTiep_SoLuongQuyetDinh")
        BaoLuu_SoQuyetDinh.DataBindings.Add("Text", Me.DataSource, "BaoLuu_SoQuyetDinh")
        ThoiHoc_SoQuyetDinh.DataBindings.Add("Text", Me.DataSource, "ThoiHoc_SoQuyetDinh")
        XetHocTiep_SoQuyetDinh.DataBindings.Add("Text", Me.DataSource, "XetHocTiep_SoQuyetDinh")
        BaoLuu_SoSinhVien.DataBindings.Add("Text", Me.DataSource, "BaoLuu_SoSinhVien")
        ThoiHoc_SoSinhVien.DataBindings.Add("Text", Me.DataSource, "ThoiHoc_SoSinhVien")
        XetHocTiep_SoSinhVien.DataBindings.Add("Text", Me.DataSource, "XetHocTiep_SoSinhVien")
    End Sub

End Class
End Namespace
