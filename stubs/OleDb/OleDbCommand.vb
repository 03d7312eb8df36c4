' Stand-in for System.Data.OleDb.OleDbCommand, OleDbParameter, OleDbParameterCollection and OleDbType, written from
' BabyMonitor's callers: the command runs its Jet SQL, translated by JetSql, as a Mono.Data.Sqlite command on its
' connection's SQLite file; "?" parameters bind by position, as in OleDb.
Imports System.ComponentModel
Imports System.Collections.Generic
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits Component

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Property CommandText() As String = ""
        Public Property Connection() As OleDbConnection

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Using c As SqliteCommand = ToSqlite()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        ' A SQLite command for the current text and parameters.
        Friend Function ToSqlite() As SqliteCommand
            Dim c As New SqliteCommand(JetSql.Translate(CommandText), If(Connection Is Nothing, Nothing, Connection.Sqlite))
            For Each p As OleDbParameter In _parameters
                c.Parameters.Add(p.ToSqlite())
            Next
            Return c
        End Function
    End Class

    Public Enum OleDbType
        [Integer] = 3
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        VarWChar = 202
        LongVarWChar = 203
        LongVarBinary = 205
    End Enum

    Public Class OleDbParameter
        Private _typeSet As Boolean
        Private _oleDbType As OleDbType = OleDbType.VarWChar

        Public Property ParameterName() As String = ""
        Public Property Size() As Integer
        Public Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Property IsNullable() As Boolean
        Public Property Precision() As Byte
        Public Property Scale() As Byte
        Public Property SourceColumn() As String = ""
        Public Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Property SourceColumnNullMapping() As Boolean
        Public Property Value() As Object

        ''' <summary>
        ''' Unlike OleDb, which infers the type from Value when none has been set, this getter keeps
        ''' giving VarWChar until a type is set, and ToSqlite then leaves the SQLite parameter's
        ''' DbType unset.
        ''' </summary>
        Public Property OleDbType() As OleDbType
            Get
                Return _oleDbType
            End Get
            Set(ByVal value As OleDbType)
                _oleDbType = value
                _typeSet = True
            End Set
        End Property

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType)
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer,
                       ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte,
                       ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion,
                       ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer,
                       ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte,
                       ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion,
                       ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Friend Function ToSqlite() As SqliteParameter
            ' Unnamed, so that it binds to the next "?" whatever its OleDb name (SQLite would match names).
            Dim p As New SqliteParameter()
            If _typeSet Then
                Select Case _oleDbType
                    Case OleDbType.Integer : p.DbType = DbType.Int32
                    Case OleDbType.Double : p.DbType = DbType.Double
                    Case OleDbType.Date : p.DbType = DbType.DateTime
                    Case OleDbType.Boolean : p.DbType = DbType.Boolean
                    Case OleDbType.LongVarBinary : p.DbType = DbType.Binary
                    Case Else : p.DbType = DbType.String
                End Select
            End If
            ' Size, IsNullable, Precision and Scale are not carried over, so none of them reaches
            ' the database, as they would through OleDb.
            p.Direction = Direction
            p.SourceColumn = SourceColumn
            p.SourceVersion = SourceVersion
            p.SourceColumnNullMapping = SourceColumnNullMapping
            p.Value = Value
            Return p
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Overloads Function Add(ByVal name As String, ByVal dataType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter(name, dataType)
            MyBase.Add(p)
            Return p
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter()
            p.ParameterName = name
            p.Value = value
            MyBase.Add(p)
            Return p
        End Function
    End Class

End Namespace
