Namespace TorvoLor
''' <summary>The council members of the parent report, one row each, numbered in order.</summary>
Public Class rptThacSy_QuyetDinhThanhLapHoiDongBaoVeCaNhan_sub
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        Hoc_ham_hoc_vi.DataBindings.Add("Text", Me.DataSource, "Hoc_ham_hoc_vi")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Don_vi.DataBindings.Add("Text", Me.DataSource, "Don_vi")
        Chuc_danh_hd.DataBindings.Add("Text", Me.DataSource, "Chuc_danh_hd")
    End Sub
End Class
End Namespace
