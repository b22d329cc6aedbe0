' Prints a list of graduating students from a DataTable, with per-row fields and summary counts
' and percentages in footer labels. The constructor fills header texts and binds each detail label
' to a column. Five counters are shared across the event handlers. The report's BeforePrint resets
' them, each Detail row adds to them, and the footer labels read them. The footer values are right
' only if every Detail row prints before those labels do.
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rptPELRINO_DanhSachSinhVienTotNghiep
    ''' <summary>
    ''' Counts are reset to zero each time the report document is generated.
    ''' </summary>
    Dim mXuat_sac As Integer
    Dim mGioi As Integer
    Dim mKha As Integer
    Dim mTrung_binh As Integer
    Dim mTong_sv As Integer
    ''' <summary>
    ''' DataSource is assigned before Bindings runs because Bindings passes Me.DataSource to every
    ''' binding. The header texts come from shared ReportModel values, and only the second title
    ''' varies per call.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de2 As String)
        InitializeComponent()
        ' Tên bộ 
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        ' Tên trường
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' Tiêu đề 2
        Me.Tieu_de2.Text = Tieu_de2
        Me.DataSource = dt
        Bindings()
    End Sub
    ''' <summary>
    ''' Each label binds to the column of the same name, so dt must contain every one of these
    ''' columns. TBCHT10 and TBCHT use two decimals, so 7.5 shows as "7.50".
    ''' </summary>
    Private Sub Bindings()
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Me.Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Me.Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Me.Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Me.Quoc_tich.DataBindings.Add("Text", Me.DataSource, "Quoc_tich")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        Me.TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
        Me.TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        Me.Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Me.Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
    End Sub

    ''' <summary>
    ''' Without this reset, generating the same report instance a second time would add onto the
    ''' previous totals.
    ''' </summary>
    Private Sub rptPELRINO_DanhSachSinhVienTotNghiep_BeforePrint(sender As Object, e As PrintEventArgs) Handles MyBase.BeforePrint
        mXuat_sac = 0
        mGioi = 0
        mKha = 0
        mTrung_binh = 0
        mTong_sv = 0
    End Sub

    ''' <summary>
    ''' The sentence is built from mTong_sv alone, so it shows the number of Detail rows processed
    ''' so far.
    ''' </summary>
    Private Sub XrLabel5_BeforePrint(sender As Object, e As PrintEventArgs) Handles lblTong_sv.BeforePrint
        lblTong_sv.Text = "Danh sách này có " & mTong_sv & " sinh viên, trong đó:"
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As PrintEventArgs) Handles Detail.BeforePrint
        ' Footer cells read these counts, so every row must pass here before the ReportFooter
        ' prints. IDs outside 1–4 add only to mTong_sv, so the four classes can sum to less than
        ' the total. A DBNull ID_xep_loai adds only to mTong_sv.
        Select Case CInt(If(IsDBNull(Me.Report.GetCurrentColumnValue("ID_xep_loai")), 0, Me.Report.GetCurrentColumnValue("ID_xep_loai")))
            Case 1
                mXuat_sac += 1
            Case 2
                mGioi += 1
            Case 3
                mKha += 1
            Case 4
                mTrung_binh += 1
        End Select
        mTong_sv += 1

    End Sub

    Private Sub TLXuat_sac_BeforePrint(sender As Object, e As PrintEventArgs) Handles TLXuat_sac.BeforePrint
        ' / gives a Double, so 3 of 7 students is 300 / 7 = 42.857…, shown as "42.86%". With no
        ' rows mTong_sv is 0 and the percentage is shown as 0.
        TLXuat_sac.Text = Math.Round(If(mTong_sv = 0, 0, (mXuat_sac * 100) / mTong_sv), 2, MidpointRounding.AwayFromZero) & "%"
    End Sub

    ''' <summary>
    ''' This uses the same rounding as TLXuat_sac. For example, 2 of 8 students gives 200 / 8 = 25,
    ''' which is shown as "25%".
    ''' </summary>
    Private Sub TLGioi_BeforePrint(sender As Object, e As PrintEventArgs) Handles TLGioi.BeforePrint
        TLGioi.Text = Math.Round(If(mTong_sv = 0, 0, (mGioi * 100) / mTong_sv), 2, MidpointRounding.AwayFromZero) & "%"
    End Sub

    Private Sub TLKha_BeforePrint(sender As Object, e As PrintEventArgs) Handles TLKha.BeforePrint
        TLKha.Text = Math.Round(If(mTong_sv = 0, 0, (mKha * 100) / mTong_sv), 2, MidpointRounding.AwayFromZero) & "%"

    End Sub

    Private Sub TLTrung_binh_BeforePrint(sender As Object, e As PrintEventArgs) Handles TLTrung_binh.BeforePrint
        TLTrung_binh.Text = Math.Round(If(mTong_sv = 0, 0, (mTrung_binh * 100) / mTong_sv), 2, MidpointRounding.AwayFromZero) & "%"

    End Sub

    ''' <summary>
    ''' The Integer counter becomes the label text through VB's implicit conversion to String.
    ''' </summary>
    Private Sub Xuat_sac_BeforePrint(sender As Object, e As PrintEventArgs) Handles Xuat_sac.BeforePrint
        Xuat_sac.Text = mXuat_sac
    End Sub

    Private Sub Kha_BeforePrint(sender As Object, e As PrintEventArgs) Handles Kha.BeforePrint
        Kha.Text = mKha

    End Sub

    Private Sub Gioi_BeforePrint(sender As Object, e As PrintEventArgs) Handles Gioi.BeforePrint
        Gioi.Text = mGioi

    End Sub

    Private Sub Trung_binh_BeforePrint(sender As Object, e As PrintEventArgs) Handles Trung_binh.BeforePrint
        Trung_binh.Text = mTrung_binh

    End Sub
End Class
End Namespace
