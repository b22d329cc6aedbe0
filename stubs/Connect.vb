' Stand-in for the school's database access library (TELVILIOConnect.Connect, also reached as
' DallaRix.Connect) and its SQL Server database, which can't be had here. SelectTable runs the
' given query on a local SQLite database (Mono.Data.Sqlite), the file named by the setting
' DatabaseFile, after translating the little T-SQL the queries use: the dbo. prefix, and
' CONVERT(VARCHAR(n), date, 103), which gives the date as dd/MM/yyyy.
Imports System.Configuration
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace TELVILIOConnect
    Public Class Connect
        ''' <summary>The SQLite database file; by default the appSettings key "DatabaseFile".</summary>
        Public Shared Property DatabaseFile As String = ConfigurationManager.AppSettings("DatabaseFile")

        ''' <summary>The rows of a query as a DataTable. Values, where given, are the parameters @p0, @p1, ...</summary>
        Public Shared Function SelectTable(sql As String, ParamArray values As Object()) As DataTable
            Using conn As New SqliteConnection("Data Source=" & DatabaseFile & ";FailIfMissing=True")
                conn.Open()
                Using cmd As New SqliteCommand(ToSqlite(sql), conn)
                    For i = 0 To values.Length - 1
                        cmd.Parameters.AddWithValue("@p" & i, values(i))
                    Next
                    Dim dt As New DataTable()
                    Using adapter As New SqliteDataAdapter(cmd)
                        adapter.Fill(dt)
                    End Using
                    Return dt
                End Using
            End Using
        End Function

        ''' <summary>The query with its T-SQL turned into SQLite: no dbo. prefix, and
        ''' CONVERT(VARCHAR(n), x, 103) as strftime('%d/%m/%Y', x).</summary>
        Public Shared Function ToSqlite(sql As String) As String
            sql = Regex.Replace(sql, "\bdbo\.", "", RegexOptions.IgnoreCase)
            Return Regex.Replace(sql, "CONVERT\s*\(\s*N?VARCHAR\s*\(\s*\d+\s*\)\s*,\s*([^,()]+?)\s*,\s*103\s*\)", "strftime('%d/%m/%Y', $1)", RegexOptions.IgnoreCase)
        End Function
    End Class
End Namespace

Namespace DallaRix
    ''' <summary>The same library under the name another part of the program uses.</summary>
    Public Class Connect
        Inherits TELVILIOConnect.Connect
    End Class
End Namespace
