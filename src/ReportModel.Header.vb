Namespace TorvoLor
''' <summary>
''' The columns of the grade sheet (GarviLin_Report_Complex), which the calling program fills
''' before it builds the report.
''' </summary>
Partial Module ReportModel
    ''' <summary>The columns in print order. A key that starts with "_dynamic" stands for the groups of
    ''' ListHeaderDynamicTable (its Tag picks them in complex mode); every other key is one fixed column.</summary>
    Public Property HeaderTable As New Dictionary(Of String, CellReport)

    ''' <summary>The groups of sub-columns, one dictionary a group, sub-columns in print order.</summary>
    Public Property ListHeaderDynamicTable As New List(Of Dictionary(Of String, CellReport))
End Module

''' <summary>One column of the grade sheet: its title and width, and the data column its values come from.</summary>
Public Class CellReport
    Public Property Text As String = ""
    Public Property Width As Single
    Public Property Angle As Integer
    Public Property TextAlignment As DevExpress.XtraPrinting.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    ''' <summary>The data column shown in the column; "" leaves the column blank.</summary>
    Public Property DataBinding As String = ""
    ''' <summary>The format string of a fixed column's values, e.g. "{0:0.00}".</summary>
    Public Property Format As String
    ''' <summary>For a "_dynamic" column in complex mode: the start of the keys of the groups it takes.</summary>
    Public Property Tag As String = ""
End Class
End Namespace
