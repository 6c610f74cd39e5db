' Keeps one shared MySQL connection and opens it from the conexao_db setting only while it is
' closed, reporting through a Boolean whether it opened.
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports MySql.Data.MySqlClient

Module Connection
    Public Conn As New MySqlConnection
    Dim Result As Boolean
    Public Function OpenDB() As Boolean

        Try
            If Conn.State = ConnectionState.Closed Then

                Conn.ConnectionString = My.Settings.conexao_db
                Conn.Open()
                Result = True

            End If
        Catch ex As Exception
            Result = False
        End Try
        ' When the connection was not closed, Result keeps whatever the previous call stored.
        Return Result
    End Function

End Module
