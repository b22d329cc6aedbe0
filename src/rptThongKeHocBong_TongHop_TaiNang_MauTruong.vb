' Builds a report over the caller's DataView: the constructor sets the view as the data source,
' fills the title and header labels, then binds each detail and z-prefixed control's Text to a
' column of that view.
Imports ESS.Bussines
Namespace TorvoLor
Public Class rptThongKeHocBong_TongHop_TaiNang_MauTruong
    Public Sub New(ByVal dt As DataView, ByVal _Tieu_de As String, ByVal _Tieu_de2 As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        ' This runs after InitializeComponent because the labels exist only once it has run.
        Me.Tieu_de1.Text = _Tieu_de
        Me.Tieu_de2.Text = _Tieu_de2
        ' These header texts are copied from ReportModel when the report is built.
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_phong_ban.Text = ReportModel.Tieu_de_phong_ban

        ' Each binding looks up its column by name in the DataView, so the view must contain every
        ' column named here.
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Si_so.DataBindings.Add("Text", Me.DataSource, "Si_so")
        Me.So_suat.DataBindings.Add("Text", Me.DataSource, "So_xuat")
        Me.So_suat_dat.DataBindings.Add("Text", Me.DataSource, "So_suat_dat")
        Me.Muc1.DataBindings.Add("Text", Me.DataSource, "Muc1")
        Me.Muc2.DataBindings.Add("Text", Me.DataSource, "Muc2")
        Me.Muc3.DataBindings.Add("Text", Me.DataSource, "Muc3")

        ' The z-prefixed controls read the same columns as the detail controls above.
        Me.zSo_suat.DataBindings.Add("Text", Me.DataSource, "So_xuat")
        Me.zSo_suat_dat.DataBindings.Add("Text", Me.DataSource, "So_suat_dat")
        Me.zSi_so.DataBindings.Add("Text", Me.DataSource, "Si_so")

        Me.zMuc1.DataBindings.Add("Text", Me.DataSource, "Muc1")
        Me.zMuc2.DataBindings.Add("Text", Me.DataSource, "Muc2")
        Me.zMuc3.DataBindings.Add("Text", Me.DataSource, "Muc3")

    End Sub


End Class
End Namespace
