' Stand-in for Jet 4.0's OLE DB provider (System.Data.OleDb), which Mono does not implement.
' Compiled into the program off Windows only: the program's OleDb calls bind to these classes,
' which hand the SQL on to SQLite through Mono.Data.Sqlite; worklog.mdb here is an SQLite file.
' Only the members the program calls are here.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Inner = New SqliteConnection("Data Source=" & DataFile(connectionString))
        End Sub

        ''' <summary>
        ''' Jet's Data Source: |DataDirectory| is the program's folder, a bare name is relative to the
        ''' current directory, the case of the file name does not matter, and the file must exist.
        ''' </summary>
        Private Shared Function DataFile(ByVal connectionString As String) As String
            Dim source As String = ""
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then source = pair(1).Trim()
            Next
            source = source.Replace("|DataDirectory|", Windows.Forms.Application.StartupPath).Replace("\", "/")
            Dim full As String = IO.Path.GetFullPath(source)
            Dim folder As String = IO.Path.GetDirectoryName(full)
            If IO.Directory.Exists(folder) Then
                For Each candidate As String In IO.Directory.GetFiles(folder)
                    If String.Equals(IO.Path.GetFileName(candidate), IO.Path.GetFileName(full), StringComparison.OrdinalIgnoreCase) Then Return candidate
                Next
            End If
            Throw New IO.FileNotFoundException("找不到文件“" & full & "”。", full)
        End Function

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Inner As SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Inner = New SqliteCommand(cmdText, connection.Inner)
        End Sub

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As SqliteDataAdapter

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Inner = New SqliteDataAdapter(selectCommand.Inner)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Inner.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Inner.Update(dataTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly Inner As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Inner = New SqliteCommandBuilder(adapter.Inner)
        End Sub
    End Class
End Namespace
