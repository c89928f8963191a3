Imports System.Data.OleDb

Namespace WorkLogDataSetTableAdapters

    ''' <summary>
    ''' What the four table adapters share: a Jet connection from My.Settings.WorkLogConnectionString1,
    ''' a fill of the whole table in key order and an update through a command builder on the table's
    ''' own SELECT.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' When true, which is the default, FillWith empties the table before loading it, so a
        ''' refill replaces the rows already there instead of adding to them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True
        Private ReadOnly TableName As String
        Private ReadOnly OrderColumn As String

        ''' <summary>
        ''' Both names are pasted into the SQL text without quoting, so they must be plain
        ''' identifiers; the subclasses pass fixed ones.
        ''' </summary>
        Protected Sub New(ByVal tableName As String, ByVal orderColumn As String)
            Me.TableName = tableName
            Me.OrderColumn = orderColumn
        End Sub

        ''' <summary>
        ''' Loads every row of the table in key order, for example "SELECT * FROM worklog ORDER BY
        ''' 编号", and returns the number of rows loaded.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return FillWith(dataTable, "SELECT * FROM " & TableName & " ORDER BY " & OrderColumn)
        End Function

        ''' <summary>
        ''' The command builder is never read again, but creating it attaches it to the adapter,
        ''' which then derives the INSERT, UPDATE and DELETE for each changed row from the table's
        ''' SELECT. Without it, Update has no commands for changed rows.
        ''' </summary>
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Dim connection As New OleDbConnection(My.Settings.WorkLogConnectionString1)
            Dim adapter As New OleDbDataAdapter(New OleDbCommand("SELECT * FROM " & TableName, connection))
            Dim builder As New OleDbCommandBuilder(adapter)
            Return adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Each value becomes an unnamed "?" parameter in the order given. The parameters bind by
        ''' position, so the values must follow the order of the question marks in sql.
        ''' </summary>
        Protected Function FillWith(ByVal table As DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Dim command As New OleDbCommand(sql, New OleDbConnection(My.Settings.WorkLogConnectionString1))
            For Each value As Object In values
                command.Parameters.AddWithValue("?", value)
            Next
            If ClearBeforeFill Then table.Clear()
            Return New OleDbDataAdapter(command).Fill(table)
        End Function
    End Class

    Public Class worklogTableAdapter
        Inherits TableAdapterBase

        ' Named columns: on an old table without 紧急, 备注2 and 备注3 these queries fail, and
        ' Formmini.GengXin upgrades the table.
        Private Const SelectColumns As String = "SELECT 工作内容, 编号, 时间, 完成状态, 备注, 紧急, 备注2, 备注3 FROM worklog"

        Public Sub New()
            MyBase.New("worklog", "编号")
        End Sub

        ''' <summary>
        ''' Only rows whose 完成状态 is exactly '否', in 编号 order.
        ''' </summary>
        Public Function FillByNnFinished(ByVal dataTable As WorkLogDataSet.worklogDataTable) As Integer
            Return FillWith(dataTable, SelectColumns & " WHERE 完成状态 = '否' ORDER BY 编号")
        End Function

        ''' <summary>
        ''' 工作内容 goes to LIKE unchanged, so the caller supplies any wildcards: "%会%" matches every
        ''' content containing 会.
        ''' </summary>
        Public Function FillByCont(ByVal dataTable As WorkLogDataSet.worklogDataTable, ByVal 工作内容 As String) As Integer
            Return FillWith(dataTable, SelectColumns & " WHERE 工作内容 LIKE ? ORDER BY 编号", 工作内容)
        End Function

        ''' <summary>
        ''' Writes only the worklog table of the data set.
        ''' </summary>
        Public Overloads Function Update(ByVal dataSet As WorkLogDataSet) As Integer
            Return Update(dataSet.worklog)
        End Function
    End Class

    ''' <summary>
    ''' This adapter and the two below key on xuhao and use only the shared Fill and Update.
    ''' </summary>
    Public Class RiTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Ri", "xuhao")
        End Sub
    End Class

    Public Class xingqiTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("xingqi", "xuhao")
        End Sub
    End Class

    Public Class yueTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("yue", "xuhao")
        End Sub
    End Class
End Namespace
