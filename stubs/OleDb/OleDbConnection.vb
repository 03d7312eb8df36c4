' Stand-in for System.Data.OleDb.OleDbConnection (Mono has no OleDb and Linux no Jet), written from BabyMonitor's
' callers: it opens, through Mono.Data.Sqlite, the SQLite file that the Jet connection string's Data Source names.
Imports System.ComponentModel
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Component

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                Close()
                _sqlite = Nothing
                _connectionString = If(value, "")
            End Set
        End Property

        Public ReadOnly Property State() As ConnectionState
            Get
                If _sqlite Is Nothing Then Return ConnectionState.Closed
                Return _sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If _sqlite IsNot Nothing Then _sqlite.Close()
        End Sub

        ' The SQLite connection for the Data Source: "Provider=...;Data Source="<folder>\Default.mdb";...", the
        ' value quoted or not, with Windows backslashes turned into this platform's separator.
        Friend ReadOnly Property Sqlite() As SqliteConnection
            Get
                If _sqlite Is Nothing Then
                    Dim jet As New DbConnectionStringBuilder()
                    jet.ConnectionString = _connectionString
                    Dim file As String = CStr(jet("Data Source")).Replace("\"c, Path.DirectorySeparatorChar)
                    Dim b As New SqliteConnectionStringBuilder()
                    b.DataSource = file
                    b.FailIfMissing = True
                    _sqlite = New SqliteConnection(b.ToString())
                End If
                Return _sqlite
            End Get
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _sqlite IsNot Nothing Then _sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
