Imports MySql.Data.MySqlClient

Public Class ServidoresTests
    ''' <summary>
    ''' Gives the text of column 1 of each row in list order, for comparison with the descriptions
    ''' inserted.
    ''' </summary>
    Private Shared Function Textos(form As FrmAgenda) As String()
        Return form.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()
    End Function

    <Fact>
    Public Sub StartListsTheScheduledLivesInOrderAndPutsTheViewerOnline()
        Dim futuro As DateTime = Agora().AddHours(2)
        ' The rows are inserted out of order and include one of another type, so the list must
        ' keep only the scheduled lives, sorted by time.
        Linhas({2, "Segundo", futuro.AddHours(1), Programada, "https://www.twitch.tv/b"},
               {1, "Primeiro", futuro, Programada, "https://www.twitch.tv/a"},
               {3, "Aviso", futuro, "1 -Mostrar uma mensagem de aviso", "https://www.twitch.tv/c"})
        Dim form = Abrir()
        Try
            Assert.Equal({"Primeiro", "Segundo"}, Textos(form))
            Assert.Equal("1", Pedir("handler.php?action=logout&username=" & Viewer))
        Finally
            Fechar(form)
        End Try
    End Sub

    <Fact>
    Public Sub ReloadMenuShowsARowAddedInTheDatabase()
        Dim futuro As DateTime = Agora().AddHours(2)
        Linhas({1, "Primeiro", futuro, Programada, "https://www.twitch.tv/a"})
        Dim form = Abrir()
        Try
            Linhas({1, "Primeiro", futuro, Programada, "https://www.twitch.tv/a"},
                   {2, "Novo", futuro.AddHours(1), Programada, "https://www.twitch.tv/b"})
            form.AtualizarListaToolStripMenuItem.PerformClick()
            Assert.Equal({"Primeiro", "Novo"}, Textos(form))
        Finally
            Fechar(form)
        End Try
    End Sub

    <Fact>
    Public Sub ServerAskedRefreshReloadsTheListAndAnUnreachableServerShowsTheError()
        Dim futuro As DateTime = Agora().AddHours(2)
        Linhas({1, "Primeiro", futuro, Programada, "https://www.twitch.tv/a"})
        Pedir("handler.php?action=check_refresh")
        Dim form = Abrir()
        Try
            ' The first tick of Refresh_lista_A finds no live due and leaves the next one 15 minutes away.
            Esperar(Function() form.Refresh_lista_A.Interval = 900000, 5)
            Linhas({1, "Mudou", futuro, Programada, "https://www.twitch.tv/a"})
            ' Up to 70 s covers the form's poll of the server and the delayed reload that follows
            ' an answer of 1.
            Esperar(Function() Textos(form).SequenceEqual({"Mudou"}), 70)

            ' Points the server setting at another local port, so the form's next server request
            ' fails and its error is shown.
            Settings("servidor") = "http://127.0.0.1:9/"
            Dim segundo As FrmAgenda
            Try
                Esperar(Function() form.MsgLabel.Text.StartsWith("Erro: "), 25)
                Assert.EndsWith(". Verifique a sua internet.", form.MsgLabel.Text)
                ' Started while the server is unreachable, the window opens and shows the same error.
                segundo = Abrir()
                Assert.EndsWith(". Verifique a sua internet.", segundo.MsgLabel.Text)
            Finally
                Settings("servidor") = Settings.Properties("servidor").DefaultValue
            End Try
            Fechar(segundo)
        Finally
            Fechar(form)
        End Try
    End Sub

    <Fact>
    Public Sub PresenceTickScoresTheViewerOnceALiveIsOpen()
        Linhas({1, "Aberta", Agora().AddMinutes(-1), Programada, "https://www.twitch.tv/aberta"})
        Dim form = Abrir()
        Try
            Esperar(Function() form.txtURLA.Text = "Aberta", 15)
            ' The score action adds one to the viewer's count and returns it, so this call both
            ' reads and raises the count.
            Dim antes As Integer = CInt(Pedir("score.php?action=score&viewers=" & Viewer & "&streamer_1=Aberta"))
            Dim tick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            ' OnTick is protected; calling it raises Salve6m's Tick at once instead of waiting for
            ' its interval.
            tick.Invoke(form.Salve6m, {EventArgs.Empty})
            ' Worked count: antes is n, the tick's score request makes it n + 1 and this second
            ' query makes it n + 2.
            Assert.Equal(antes + 2, CInt(Pedir("score.php?action=score&viewers=" & Viewer & "&streamer_1=Aberta")))
        Finally
            Fechar(form)
        End Try
    End Sub

    <Fact>
    Public Sub CloseLogsOutAtTheServerOrSaysItFailed()
        Linhas()
        Dim form = Abrir()
        Dim textos = Fechar(form)
        Assert.Single(textos)
        Assert.StartsWith("Logout realizado com sucesso!", textos(0))
        Dim saida As String = Registro()
        Assert.Contains("action=login_log&viewers=" & Viewer & "&actions=Exit_App", saida)
        Assert.Contains("action=offline&username=" & Viewer & " -> 1", saida)
        Assert.Equal("0", Pedir("handler.php?action=logout&username=" & Viewer))

        form = Abrir()
        ' Taking the viewer offline first makes the form's own offline request answer 0, which the
        ' form reports as a failure.
        Pedir("handler.php?action=offline&username=" & Viewer)
        Assert.Equal({"Ocorreu um erro ao fazer logout."}, Fechar(form))
    End Sub

    <Fact>
    Public Sub OpenDBConnectsToTheLocalDatabaseAndFailsForOneThatDoesNotExist()
        Try
            Assert.True(Connection.OpenDB())
            Connection.Conn.Close()
            ' Only the database name in the default string changes, so OpenDB must fail for a
            ' database that does not exist.
            Settings("conexao_db") = CStr(Settings.Properties("conexao_db").DefaultValue).Replace("example_twitch", "nao_existe")
            Assert.False(Connection.OpenDB())
        Finally
            Settings("conexao_db") = Settings.Properties("conexao_db").DefaultValue
            Connection.Conn.Close()
        End Try
    End Sub
End Class
