' Stand-in for System.Data.OleDb's command: runs its SQL on the connection's SQLite database, with
' the parameters bound by position to the ? marks, as in OLE DB; their names play no part.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbCommand
        Inherits DbCommand

        Private oleDbConnection As OleDbConnection
        Private ReadOnly oleDbParameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        ''' <summary>
        ''' The timeout is kept but never passed to the SQLite command, and it starts at 0, unlike
        ''' OleDbCommand, which defaults to 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows Property Connection As OleDbConnection
            Get
                Return oleDbConnection
            End Get
            Set(ByVal value As OleDbConnection)
                oleDbConnection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return oleDbConnection
            End Get
            Set(ByVal value As DbConnection)
                oleDbConnection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return oleDbParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return oleDbParameters
            End Get
        End Property

        Private Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, oleDbConnection.Inner)
            For Each parameter As OleDbParameter In oleDbParameters
                command.Parameters.Add(New SqliteParameter With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return ToSqlite().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ''' <summary>
        ''' This does nothing, unlike OleDbCommand, whose Cancel asks the provider to stop a running
        ''' command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class
End Namespace
