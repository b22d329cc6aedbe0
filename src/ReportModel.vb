Namespace TorvoLor
''' <summary>
''' The report titles and date texts that the reports read. The calling program sets the titles
''' before it builds a report; a title may also be set for one function code (ChucNang), and a
''' function with no title of its own reads the general one.
''' </summary>
Public Module ReportModel
    Private ReadOnly mTitles As New Dictionary(Of String, String)

    Private Function Title(name As String, chucNang As Integer) As String
        Dim value As String = Nothing
        If chucNang <> 0 AndAlso mTitles.TryGetValue(name & "#" & chucNang, value) Then Return value
        If mTitles.TryGetValue(name, value) Then Return value
        Return ""
    End Function

    Private Sub SetTitle(name As String, chucNang As Integer, value As String)
        mTitles(If(chucNang = 0, name, name & "#" & chucNang)) = value
    End Sub

    Public Property Tieu_de_ten_bo(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_ten_bo", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_ten_bo", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_ten_truong(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_ten_truong", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_ten_truong", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_phong_ban(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_phong_ban", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_phong_ban", chucNang, value)
        End Set
    End Property

    ''' <summary>The place of signing, e.g. "Hà Nội"; the date texts follow it.</summary>
    Public Property Tieu_de_noi_ki(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_noi_ki", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_noi_ki", chucNang, value)
        End Set
    End Property

    ''' <summary>The report title of a function.</summary>
    Public Property Tieu_de1(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de1", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de1", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_chuc_danh1(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_chuc_danh1", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_chuc_danh1", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_chuc_danh2(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_chuc_danh2", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_chuc_danh2", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_chuc_danh3(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_chuc_danh3", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_chuc_danh3", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_chuc_danh4(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_chuc_danh4", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_chuc_danh4", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_nguoi_ki1(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_nguoi_ki1", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_nguoi_ki1", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_nguoi_ki2(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_nguoi_ki2", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_nguoi_ki2", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_nguoi_ki3(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_nguoi_ki3", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_nguoi_ki3", chucNang, value)
        End Set
    End Property

    Public Property Tieu_de_nguoi_ki4(Optional chucNang As Integer = 0) As String
        Get
            Return Title("Tieu_de_nguoi_ki4", chucNang)
        End Get
        Set(value As String)
            SetTitle("Tieu_de_nguoi_ki4", chucNang, value)
        End Set
    End Property

    ''' <summary>The signed-in user, which the calling program sets.</summary>
    Public Property gobjUser As New NguoiDung()

    ''' <summary>", ngày 16 tháng 9 năm 2022" for today: the text that follows the place of signing.</summary>
    Public Function GetReportDate() As String
        Return GetReportDate(Date.Today)
    End Function

    Public Function GetReportDate(ngay As Date) As String
        Return ", ngày " & ngay.Day & " tháng " & ngay.Month & " năm " & ngay.Year
    End Function

    ''' <summary>A date written to the administrative standard: days below 10 and the months
    ''' January and February take a leading zero, e.g. "ngày 07 tháng 02 năm 2022".</summary>
    Public Function GetReportDateChuan(ngay As Date) As String
        Return "ngày " & ngay.Day.ToString("00") & " tháng " & If(ngay.Month <= 2, ngay.Month.ToString("00"), ngay.Month.ToString()) & " năm " & ngay.Year
    End Function

    ''' <summary>The place and date of signing, e.g. "Hà Nội, ngày 16 tháng 9 năm 2022".</summary>
    Public Function Tieu_de_ngay_ki(Optional chucNang As Integer = 0) As String
        Return Tieu_de_noi_ki(chucNang) & GetReportDate()
    End Function

    ''' <summary>The printing date, e.g. "In ngày 9 tháng 11 năm 2021".</summary>
    Public Function Ngay_in() As String
        Return "In ngày " & Date.Today.Day & " tháng " & Date.Today.Month & " năm " & Date.Today.Year
    End Function

    ''' <summary>Roman numerals for 1 to 3999; "" for anything else.</summary>
    Public Function ToRoman(so As Integer) As String
        If so < 1 OrElse so > 3999 Then Return ""
        Dim values = {1000, 900, 500, 400, 100, 90, 50, 40, 10, 9, 5, 4, 1}
        Dim symbols = {"M", "CM", "D", "CD", "C", "XC", "L", "XL", "X", "IX", "V", "IV", "I"}
        Dim result As New Text.StringBuilder()
        For i = 0 To values.Length - 1
            While so >= values(i)
                result.Append(symbols(i))
                so -= values(i)
            End While
        Next
        Return result.ToString()
    End Function

    ''' <summary>Capitalises the first letter of each word and lowers the rest, e.g. "nguyễn VĂN an"
    ''' becomes "Nguyễn Văn An". Spaces stay as they are.</summary>
    Public Function VietHoaChuCaiDau(chuoi As String) As String
        If String.IsNullOrEmpty(chuoi) Then Return chuoi
        Dim words = chuoi.Split(" "c)
        For i = 0 To words.Length - 1
            If words(i).Length > 0 Then words(i) = Char.ToUpper(words(i)(0)) & words(i).Substring(1).ToLower()
        Next
        Return String.Join(" ", words)
    End Function

    ''' <summary>
    ''' Replaces each Vietnamese accented letter with its base letter, e.g. "Đào" becomes "Dao".
    ''' Characters not in the table pass through unchanged. An empty string returns "", and Nothing
    ''' throws on Length.
    ''' </summary>
    Public Function ChuyenSangKhongDau(ByVal mystr As String) As String
        Dim MangKyTu1(), MangKyTu2() As String
        MangKyTu1 = {"aàáảãạăằắẳẵặâầấẩẫậ",
          "AÀÁẢÃẠĂẰẮẲẴẶÂẦẤẨẪẬ",
          "ÒÒÓỎÕỌÔỒỐỔỖỘƠỜỚỞỠỢ",
          "EÈÉẺẼẸÊỀẾỂỄỆ",
          "UÙÚỦŨỤƯỪỨỬỮỰ",
          "IÌÍỈĨỊ",
          "YỲÝỶỸỴ",
          "Đ",
          "oòóỏõọôồốổỗộơờớởỡợ",
          "eèéẻẽẹêềếểễệ",
          "uùúủũụưừứửữự",
          "iìíỉĩị",
          "yỳýỷỹỵ",
          "đ"}

        MangKyTu2 = {"a", "A", "O", "E", "U", "I", "Y", "D", "o", "e", "u", "i", "y", "d"}

        Dim result As String = ""
        For i As Integer = 0 To mystr.Length - 1
            Dim letter As String = mystr.Substring(i, 1)
            Dim sRes As String = letter
            For j As Integer = 0 To MangKyTu1.Length - 1
                ' The first group containing the character decides the replacement.
                If (MangKyTu1(j).IndexOf(letter, StringComparison.Ordinal) >= 0) Then
                    sRes = MangKyTu2(j)
                    Exit For
                End If
            Next
            result = result & sRes
        Next
        Return result
    End Function
End Module

''' <summary>The signed-in user: the unit (ID_dv) and the user's id.</summary>
Public Class NguoiDung
    Public Property ID_dv As Integer
    Public Property UserID As Integer
End Class
End Namespace
