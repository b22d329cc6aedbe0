' Fills a student-list printout's header, title and signature labels from the constructor's
' strings, then ties three detail fields to the data source through Binding. Binding reads
' DataSource when it is called, so DataSource must be assigned first.
Namespace TorvoLor
Public Class rptGALRARO_DSSV_Thieu1LoaiGiayTo

#Region " Contructors "

    Public Sub New(ByVal Tieu_de_ten_bo As String, _
                   ByVal Tieu_de_ten_truong As String, _
                   ByVal Tieu_de_ten_giay_to As String, _
                   ByVal Tieu_de_he_khoa As String, _
                   ByVal Tieu_de_noi_ky As String, _
                   ByVal Tieu_de_chuc_danh1 As String, _
                   ByVal Tieu_de_chuc_danh3 As String, _
                   ByVal Tieu_de_nguoi_ky1 As String, _
                   ByVal Tieu_de_nguoi_ky3 As String)

        MyBase.New()

        'This Call is required by the Windows Forms Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        ' The caller's document name gets a fixed prefix, so passing "X" displays "Thiếu: X".
        Me.Tieu_de_ten_giay_to.Text = "Thiếu: " & Tieu_de_ten_giay_to
        Me.Tieu_de_he_khoa.Text = Tieu_de_he_khoa
        Tieu_de_trang_in.Text = "DANH SÁCH SINH VIÊN"
        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        ' The sign date is taken once, when the object is built, not when it prints.
        Tieu_de_ngay_ky.Text = GetReportDate()
        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3

    End Sub

#End Region

#Region " Public Methods "

    Public Sub Binding()
        ' Each field binds by column name, so the source must expose Ma_sv, Ho_ten and Ngay_sinh.
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' The space after the colon is part of the format, so a date prints as " 05/03/2001" with
        ' a leading space.
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0: dd/MM/yyyy}")
    End Sub

#End Region

End Class
End Namespace
