Imports Microsoft.Win32
Imports MySql.Data.MySqlClient

Public NotInheritable Class Arquivo
    Private Shared Function ObterConexao() As MySqlConnection
        Return New MySqlConnection(My.Settings.conexao_agenda)
    End Function

    Public Shared Sub CarregarLista(ListView1 As ListView)
        Try
            Using conexao As MySqlConnection = ObterConexao()
                conexao.Open()
                Dim query As String = "SELECT * FROM lives_a WHERE Tipo = '2 -Executar Live Programada' ORDER BY item"
                Using comando As New MySqlCommand(query, conexao)
                    Using dados As MySqlDataReader = comando.ExecuteReader()
                        ' A failed connection or query exits before this line, so the previous
                        ' rows stay listed.
                        ListView1.Items.Clear() ' Limpar o ListView antes de carregar os dados

                        While dados.Read()
                            Dim item As Object = ListView1.Items.Add(dados.Item(0))
                            ' Column 0 is the item text and columns 1 to 6 are its subitems, so
                            ' the query needs seven or more columns.
                            For i As Integer = 1 To 6
                                item.SubItems.Add(dados.Item(i))
                            Next
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub Abrir(arquivo As String)
        Dim p As New ProcessStartInfo()
        ' With the .NET Framework default of shell execute, links and documents open in their
        ' associated program. Mono's shell execute never reaches xdg-open, so there it is called.
        ' A link that is still empty opens nothing.
        If arquivo = "" Then Return
        p.FileName = arquivo
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            p.FileName = "xdg-open"
            p.Arguments = """" & arquivo & """"
        End If
        Process.Start(p)
    End Sub

End Class
