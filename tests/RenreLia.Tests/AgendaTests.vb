Imports System.IO
Imports System.Reflection

Public Class AgendaTests
    <Fact>
    Public Sub DueLiveOpensItsChannelInProgressAndAnEarlierOneIsDone()
        ' Times come from the zone in the username setting, so each row sits at a known distance
        ' from the clock the form checks against.
        Dim agora As DateTime = Programa.Agora()
        ' The rows are in time order: two are well past, one fell due a minute ago and one is two
        ' hours ahead.
        Linhas({0, "SemLink", agora.AddHours(-3), Programada, "canal sem endereco"},
               {1, "Antes", agora.AddHours(-2), Programada, "https://www.twitch.tv/antes"},
               {2, "Agora", agora.AddMinutes(-1), Programada, "https://www.twitch.tv/agora"},
               {3, "Depois", agora.AddHours(2), Programada, "https://www.twitch.tv/depois"})
        Dim form = Abrir()
        Try
            ' Waits up to 15 s for the form's timers to pick the due row and put its description,
            ' Agora, in txtURLA.
            Esperar(Function() form.txtURLA.Text = "Agora", 15)
            ' Items follow time order, so index 0 is SemLink, 1 is Antes, 2 is Agora and 3 is
            ' Depois.
            Dim itens = form.ListView1.Items
            ' A link that is not an address is marked like the others and its error shown.
            Assert.Equal("2 - Live Realizada", itens(0).SubItems(5).Text)
            Assert.StartsWith("The URL must be fully styled", form.MsgLabel.Text)
            Assert.Equal("2 - Live Realizada", itens(1).SubItems(5).Text)
            Assert.Equal(Color.IndianRed, itens(1).BackColor)
            Assert.Equal("3 - Live em Andamento", itens(2).SubItems(5).Text)
            Assert.Equal(Color.LightGreen, itens(2).BackColor)
            Assert.True(itens(2).Selected)
            Assert.Equal("1 -Live Agendada", itens(3).SubItems(5).Text)
            Assert.Equal(New Uri("https://www.twitch.tv/agora"), form.WebView21.Source)
            Assert.Equal("https://www.twitch.tv/agora", form.txtCanalA.Text)
            ' Once a live is open, the list refresh timer runs every 300000 ms, which is 5
            ' minutes.
            Assert.Equal(300000, form.Refresh_lista_A.Interval)
        Finally
            Fechar(form)
        End Try
    End Sub

    <Fact>
    Public Sub RowStillToComeLeavesTheDefaultPage()
        Linhas({1, "Depois", Programa.Agora().AddHours(1), Programada, "https://www.twitch.tv/depois"})
        Dim form = Abrir()
        Try
            ' Waits only until some page is set; with nothing due, that page must be the default
            ' one rather than a channel.
            Esperar(Function() form.WebView21.Source IsNot Nothing, 15)
            Assert.Equal(New Uri("https://cynonix.example/weblurk10033.html"), form.WebView21.Source)
            Assert.Equal("1 -Live Agendada", form.ListView1.Items(0).SubItems(5).Text)
        Finally
            Fechar(form)
        End Try
    End Sub

    <Fact>
    Public Sub DoubleClickOnARowOpensItsChannel()
        Dim futuro As DateTime = Programa.Agora().AddHours(2)
        Linhas({1, "Primeiro", futuro, Programada, "https://www.twitch.tv/a"},
               {2, "Segundo", futuro.AddHours(1), Programada, "https://www.twitch.tv/b"},
               {3, "SemLink", futuro.AddHours(2), Programada, "canal sem endereco"})
        Dim form = Abrir()
        Try
            form.ListView1.Items(1).Selected = True
            ' OnMouseDoubleClick is protected, so it is reached by reflection and called with a
            ' two-click left-button event, which drives the form's double-click handling without a
            ' real mouse.
            Dim duplo = form.ListView1.GetType().GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
            duplo.Invoke(form.ListView1, {New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0)})
            ' Index 1 is Segundo, the second row by time, so its channel is the one opened.
            Assert.Equal(New Uri("https://www.twitch.tv/b"), form.WebView21.Source)
            Assert.Equal("https://www.twitch.tv/b", form.TxtURL.Text)

            ' A link that is not an address says so.
            form.ListView1.Items(1).Selected = False
            form.ListView1.Items(2).Selected = True
            ' Dialogs.Answer closes the message box the handler shows, so Invoke can return, and
            ' gives back the box's text.
            Dim textos = Dialogs.Answer(Sub() duplo.Invoke(form.ListView1, {New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0)}))
            Assert.Equal({"The URL must be fully styled, such as the prefix. http[s]://"}, textos)
        Finally
            Fechar(form)
        End Try
    End Sub

    <Fact>
    Public Sub LinkOpensItsPageInTheDesktopsBrowser()
        ' xdg-open hands the address to the program that BROWSER names: here one that records it.
        Dim pasta As String = Path.Combine(Path.GetTempPath(), "renrelia-browser")
        Directory.CreateDirectory(pasta)
        Dim gravados As String = Path.Combine(pasta, "enderecos.txt")
        ' Clearing the record first keeps addresses from an earlier run out of the check.
        File.Delete(gravados)
        ' The script appends its first argument as one line to enderecos.txt.
        File.WriteAllText(Path.Combine(pasta, "browser.sh"), "echo ""$1"" >> " & gravados & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "sh " & Path.Combine(pasta, "browser.sh"))
        Using form As New FrmAgenda()
            ' A link that is still empty opens nothing.
            form.ManualDoStreamerToolStripMenuItem.PerformClick()
            form.SiteOficialToolStripMenuItem.PerformClick()
        End Using
        ' The browser program runs apart from the test, so the file is polled for up to 15 s.
        Esperar(Function() File.Exists(gravados), 15)
        ' A single recorded line shows that the empty manual link opened nothing and only the
        ' official site was handed on.
        Assert.Equal("https://cynonix.example" & vbLf, File.ReadAllText(gravados))
    End Sub
End Class
