' Stand-in for Jet 4.0's OLE DB provider (System.Data.OleDb), which Mono does not implement.
' Compiled into the program off Windows only: the program's OleDb calls bind to these classes,
' which hand the SQL on to SQLite through Mono.Data.Sqlite; worklog.mdb here is an SQLite file.
' Jet's Excel driver (SELECT INTO an Excel 8.0 workbook) is handed on to NPOI.
' Only the members the program calls are here.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Module JetErrors
        ''' <summary>
        ''' Runs an SQLite call and reports a column the table lacks as Jet does on Chinese Windows:
        ''' Jet takes an unknown name for a parameter that has no value.
        ''' </summary>
        Friend Function Jet(ByVal work As Func(Of Integer)) As Integer
            Try
                Return work()
            Catch ex As SqliteException When ex.Message.Contains("no such column")
                Throw New InvalidOperationException("至少一个参数没有被指定值。", ex)
            End Try
        End Function
    End Module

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
            Dim excel As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(Inner.CommandText,
                "^\s*select \* into \[Excel 8\.0;database=(?<file>[^\]]+)\]\.(?<sheet>\w+) from (?<table>\w+)\s*$",
                Text.RegularExpressions.RegexOptions.IgnoreCase)
            If excel.Success Then Return ExportToExcel(excel.Groups("file").Value, excel.Groups("sheet").Value, excel.Groups("table").Value)
            ' Jet's Yes/No (bit) column is never Null: existing and new rows read False.
            Inner.CommandText = Text.RegularExpressions.Regex.Replace(Inner.CommandText, "(add column \S+ bit)\s*$",
                "$1 NOT NULL ON CONFLICT REPLACE DEFAULT 0", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return Jet(Function() Inner.ExecuteNonQuery())
        End Function

        ''' <summary>
        ''' Jet's Excel driver for SELECT INTO: a new .xls workbook at file with one sheet holding
        ''' the table's column names and every row, written through NPOI.
        ''' </summary>
        Private Function ExportToExcel(ByVal file As String, ByVal sheetName As String, ByVal table As String) As Integer
            Dim rows As New DataTable
            Jet(Function() New SqliteDataAdapter(New SqliteCommand("SELECT * FROM [" & table & "]", Inner.Connection)).Fill(rows))
            Dim book As New NPOI.HSSF.UserModel.HSSFWorkbook
            Dim sheet = book.CreateSheet(sheetName)
            Dim header = sheet.CreateRow(0)
            For c As Integer = 0 To rows.Columns.Count - 1
                header.CreateCell(c).SetCellValue(rows.Columns(c).ColumnName)
            Next
            For r As Integer = 0 To rows.Rows.Count - 1
                Dim line = sheet.CreateRow(r + 1)
                For c As Integer = 0 To rows.Columns.Count - 1
                    line.CreateCell(c).SetCellValue(rows.Rows(r)(c).ToString())
                Next
            Next
            Using stream As New IO.FileStream(file.Replace("\", "/"), IO.FileMode.CreateNew)
                book.Write(stream)
            End Using
            Return rows.Rows.Count
        End Function
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As SqliteDataAdapter

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Inner = New SqliteDataAdapter(selectCommand.Inner)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Jet(Function() Inner.Fill(dataTable))
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Jet(Function() Inner.Update(dataTable))
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly Inner As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Inner = New SqliteCommandBuilder(adapter.Inner)
        End Sub
    End Class
End Namespace
