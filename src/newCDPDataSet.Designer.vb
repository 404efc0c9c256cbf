'------------------------------------------------------------------------------
' The typed DataSet of the data screens, written by hand: the tables their designers bind and
' the TableAdapters that fill them from, and write them back to, the database that
' My.Settings.newCDPConnectionString names. The database is SQLite (newCDP.db, through Mono's
' Mono.Data.Sqlite), standing in for the Access file the program was made with.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Partial Public Class newCDPDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("newCDPDataSet")
        AddTable("cdpChecker", "ACTIVITY_CODE", "SUBJECT_CODE", "SUBJECT_NAME", "ACTIVITY_NAME")
        AddTable("cdpSchedule", "SUBJECT_CODE", "SUBJECT_NAME", "DAY", "TIME_SCHEDULE")
        Me.cdpChecker.Columns.Add("DEADLINE", GetType(Global.System.DateTime))
        Me.cdpChecker.Columns.Add("SUBMITTED_ON", GetType(Global.System.DateTime))
    End Sub

    ''' <summary>Adds a table of text columns whose first column is the key.</summary>
    Private Sub AddTable(ByVal name As String, ByVal ParamArray columns As String())
        Dim table As Global.System.Data.DataTable = Me.Tables.Add(name)
        For Each column As String In columns
            table.Columns.Add(column, GetType(String))
        Next
        table.PrimaryKey = New Global.System.Data.DataColumn() {table.Columns(0)}
    End Sub

    Public ReadOnly Property cdpChecker() As Global.System.Data.DataTable
        Get
            Return Me.Tables("cdpChecker")
        End Get
    End Property

    Public ReadOnly Property cdpSchedule() As Global.System.Data.DataTable
        Get
            Return Me.Tables("cdpSchedule")
        End Get
    End Property
End Class

Namespace newCDPDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes one table. The command builder derives the parameterised INSERT, UPDATE
    ''' and DELETE from the SELECT and the table's key.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Protected Sub New(ByVal selectCommandText As String)
            Me.adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, My.Settings.newCDPConnectionString)
            Dim builder As New Global.Mono.Data.Sqlite.SqliteCommandBuilder(Me.adapter)
            builder.ConflictOption = Global.System.Data.ConflictOption.OverwriteChanges
        End Sub

        Public Property ClearBeforeFill() As Boolean = True

        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return Me.adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataRows As Global.System.Data.DataRow()) As Integer
            Return Me.adapter.Update(dataRows)
        End Function
    End Class

    Public Class cdpCheckerTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("SELECT ACTIVITY_CODE, SUBJECT_CODE, SUBJECT_NAME, ACTIVITY_NAME, DEADLINE, SUBMITTED_ON FROM cdpChecker")
        End Sub
    End Class

    Public Class cdpScheduleTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("SELECT SUBJECT_CODE, SUBJECT_NAME, DAY, TIME_SCHEDULE FROM cdpSchedule")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property cdpCheckerTableAdapter() As cdpCheckerTableAdapter

        Public Property cdpScheduleTableAdapter() As cdpScheduleTableAdapter

        ''' <summary>
        ''' Sends the added, then the changed, then the deleted rows of each table whose adapter is
        ''' set, and returns the number of rows written.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As newCDPDataSet) As Integer
            Dim adapters As TableAdapterBase() = {Me.cdpCheckerTableAdapter, Me.cdpScheduleTableAdapter}
            Dim tables As Global.System.Data.DataTable() = {dataSet.cdpChecker, dataSet.cdpSchedule}
            Dim result As Integer = 0
            For Each state As Global.System.Data.DataViewRowState In {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                For i As Integer = 0 To adapters.Length - 1
                    Dim rows As Global.System.Data.DataRow() = tables(i).Select(Nothing, Nothing, state)
                    If adapters(i) IsNot Nothing AndAlso rows.Length > 0 Then
                        result += adapters(i).Update(rows)
                    End If
                Next
            Next
            Return result
        End Function
    End Class
End Namespace
