Imports System.IO
Imports System.Net
Imports System.Threading
Imports MySql.Data.MySqlClient

' Runs FrmAgenda against the database and the server stand-in that .ci/run brings up.
Module Programa
    Public ReadOnly Settings As Global.RenreLia.My.MySettings = Global.RenreLia.My.MySettings.Default
    Public Const Viewer As String = "viewer_teste"
    Public Const Programada As String = "2 -Executar Live Programada"

    ' Replaces the rows of lives_a: each row is item, Descricao, Datahorario, Tipo, Complemento.
    Sub Linhas(ParamArray rows As Object()())
        Using db As New MySqlConnection(Settings.conexao_agenda)
            db.Open()
            Call New MySqlCommand("DELETE FROM lives_a", db).ExecuteNonQuery()
            For Each row In rows
                Dim insert As New MySqlCommand("INSERT INTO lives_a VALUES (@item, @descricao, @horario, @tipo, @canal, '1 -Live Agendada', 5)", db)
                insert.Parameters.AddWithValue("@item", row(0))
                insert.Parameters.AddWithValue("@descricao", row(1))
                insert.Parameters.AddWithValue("@horario", row(2))
                insert.Parameters.AddWithValue("@tipo", row(3))
                insert.Parameters.AddWithValue("@canal", row(4))
                insert.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ' The time now in the zone of the setting username, as ChecarTarefas reckons it.
    Function Agora() As DateTime
        Return TimeZoneInfo.ConvertTime(DateTime.Now, TimeZoneInfo.FindSystemTimeZoneById(Settings.username))
    End Function

    Function Abrir() As FrmAgenda
        Settings.streamer = Viewer
        Dim form As New FrmAgenda()
        form.Show()
        Return form
    End Function

    Function Fechar(form As FrmAgenda) As List(Of String)
        Dim texts = Dialogs.Answer(Sub() form.Close())
        form.Dispose()
        Return texts
    End Function

    ' Lets the form's timers run until the condition holds.
    Sub Esperar(condicao As Func(Of Boolean), segundos As Integer)
        Dim fim As DateTime = DateTime.Now.AddSeconds(segundos)
        While Not condicao() AndAlso DateTime.Now < fim
            Application.DoEvents()
            Thread.Sleep(50)
        End While
        Assert.True(condicao(), "not reached in " & segundos & " s")
    End Sub

    Function Pedir(caminho As String) As String
        Return New WebClient().DownloadString(Settings.servidor & caminho)
    End Function

    ' What the server stand-in printed: a line for each request and its answer.
    Function Registro() As String
        Dim pasta As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not Directory.Exists(Path.Combine(pasta.FullName, "stubs"))
            pasta = pasta.Parent
        End While
        Using leitor As New StreamReader(New FileStream(Path.Combine(pasta.FullName, "stubs", "CronServer", "bin", "cronserver.log"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return leitor.ReadToEnd()
        End Using
    End Function
End Module
