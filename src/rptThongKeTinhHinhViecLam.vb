' Shows a caller-supplied title and binds five controls' Text to the same-named columns of the
' given DataTable.
Namespace TorvoLor
Public Class rptThongKeTinhHinhViecLam
    Sub New(dt As DataTable, mTieu_de As String)

        ' This call is required by the designer.
        InitializeComponent()
        Tieu_de.Text = mTieu_de
        Me.DataSource = dt
        ' This must come after DataSource is set, because each binding reads Me.DataSource at the
        ' moment it is added.
        Call Binding()
    End Sub

    Private Sub Binding()
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Tong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        Thoi_hoc.DataBindings.Add("Text", Me.DataSource, "Thoi_hoc")
        Dang_hoc.DataBindings.Add("Text", Me.DataSource, "Dang_hoc")
        Tot_nghiep.DataBindings.Add("Text", Me.DataSource, "Tot_nghiep")
    End Sub

End Class
End Namespace
