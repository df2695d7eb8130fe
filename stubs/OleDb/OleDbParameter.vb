' Stand-in for System.Data.OleDb's parameter: a value bound by position; the name plays no part.
Imports System.Data.Common

Namespace Global.System.Data.OleDb
    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>
        ''' This does nothing, unlike OleDbParameter, whose ResetDbType returns the type to the one
        ''' inferred from Value.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class
End Namespace
