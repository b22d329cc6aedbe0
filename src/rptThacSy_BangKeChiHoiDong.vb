' Builds a DevExpress payment listing for a master's examination council from a DataTable. Rows
' are grouped under headers by Chuyen_nganh, and each cell is bound to a column of the same name.
' The constructor fills the titles, sets the data source and then adds the bindings. When the
' document starts, the report's BeforePrint handler resets the counter. Each detail row's
' BeforePrint handler then gives one running number to each run of consecutive rows that share a
' Ma_cb.
Imports ESS.Bussines
Namespace TorvoLor
Public Class rptThacSy_BangKeChiHoiDong
    ''' <summary>
    ''' This running number is reset only when each document starts, so it carries on across field
    ''' groups.
    ''' </summary>
    Private STT As Integer = 0
    ''' <summary>
    ''' Holds the Ma_cb of the previous detail row so the next row can tell whether the staff member
    ''' changed.
    ''' </summary>
    Private Ma_cb As String = ""
    ''' <summary>
    ''' DataSource must be assigned before Binding runs, because every binding passes Me.DataSource
    ''' as its data source.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de As String)
        InitializeComponent()
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de.Text = Tieu_de
        Me.DataSource = dt
        Binding()
    End Sub

    ''' <summary>
    ''' Besides Text, the Tag of the staff and amount cells is also bound to the row's Ma_cb.
    ''' </summary>
    Private Sub Binding()
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Chuyen_nganh"))
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Hoc_ham_hoc_vi.DataBindings.Add("Text", Me.DataSource, "Hoc_ham_hoc_vi")
        Don_vi.DataBindings.Add("Text", Me.DataSource, "Don_vi")
        Ma_so_thue.DataBindings.Add("Text", Me.DataSource, "Ma_so_thue")
        So_tai_khoan.DataBindings.Add("Text", Me.DataSource, "So_tai_khoan")
        Ten_ngan_hang.DataBindings.Add("Text", Me.DataSource, "Ten_ngan_hang")
        Chuc_danh_hd.DataBindings.Add("Text", Me.DataSource, "Chuc_danh_hd")
        So_gio_chuan.DataBindings.Add("Text", Me.DataSource, "So_gio_chuan")
        So_gio_chuan_phan_bien.DataBindings.Add("Text", Me.DataSource, "So_gio_chuan_phan_bien")
        Tong_so_gio_chuan.DataBindings.Add("Text", Me.DataSource, "Tong_so_gio_chuan")
        ' The "{0:n0}" format shows whole amounts with group separators that depend on the
        ' culture, so 1500000 prints as 1,500,000 in en-US.
        So_tien_gio_chuan.DataBindings.Add("Text", Me.DataSource, "So_tien_gio_chuan", "{0:n0}")

        So_tien_chi.DataBindings.Add("Text", Me.DataSource, "So_tien_chi", "{0:n0}")
        Tong_so_tien_chi.DataBindings.Add("Text", Me.DataSource, "Tong_so_tien_chi", "{0:n0}")

        So_tien_thue.DataBindings.Add("Text", Me.DataSource, "So_tien_thue", "{0:n0}")
        So_tien_nhan.DataBindings.Add("Text", Me.DataSource, "So_tien_nhan", "{0:n0}")

        Ho_ten_sinh_vien.DataBindings.Add("Text", Me.DataSource, "Ho_ten_sinh_vien")


        'Bind HoTen
        Ho_ten.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
        'Bind Hocham_hocvi
        Hoc_ham_hoc_vi.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
        'Bind DonVi
        Don_vi.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
        'Bind Ma_so_thue
        Ma_so_thue.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
        'Bind So_tai_khoan
        So_tai_khoan.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
        'Bind Ten_ngan_hang
        Ten_ngan_hang.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
        'Bind So_tien_chi
        So_tien_chi.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
        'Bind Tong_so_tien_chi
        Tong_so_tien_chi.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
        'Bind So_tien_thue
        So_tien_thue.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
        'Bind So_tien_nhan
        So_tien_nhan.DataBindings.Add("Tag", Me.DataSource, "Ma_cb")
    End Sub

    ''' <summary>
    ''' Runs each time a document is generated, so a regenerated report restarts numbering at 1.
    ''' </summary>
    Private Sub rptThacSy_BangKeChiHoiDong_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        STT = 0
        Ma_cb = ""
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim Ma_can_bo As String = Me.Report.GetCurrentColumnValue("Ma_cb")
        ' Only a change from the previous row advances the number. For Ma_cb values A, A, B, A,
        ' the rows print 1, 1, 2, 3.
        If (Ma_can_bo <> Ma_cb) Then
            STT += 1
            Ma_cb = Ma_can_bo
        End If
        Me.So_thu_tu.Text = STT
    End Sub
End Class
End Namespace
