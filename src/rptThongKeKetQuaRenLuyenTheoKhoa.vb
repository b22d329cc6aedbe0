' Builds a DevExpress report of grade counts and percentages per class from a DataTable passed to
' the constructor, grouped by the Ten_he column. The constructor fills the heading and signer
' labels, wires the data bindings and sums the table's Tong_sv column into one student count. As
' each detail row prints, handlers on the six count cells add the printed numbers into running
' totals, which the report-level BeforePrint zeros at the start of a pass. The zTL_ percentage
' cells divide those running totals by the table-wide count when they print, so they depend on the
' count cells having printed before them.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptThongKeKetQuaRenLuyenTheoKhoa
    ''' <summary>
    ''' Running grade totals, filled by the detail cells' BeforePrint handlers. They are cleared when
    ''' the report starts building a document, so they cover the rows of the current pass.
    ''' </summary>
    Dim Tong_xuat_sac As Integer
    Dim Tong_tot As Integer
    Dim Tong_kha As Integer
    Dim Tong_trung_binh As Integer
    Dim Tong_yeu As Integer
    Dim Tong_kem As Integer

    ''' <summary>
    ''' Student count across every row of the table, summed once in the constructor and never reset,
    ''' so it stays the same on every pass.
    ''' </summary>
    Dim mTong_sv As Integer

    ''' <summary>
    ''' Dt must have a Tong_sv column, because the loop below reads it. Tieu_de goes to the title
    ''' label, and the remaining labels come from ReportModel.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de As String)
        InitializeComponent()

        Me.Tieu_de.Text = Tieu_de
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        ' Binding runs while DataSource is still unset, and the table is assigned only on the next
        ' line.
        Call Binding()
        Me.DataSource = dt



        ' Each row's Tong_sv is converted to Integer and added in, regardless of its Ten_he group.
        ' For example, rows with 30 and 10 give 40.
        For i = 0 To dt.Rows.Count - 1
            mTong_sv += dt.Rows(i)("Tong_sv")


        Next

    End Sub
    Private Sub Binding()
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource,
                                       "Ten_lop")

        Me.Tong_sv.DataBindings.Add("Text", Me.DataSource,
                                    "Tong_sv")

        Me.Xuat_sac.DataBindings.Add("Text", Me.DataSource,
                                    "Xuat_sac")
        Me.TL_Xuat_sac.DataBindings.Add("Text", Me.DataSource,
                                    "tl_Xuat_sac", "{0:0.00}%")

        Me.Tot.DataBindings.Add("Text", Me.DataSource,
                                    "Tot")
        Me.TL_Tot.DataBindings.Add("Text", Me.DataSource,
                                    "TL_Tot", "{0:0.00}%")

        Me.Kha.DataBindings.Add("Text", Me.DataSource,
                                    "Kha")
        Me.TL_Kha.DataBindings.Add("Text", Me.DataSource,
                                    "TL_Kha", "{0:0.00}%")

        Me.Trung_binh.DataBindings.Add("Text", Me.DataSource,
                                    "Trung_binh")
        Me.TL_Trung_binh.DataBindings.Add("Text", Me.DataSource,
                                    "TL_Trung_binh", "{0:0.00}%")

        Me.Yeu.DataBindings.Add("Text", Me.DataSource,
                                    "Yeu")

        Me.TL_Yeu.DataBindings.Add("Text", Me.DataSource,
                                    "TL_Yeu", "{0:0.00}%")

        Me.Kem.DataBindings.Add("Text", Me.DataSource,
                                    "Kem")
        Me.TL_Kem.DataBindings.Add("Text", Me.DataSource,
                                    "TL_Kem", "{0:0.00}%")

        Me.zTong_sv.DataBindings.Add("Text", Me.DataSource,
                                          "Tong_sv")
        Me.ZXuat_sac.DataBindings.Add("Text", Me.DataSource, "Xuat_sac")

        Me.zTot.DataBindings.Add("Text", Me.DataSource, "Tot")

        Me.zKha.DataBindings.Add("Text", Me.DataSource, "Kha")

        Me.zTrung_binh.DataBindings.Add("Text", Me.DataSource, "Trung_binh")

        Me.zYeu.DataBindings.Add("Text", Me.DataSource, "Yeu")

        Me.zKem.DataBindings.Add("Text", Me.DataSource, "Kem")
        ' Adds Ten_he as the group field, so GroupHeader1 starts a new group whenever that value
        ' changes between consecutive rows.
        Me.GroupHeader1.GroupFields.Add(New GroupField("Ten_he"))
        Me.Ten_he.DataBindings.Add("Text", Me.DataSource,
                            "Ten_he")

    End Sub

    ''' <summary>
    ''' The numerator counts only the rows whose Xuat_sac cell has already printed in this pass. The
    ''' denominator is the whole table. For example, 8 of 40 gives 20, shown as "20%". Math.Round
    ''' drops trailing zeros, so 12.5 prints as "12.5%", not "12.50%" like the detail cells. If the
    ''' count is zero, the Double division yields NaN or Infinity instead of raising an error.
    ''' </summary>
    Private Sub zTL_Xuat_sac_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTL_Xuat_sac.BeforePrint
        Dim a As Double = (Tong_xuat_sac * 100) / mTong_sv
        zTL_Xuat_sac.Text = Math.Round(a, 2) & "%"
    End Sub

    Private Sub zTL_Tot_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTL_Tot.BeforePrint
        Dim a As Double = (Tong_tot * 100) / mTong_sv
        zTL_Tot.Text = Math.Round(a, 2) & "%"
    End Sub

    Private Sub zTL_Kha_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTL_Kha.BeforePrint
        Dim a As Double = (Tong_kha * 100) / mTong_sv
        zTL_Kha.Text = Math.Round(a, 2) & "%"
    End Sub

    Private Sub zTL_Trung_binh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTL_Trung_binh.BeforePrint
        Dim a As Double = (Tong_trung_binh * 100) / mTong_sv
        zTL_Trung_binh.Text = Math.Round(a, 2) & "%"
    End Sub

    Private Sub zTL_Yeu_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTL_Yeu.BeforePrint
        Dim a As Double = (Tong_yeu * 100) / mTong_sv
        zTL_Yeu.Text = Math.Round(a, 2) & "%"
    End Sub

    ''' <summary>
    ''' Works the same way as the other percentage handlers, using the running total of the Kem
    ''' cells.
    ''' </summary>
    Private Sub zTL_kem_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTL_kem.BeforePrint
        Dim a As Double = (Tong_kem * 100) / mTong_sv
        zTL_kem.Text = Math.Round(a, 2) & "%"
    End Sub

    ''' <summary>
    ''' Zeroing the totals at the start of each document build keeps a rebuilt document from adding
    ''' onto the totals of an earlier pass.
    ''' </summary>
    Private Sub Report_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Tong_xuat_sac = 0
        Tong_tot = 0
        Tong_kha = 0
        Tong_trung_binh = 0
        Tong_yeu = 0
        Tong_kem = 0
    End Sub

    ''' <summary>
    ''' IIf evaluates both branches. An empty cell adds 0, and any other text is implicitly
    ''' converted to Integer before it is added.
    ''' </summary>
    Private Sub Xuat_sac_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Xuat_sac.BeforePrint
        Tong_xuat_sac += IIf(Me.Xuat_sac.Text <> "", Me.Xuat_sac.Text, 0)
    End Sub

    Private Sub Tot_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Tot.BeforePrint
        Tong_tot += IIf(Me.Tot.Text <> "", Me.Tot.Text, 0)
    End Sub

    Private Sub Kha_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Kha.BeforePrint
        Tong_kha += IIf(Me.Kha.Text <> "", Me.Kha.Text, 0)
    End Sub

    Private Sub Trung_binh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Trung_binh.BeforePrint
        Tong_trung_binh += IIf(Me.Trung_binh.Text <> "", Me.Trung_binh.Text, 0)
    End Sub

    Private Sub Yeu_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Yeu.BeforePrint
        Tong_yeu += IIf(Me.Yeu.Text <> "", Me.Yeu.Text, 0)
    End Sub

    Private Sub Kem_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Kem.BeforePrint
        ' This handler feeds Tong_kem, which zTL_kem_BeforePrint later reads, so this cell must
        ' print before that one.
        Tong_kem += IIf(Me.Kem.Text <> "", Me.Kem.Text, 0)
    End Sub

End Class
End Namespace
