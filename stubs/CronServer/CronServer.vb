' Stand-in for the group's web server (handler.php and score.php), which can't be had here.
' It listens on 127.0.0.1:8080 and answers the requests that RenreLia makes, and no others.
' Its state stays in memory; each request and its answer are printed as one line.
Imports System.Collections.Specialized
Imports System.Net
Imports MySql.Data.MySqlClient

Module CronServer
    Private Const conexao As String = "server=127.0.0.1;user id=YOUR_DB_USER;Password=YOUR_DB_PASSWORD;database=cynonix_twitch;sslMode=None"
    Private ReadOnly online As New HashSet(Of String)
    Private ReadOnly pontos As New Dictionary(Of String, Integer)
    Private ReadOnly registros As New List(Of String)
    Private somaAnterior As Object
    Private mudouEm As DateTime = DateTime.MinValue

    Sub Main()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:8080/")
        listener.Start()
        Console.WriteLine("CronServer on http://127.0.0.1:8080/")
        Do
            Dim contexto As HttpListenerContext = listener.GetContext()
            Dim resposta As String
            Try
                resposta = Responder(contexto.Request.Url.AbsolutePath, contexto.Request.QueryString)
                If resposta Is Nothing Then contexto.Response.StatusCode = 404
            Catch ex As Exception
                contexto.Response.StatusCode = 500
                resposta = ex.Message
            End Try
            Console.WriteLine(contexto.Request.RawUrl & " -> " & resposta)
            Dim corpo As Byte() = Text.Encoding.UTF8.GetBytes(If(resposta, ""))
            contexto.Response.OutputStream.Write(corpo, 0, corpo.Length)
            contexto.Response.Close()
        Loop
    End Sub

    Private Function Responder(caminho As String, q As NameValueCollection) As String
        Select Case caminho & "?" & q("action")
            Case "/handler.php?online"
                If String.IsNullOrEmpty(q("username")) Then Return "0"
                online.Add(q("username"))
                Return "1"
            Case "/handler.php?offline"
                Return If(online.Remove(q("username")), "1", "0")
            Case "/handler.php?logout"
                Return If(online.Contains(q("username")), "1", "0")
            Case "/handler.php?check_refresh"
                ' RenreLia asks every 20 s and reloads 30 s after a 1, unless an answer 0 comes
                ' first: so a change of the rows keeps answering 1 for a minute.
                Dim soma As Object = SomaDaTabela()
                If somaAnterior IsNot Nothing AndAlso Not soma.Equals(somaAnterior) Then mudouEm = DateTime.Now
                somaAnterior = soma
                Return If(DateTime.Now - mudouEm < TimeSpan.FromMinutes(1), "1", "0")
            Case "/score.php?score"
                Dim viewer As String = q("viewers")
                pontos(viewer) = If(pontos.ContainsKey(viewer), pontos(viewer), 0) + 1
                Return pontos(viewer).ToString()
            Case "/score.php?login_log"
                registros.Add(q.ToString())
                Return "1"
        End Select
        Return Nothing
    End Function

    ' CHECKSUM TABLE changes whenever a row of lives_a changes.
    Private Function SomaDaTabela() As Object
        Using db As New MySqlConnection(conexao)
            db.Open()
            Using comando As New MySqlCommand("CHECKSUM TABLE lives_a", db)
                Using dados As MySqlDataReader = comando.ExecuteReader()
                    dados.Read()
                    Return dados.Item(1)
                End Using
            End Using
        End Using
    End Function
End Module
