' Stand-in for the maker's framework: the database helper (Melralin.Solutions.swdbhelper.dbHelper).
Imports System.Data.SqlClient

Namespace Melralin.Solutions.swdbhelper
    Public Class dbHelper
        Public Shared Function ExecuteReader(ByVal connection As SqlConnection, ByVal cmdType As CommandType, ByVal sql As String) As SqlDataReader
            Return NewCommand(connection, cmdType, sql).ExecuteReader()
        End Function

        Public Shared Function ExecuteNonQuery(ByVal connection As SqlConnection, ByVal cmdType As CommandType, ByVal sql As String) As Integer
            Return NewCommand(connection, cmdType, sql).ExecuteNonQuery()
        End Function

        Private Shared Function NewCommand(ByVal connection As SqlConnection, ByVal cmdType As CommandType, ByVal sql As String) As SqlCommand
            If connection.State = ConnectionState.Closed Then connection.Open()
            Return New SqlCommand(sql, connection) With {.CommandType = cmdType}
        End Function
    End Class
End Namespace
