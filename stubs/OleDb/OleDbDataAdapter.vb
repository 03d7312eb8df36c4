' Stand-in for System.Data.OleDb.OleDbDataAdapter, written from BabyMonitor's callers: each Fill or Update hands
' the designer's commands (as Mono.Data.Sqlite commands, SQL translated from Jet) and table mappings to a
' SqliteDataAdapter, which does the work.
Imports System.ComponentModel
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Inherits Component

        Private ReadOnly _tableMappings As New DataTableMappingCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Property SelectCommand() As OleDbCommand
        Public Property InsertCommand() As OleDbCommand
        Public Property UpdateCommand() As OleDbCommand
        Public Property DeleteCommand() As OleDbCommand

        Public ReadOnly Property TableMappings() As DataTableMappingCollection
            Get
                Return _tableMappings
            End Get
        End Property

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Run(Function(a) a.Fill(dataSet))
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Run(Function(a) a.Fill(dataSet, srcTable))
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Run(Function(a) a.Fill(dataTable))
        End Function

        Public Function Update(ByVal dataSet As DataSet) As Integer
            Return Run(Function(a) a.Update(dataSet))
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Run(Function(a) a.Update(dataTable))
        End Function

        ''' <summary>
        ''' Unlike the real OleDbDataAdapter, which runs its own commands over OLE DB, each call
        ''' here builds a new SqliteDataAdapter from cloned table mappings and ToSqlite conversions
        ''' of the commands, and disposes those conversions afterwards.
        ''' </summary>
        Private Function Run(ByVal job As Func(Of SqliteDataAdapter, Integer)) As Integer
            Using a As New SqliteDataAdapter()
                For Each m As DataTableMapping In _tableMappings
                    a.TableMappings.Add(CType(CType(m, ICloneable).Clone(), DataTableMapping))
                Next
                If SelectCommand IsNot Nothing Then a.SelectCommand = SelectCommand.ToSqlite()
                If InsertCommand IsNot Nothing Then a.InsertCommand = InsertCommand.ToSqlite()
                If UpdateCommand IsNot Nothing Then a.UpdateCommand = UpdateCommand.ToSqlite()
                If DeleteCommand IsNot Nothing Then a.DeleteCommand = DeleteCommand.ToSqlite()
                Try
                    Return job(a)
                Finally
                    For Each c As SqliteCommand In New SqliteCommand() {a.SelectCommand, a.InsertCommand, a.UpdateCommand, a.DeleteCommand}
                        If c IsNot Nothing Then c.Dispose()
                    Next
                End Try
            End Using
        End Function
    End Class

End Namespace
