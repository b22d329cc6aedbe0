Imports TorvoLor

''' <summary>Does the calling program's part: sets the titles, builds the rows, constructs a report
''' and prints it as text to the console.</summary>
Module Example
    Sub Main()
        ' Setting a title without a function code stores the general title, which every function
        ' code without its own title falls back to; set the titles before the report is
        ' constructed.
        ReportModel.Tieu_de_ten_bo = "BỘ GIÁO DỤC VÀ ĐÀO TẠO"
        ReportModel.Tieu_de_ten_truong = "TRƯỜNG ĐẠI HỌC MẪU"
        ReportModel.Tieu_de_noi_ki = "Hà Nội"

        Dim dt As New DataTable()
        dt.Columns.Add("Ho_ten", GetType(String))
        dt.Columns.Add("Ngay_sinh", GetType(Date))
        dt.Columns.Add("Gioi_tinh", GetType(String))
        dt.Columns.Add("Noi_sinh", GetType(String))
        dt.Columns.Add("Dan_toc", GetType(String))
        dt.Columns.Add("Xep_hang", GetType(String))
        dt.Columns.Add("TBCHT", GetType(Double))
        dt.Columns.Add("So_hieu", GetType(String))
        dt.Columns.Add("So_vao_so", GetType(String))
        ' Rows.Add fills the columns by position, so each value must follow the column order above
        ' and fit its type: a Date for Ngay_sinh, a Double for TBCHT.
        dt.Rows.Add("Nguyễn Văn An", New Date(2001, 3, 14), "Nam", "Hà Nội", "Kinh", "Giỏi", 8.4, "CC 012345", "CC-0001")
        dt.Rows.Add("Trần Thị Bình", New Date(2002, 11, 2), "Nữ", "Nam Định", "Kinh", "Khá", 7.2, "CC 012346", "CC-0002")

        Dim report As New rptSoGocCapChungChi(dt, "SỔ GỐC CẤP CHỨNG CHỈ", "Khóa 2023")
        ' Using disposes the standard output stream once the export has written to it.
        Using output = Console.OpenStandardOutput()
            report.ExportToText(output)
        End Using
    End Sub
End Module
