Namespace TorvoLor
Public Class rptBELTAREX_TongHopDiem_HocPhanTTCK_TheoNganh
    ''' <summary>
    ''' Running sum of Tong_sv over the rows printed so far, and the divisor of every share computed
    ''' below.
    ''' </summary>
    Dim mTong_sv As Integer = 0
    Dim mA, mB, mC, mD, mF, mI As Integer
    Public Sub New(dt As DataTable, Tieu_de1 As String, Tieu_de2 As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Must be set before Binding runs, since every binding there reads Me.DataSource.
        Me.DataSource = dt
        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4

        Binding()
    End Sub

    Private Sub Binding()
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Ma_khoi_nganh.DataBindings.Add("Text", Me.DataSource, "Ma_khoi_nganh")
        ' Tong_sv and zTong_sv show the same column, but only Tong_sv has a handler that adds into
        ' mTong_sv.
        Tong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        zTong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        A.DataBindings.Add("Text", Me.DataSource, "A")
        B.DataBindings.Add("Text", Me.DataSource, "B")
        C.DataBindings.Add("Text", Me.DataSource, "C")
        D.DataBindings.Add("Text", Me.DataSource, "D")
        F.DataBindings.Add("Text", Me.DataSource, "F")
        I.DataBindings.Add("Text", Me.DataSource, "I")

        TLA.DataBindings.Add("Text", Me.DataSource, "TLA")
        TLB.DataBindings.Add("Text", Me.DataSource, "TLB")
        TLC.DataBindings.Add("Text", Me.DataSource, "TLC")
        TLD.DataBindings.Add("Text", Me.DataSource, "TLD")
        TLF.DataBindings.Add("Text", Me.DataSource, "TLF")
        TLI.DataBindings.Add("Text", Me.DataSource, "TLI")

        Gioi.DataBindings.Add("Text", Me.DataSource, "A")
        Kha.DataBindings.Add("Text", Me.DataSource, "B")
        Trung_binh.DataBindings.Add("Text", Me.DataSource, "C")
        Trung_binh_yeu.DataBindings.Add("Text", Me.DataSource, "D")
        Kem.DataBindings.Add("Text", Me.DataSource, "F")
        Chua_xep_loai.DataBindings.Add("Text", Me.DataSource, "I")
        TLGioi.DataBindings.Add("Text", Me.DataSource, "TLA")
        TLKha.DataBindings.Add("Text", Me.DataSource, "TLB")
        TLTrung_binh.DataBindings.Add("Text", Me.DataSource, "TLC")
        TLTrung_binh_yeu.DataBindings.Add("Text", Me.DataSource, "TLD")
        TLKem.DataBindings.Add("Text", Me.DataSource, "TLF")
        TLChua_xep_loai.DataBindings.Add("Text", Me.DataSource, "TLI")

        ' The z labels for counts are bound to the per-row columns, with no handler summing them
        ' in this class.
        zA.DataBindings.Add("Text", Me.DataSource, "A")
        zB.DataBindings.Add("Text", Me.DataSource, "B")
        zC.DataBindings.Add("Text", Me.DataSource, "C")
        zD.DataBindings.Add("Text", Me.DataSource, "D")
        zF.DataBindings.Add("Text", Me.DataSource, "F")
        zI.DataBindings.Add("Text", Me.DataSource, "I")
        zGioi.DataBindings.Add("Text", Me.DataSource, "A")
        zKha.DataBindings.Add("Text", Me.DataSource, "B")
        zTrung_binh.DataBindings.Add("Text", Me.DataSource, "C")
        zTrung_binh_yeu.DataBindings.Add("Text", Me.DataSource, "D")
        zKem.DataBindings.Add("Text", Me.DataSource, "F")
        zChua_xep_loai.DataBindings.Add("Text", Me.DataSource, "I")

        ' Whatever this binding puts in zTLA is replaced by ZTLA_BeforePrint, which writes the
        ' computed share just before printing.
        zTLA.DataBindings.Add("Text", Me.DataSource, "A")

    End Sub

    Private Sub Tong_sv_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Tong_sv.BeforePrint
        ' Runs each time the label prints, which is once per detail row, so the total grows row by
        ' row. CInt throws if the bound text is empty or not numeric.
        mTong_sv += CInt(Tong_sv.Text)
    End Sub

    Private Sub A_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles A.BeforePrint
        mA += CInt(A.Text)
    End Sub

    Private Sub B_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles B.BeforePrint
        mB += CInt(B.Text)
    End Sub

    Private Sub C_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles C.BeforePrint
        mC += CInt(C.Text)
    End Sub

    Private Sub D_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles D.BeforePrint
        mD += CInt(D.Text)
    End Sub

    Private Sub F_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles F.BeforePrint
        mF += CInt(F.Text)
    End Sub

    Private Sub I_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles I.BeforePrint
        mI += CInt(I.Text)
    End Sub

    Private Sub ZTLA_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLA.BeforePrint
        ' Percentage of A over the total, rounded to two places with halves rounded away from
        ' zero. For example, mA = 1 and mTong_sv = 3 give 100 / 3 = 33.33. The product is taken in
        ' Integer before the value is widened to Double. If mTong_sv is 0, Double division gives
        ' NaN or Infinity instead of throwing.
        zTLA.Text = Math.Round(CType(mA * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub ZTLB_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLB.BeforePrint
        ' Same formula for B. The handlers through ZTLI differ only in which running sum they use.
        zTLB.Text = Math.Round(CType(mB * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub ZTLC_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLC.BeforePrint
        zTLC.Text = Math.Round(CType(mC * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub ZTLD_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLD.BeforePrint
        zTLD.Text = Math.Round(CType(mD * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub ZTLF_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLF.BeforePrint
        zTLF.Text = Math.Round(CType(mF * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub ZTLI_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLI.BeforePrint
        zTLI.Text = Math.Round(CType(mI * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub zTLGioi_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLGioi.BeforePrint
        zTLGioi.Text = Math.Round(CType(mA * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub zTLKha_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLKha.BeforePrint
        zTLKha.Text = Math.Round(CType(mB * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub zTLTrung_binh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLTrung_binh.BeforePrint
        zTLTrung_binh.Text = Math.Round(CType(mC * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub zTLTrung_binh_yeu_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLTrung_binh_yeu.BeforePrint
        ' Uses mD, matching the order in which Trung_binh_yeu was bound to column D.
        zTLTrung_binh_yeu.Text = Math.Round(CType(mD * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub zTLKem_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLKem.BeforePrint
        zTLKem.Text = Math.Round(CType(mF * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub zTLChua_xep_loai_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles zTLChua_xep_loai.BeforePrint
        ' Uses mI, the running sum of column I, so like the others it reflects only the rows
        ' printed before this label.
        zTLChua_xep_loai.Text = Math.Round(CType(mI * 100, Double) / CType(mTong_sv, Double), 2, MidpointRounding.AwayFromZero)
    End Sub
End Class
End Namespace
