' Stand-in for System.Data.OleDb's data adapter: DbDataAdapter's own Fill and Update do the work
' through the OleDb stand-in's commands.
Imports System.Data.Common

Namespace Global.System.Data.OleDb
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class
End Namespace
