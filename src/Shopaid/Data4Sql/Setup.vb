Imports System.Data.Common

Namespace Shopaid.Data4Sql
''' <summary>The client's setup, one row in the Setup table.</summary>
Public Class Setup
    ''' <summary>The client's name, read on Con, which must be open.</summary>
    Public Shared Function GetClientName(ByVal Con As DbConnection) As String
        Dim Cmd As DbCommand = Con.CreateCommand
        Cmd.CommandText = "SELECT ClientName FROM Setup"
        Return CStr(Cmd.ExecuteScalar)
    End Function
End Class
End Namespace
