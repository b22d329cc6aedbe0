' Builds a printable DevExpress grade sheet for one class and course from a student results table
' and a table of grade components. The constructor fills the header and signature labels from the
' first result row and from ReportModel. It then sets the data source, keeps the component table
' and calls Binding. Binding attaches the detail cells to result columns and adds one header cell
' and one data cell for each grade component.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports ESS.Bussines

Namespace TorvoLor
Public Class rptLANNONIA_NT_BangDiemKetThucHocPhan
    Dim mdtThanhPhanMon As DataTable
    Public Sub New(ByVal dt As DataTable, ByVal dtThanhPhanMon As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' Header text comes only from the first row, so dt needs at least one row; the other rows
        ' feed only the detail bindings.
        FacultyLabel.Text = "KHOA: " & dt.Rows(0)("Ten_khoa")
        tieu_de_in.Text = "BẢNG ĐIỂM KẾT QUẢ HỌC TẬP MÔN HỌC/MÔ ĐUN" & vbCrLf & "HỌC KỲ " & dt.Rows(0)("Hoc_ky") & ".NĂM HỌC " & dt.Rows(0)("Nam_hoc")

        ClassLabel.Text = "LỚP: " & dt.Rows(0)("Ten_lop") & ". - KHOÁ " & dt.Rows(0)("Ten_lop") & "."
        CourseLabel.Text = "MÔN HỌC/ MÔ ĐUN: " & dt.Rows(0)("Ten_mon") & "."
        HoursLabel.Text = "Số giờ: " & dt.Rows(0)("Tong_so_tiet") & " *Thời gian học từ……/……/…....đến …./…./…...*Ngày thi:…../…../……."

        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2

        ' Binding reads DataSource and mdtThanhPhanMon, so both have to be set before it is
        ' called.
        Me.DataSource = dt
        Me.mdtThanhPhanMon = dtThanhPhanMon

        Binding()
    End Sub

    Private Sub Binding()
        ' DIEM
        FullNameDataCell.DataBindings.Add("Text", DataSource, "Ho_ten")
        ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")

        AverageCell.DataBindings.Add("Text", DataSource, "TBCBP", "{0:n1}")
        ' The first row's Lan_thi sets the layout for the whole report. With "01", only the
        ' attempt-1 cells are bound and the attempt-2 cells stay empty. Otherwise, attempt 1 shows
        ' the *_Lan1 fields and attempt 2 shows the current Diem_thi and TBCMH.
        If DataSource.Rows(0)("Lan_thi") = "01" Then
            Diem_thi_L1.DataBindings.Add("Text", DataSource, "Diem_thi", "{0:n1}")
            CourseAverageAttempt1Cell.DataBindings.Add("Text", DataSource, "TBCMH", "{0:n1}")
        Else
            Diem_thi_L1.DataBindings.Add("Text", DataSource, "Diem_thi_Lan1", "{0:n1}")
            Diem_thi_L2.DataBindings.Add("Text", DataSource, "Diem_thi", "{0:n1}")
            CourseAverageAttempt1Cell.DataBindings.Add("Text", DataSource, "TBCMH_Lan1", "{0:n1}")
            CourseAverageAttempt2Cell.DataBindings.Add("Text", DataSource, "TBCMH", "{0:n1}")
        End If
        Diem_chu.DataBindings.Add("Text", DataSource, "Diem_chu")
        Diem_so.DataBindings.Add("Text", DataSource, "Diem_so")
        NoteDataCell.DataBindings.Add("Text", DataSource, "Ghi_chu")
        ' New cells go in at the template cell's position, and the index moves up after each
        ' insert. This keeps the components in table order and pushes the template cell to the
        ' end, where it stands for the last component.
        Dim iIndexCell As Integer = Me.cellDataThanhPhan.Index
        ' The template width is split evenly, so a 120-wide cell with 3 components gives each
        ' inserted cell a width of 40.
        Dim space As Double = Me.cellDataThanhPhan.WidthF / mdtThanhPhanMon.Rows.Count
        For index = 0 To mdtThanhPhanMon.Rows.Count - 1
            If index = mdtThanhPhanMon.Rows.Count - 1 Then
                Me.cellHeaderThanhPhan.Text = mdtThanhPhanMon.Rows(index)("Ky_hieu").ToString()
                ' Each component is bound by its Ky_hieu value, so dt must have a column with that
                ' name.
                Me.cellDataThanhPhan.DataBindings.Add("Text", Me.DataSource, mdtThanhPhanMon.Rows(index)("Ky_hieu").ToString())
                Continue For
            End If
            'add column header
            Dim newCell As DevExpress.XtraReports.UI.XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
            Me.XrTableRow10.InsertCell(newCell, iIndexCell)

            newCell.Text = mdtThanhPhanMon.Rows(index)("Ky_hieu").ToString()
            newCell.WidthF = space

            'add cell data 
            Dim newDataCell As DevExpress.XtraReports.UI.XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
            Me.XrTableRow12.InsertCell(newDataCell, iIndexCell)
            newDataCell.DataBindings.Add("Text", Me.DataSource, mdtThanhPhanMon.Rows(index)("Ky_hieu").ToString())
            newDataCell.WidthF = space
            iIndexCell += 1
        Next
    End Sub

End Class
End Namespace
