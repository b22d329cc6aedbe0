' Builds a report from a given DataTable by binding each of its columns, by name, to the Text of
' the report control with the same name.
Namespace TorvoLor
Public Class rptOBVIVIA_BangPhanLoaiXepLoaiTotNghiep

    Sub New(ByVal dt As DataTable)
        InitializeComponent()
        ' DataSource must be set before Binding runs, because every binding there reads
        ' Me.DataSource.
        Me.DataSource = dt
        Binding()
    End Sub

    Private Sub Binding()
        ' Each third argument must match a column name in the DataTable passed to New.
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Tong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")

        ' From here on, each count column is paired with its TL_ column, and each is bound to the
        ' control of the same name.
        Me.Xuat_sac.DataBindings.Add("Text", Me.DataSource, "Xuat_sac")
        Me.TL_Xuat_sac.DataBindings.Add("Text", Me.DataSource, "TL_Xuat_sac")

        Me.Gioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
        Me.TL_Gioi.DataBindings.Add("Text", Me.DataSource, "TL_Gioi")

        Me.Kha.DataBindings.Add("Text", Me.DataSource, "Kha")
        Me.TL_Kha.DataBindings.Add("Text", Me.DataSource, "TL_Kha")

        Me.Trung_binh.DataBindings.Add("Text", Me.DataSource, "Trung_binh")
        Me.TL_Trung_binh.DataBindings.Add("Text", Me.DataSource, "TL_Trung_binh")

        Me.Khong_dat.DataBindings.Add("Text", Me.DataSource, "Khong_dat")
        Me.TL_Khong_dat.DataBindings.Add("Text", Me.DataSource, "TL_Khong_dat")
    End Sub

End Class
End Namespace
