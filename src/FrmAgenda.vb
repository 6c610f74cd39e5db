Imports System.Net
Imports Microsoft.Win32
Imports System.Security.Permissions


Public Class FrmAgenda
    ''' <summary>
    ''' Column indexes into each ListView1 row's SubItems, shared by every method that reads or
    ''' writes a task row; the Atualizar column holds a number of minutes that ChecarTarefas turns
    ''' into the refresh interval.
    ''' </summary>
    Const item As Integer = 0
    Const Descricao As Integer = 1
    Const Datahorario As Integer = 2
    Const Tipo As Integer = 3
    Const Complemento As Integer = 4
    Const Status As Integer = 5
    Const Atualizar As Integer = 6
    ''' <summary>
    ''' Tab that TabTime_Tick records on one tick and selects again on the next, so a list reload
    ''' returns the user to the tab they were on.
    ''' </summary>
    Private previousTab As TabPage
    ''' <summary>
    ''' Versao and plataforma are sent as query values in ListSave and login_log_exit, so the server
    ''' sees them on every score and exit report.
    ''' </summary>
    Const Versao As String = "10033p"
    Const plataforma As String = "tw"
    Const Instagram As String = "https://www.instagram.com/"
    Const Twitch As String = "https://www.twitch.tv/familiaaddams"
    Const SiteOficial As String = "https://cynonix.example"
    Const Pontuacao As String = "https://cynonix.example/pontuacao/index"
    Const Discord As String = ""
    Const Tiktok As String = "https://www.tiktok.com/"
    Const Instalador As String = "https://cynonix.example/weblurk/"
    Const Manual As String = ""
    Const Sobre As String = ""
    Const AgendaHorario As String = ""
    Const Comentarios As String = "https://github.com/usuario-exemplo/SysBrowserWL_Cynonix/discussions"
    Const donate As String = "https://github.com/usuario-exemplo/SysBrowserWL/blob/main/donate.md"
    Const apoiadores As String = "https://github.com/usuario-exemplo/SysBrowserWL/blob/main/apoiadores.md"
    Const problemas As String = "https://github.com/usuario-exemplo/SysBrowserWL_Cynonix/issues"
    Const info_tecnicas As String = "https://github.com/usuario-exemplo/SysBrowserWL_Cynonix#readme"
    ''' <summary>
    ''' Shared client for ListSave, the login_* calls and LogoutAction; CheckRefresh uses its own
    ''' short-lived client instead.
    ''' </summary>
    Private wClient As New WebClient()
    ''' <summary>
    ''' Starts True and is read only by the audio toggle menu, so the first toggle always mutes.
    ''' </summary>
    Private audioHabilitado As Boolean = True
    Private Sub FrmAgenda_Load(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Startup order matters: host and IP are filled before any server call uses them, and
    ''' TxtStreamer is filled from settings before login_online reads it; only a WebException from
    ''' login_online is caught here.
    ''' </summary>
    Private Sub FrmAgenda_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        TabControl1.TabPages.Remove(TabPage3)
        ' Chamar o método para obter o endereço IP
        GetIPAddress()
        ' Fills ListView1 through Arquivo before anything that reads rows, such as the timers that
        ' call ChecarTarefas.
        Arquivo.CarregarLista(ListView1)
        TabPage1.Focus()
        TabPage1.Select()
        ' At this point ListBox1 is filled only if txtURLA already holds a value, because
        ' FetchDataA decides from txtURLA.
        FetchDataA(My.Settings.Username)

        ' With 2000 ms, TabTime_Tick records the tab on its first tick and restores it on its
        ' second, so a restore comes about 4 seconds after the timer is enabled.
        TabTime.Interval = 2000
        TxtStreamer.Text = My.Settings.streamer
        TxtID.Text = My.Settings.id.ToString
        ' AtaulizaLista20s drives CheckRefresh and Salve6m drives ListSave; their intervals come
        ' from the designer.
        AtaulizaLista20s.Enabled = True
        Salve6m.Start()
        AtaulizaLista20s.Start()

        AddHandler WebView21.NavigationCompleted, AddressOf WebView21_NavigationCompleted
        AddHandler WebView21.NavigationStarting, AddressOf WebView21_NavigationStarting
        Try
            login_online()
        Catch ex As WebException
            MsgLabel.Text = "Erro: " & ex.Message & ". Verifique a sua internet."
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the first IPv4 address of the local host; if there is none, txtIP ends up empty and
    ''' that empty value is what the score and log queries send.
    ''' </summary>
    Private Sub GetIPAddress()
        Dim ipAddress As String = String.Empty
        Dim hostname As String
        hostname = Dns.GetHostName()
        Dim ipHostEntry As IPHostEntry = Dns.GetHostEntry(hostname)
        For Each ip As IPAddress In ipHostEntry.AddressList
            If ip.AddressFamily = Sockets.AddressFamily.InterNetwork Then
                ipAddress = ip.ToString()
                Exit For
            End If
        Next
        txtHost.Text = hostname
        txtIP.Text = ipAddress
    End Sub

    Private Sub Form1_Closing(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    ''' <summary>
    ''' Polls the server: a reply of "1" starts DisableTimer, which later reloads the list; "0"
    ''' stops it; any other reply changes nothing; a network failure shows a message and stops the
    ''' timer.
    ''' </summary>
    Private Sub CheckRefresh()

        Try
            Using webClient As New WebClient()
                Dim status As String = webClient.DownloadString(My.Settings.servidor & "handler.php?action=check_refresh")

                If status = "1" Then
                    MsgLabel.Text = ""
                    DisableTimer.Start()

                ElseIf status = "0" Then
                    MsgLabel.Text = ""
                    DisableTimer.Stop()

                End If
            End Using
        Catch ex As WebException
            MsgLabel.Text = "Erro: " & ex.Message & ". Verifique a sua internet."
            DisableTimer.Stop()
        End Try
    End Sub
    ''' <summary>
    ''' One-shot: it stops itself after the first tick, so each "1" from CheckRefresh causes at most
    ''' one reload plus one TabTime cycle.
    ''' </summary>
    Private Sub DisableTimer_Tick(sender As Object, e As EventArgs) Handles DisableTimer.Tick
        Arquivo.CarregarLista(ListView1)
        TabTime.Enabled = True
        DisableTimer.Stop()
    End Sub

    ''' <summary>
    ''' Every row whose item-number text equals LblItem gets the form values; Status and Atualizar
    ''' are left unchanged, and with no match nothing happens.
    ''' </summary>
    Private Sub AlterarTarefa()
        With ListView1
            For Each itm As ListViewItem In ListView1.Items
                If itm.SubItems(item).Text = LblItem.Text Then
                    itm.SubItems(Descricao).Text = TxtDescricao.Text
                    itm.SubItems(Datahorario).Text = MskDataHorario.Text
                    itm.SubItems(Tipo).Text = CmbTipo.Text
                    itm.SubItems(Complemento).Text = TxtComplemento.Text
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' SelectedIndex -1 leaves the combo with no selection, so ValidarForm will ask for a type
    ''' again.
    ''' </summary>
    Private Sub LimparForm()
        LblItem.Text = ""
        TxtDescricao.Clear()
        MskDataHorario.Clear()
        CmbTipo.SelectedIndex = -1
        TxtComplemento.Clear()
        LblStatus.Text = ""
    End Sub
    ''' <summary>
    ''' New rows start with status "1 -Live Agendada"; its first character "1" is what ChecarTarefas
    ''' looks for to treat a row as still pending.
    ''' </summary>
    Private Sub InserirTarefa()
        Dim numItem As Integer = 1
        With ListView1
            ' Number is the last row's number plus one, using implicit string-to-number
            ' conversion: last row "7" gives 8, and an empty list gives 1. Numbering follows row
            ' order, not the largest number present.
            If .Items.Count > 0 Then numItem = .Items(.Items.Count - 1).SubItems(item).Text + 1
            .Items.Add(New ListViewItem(New String() {numItem, TxtDescricao.Text, MskDataHorario.Text, CmbTipo.Text, TxtComplemento.Text, "1 -Live Agendada"}))
        End With
    End Sub
    ''' <summary>
    ''' Checks fields in a fixed order and stops at the first failure, showing its message and
    ''' focusing that field; IsDate accepts any date text the current culture can parse.
    ''' </summary>
    Private Function ValidarForm() As Boolean
        If TxtDescricao.Text = "" Then
            MsgBox("A Descrição e Obrigatória.")
            TxtDescricao.Focus()
            Return (False)
        ElseIf IsDate(MskDataHorario.Text) = False Then
            MsgBox("Data/Horário inválido.")
            MskDataHorario.Focus()
            Return (False)
        ElseIf CmbTipo.Text = "" Then
            MsgBox("Selecione o Tipo.")
            CmbTipo.Focus()
            Return (False)
        ElseIf TxtComplemento.Text = "" Then
            MsgBox("Complemento e obrigatório.")
            TxtComplemento.Focus()
            Return (False)
        Else
            Return (True)
        End If
    End Function
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub ListView1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListView1.MouseDoubleClick
        SelecionarTarefa()
    End Sub
    Private Sub SelecionarTarefa()
        With ListView1
            Dim Index As Integer = .Items.IndexOf(.SelectedItems(0))
            LblItem.Text = .Items(Index).SubItems(item).Text
            TxtComplemento.Text = .Items(Index).SubItems(Complemento).Text
            TxtURL.Text = .Items(Index).SubItems(Complemento).Text
            Try
                WebView21.Source = New System.Uri(TxtURL.Text)
            Catch ex As System.UriFormatException
                MessageBox.Show("The URL must be fully styled, such as the prefix. http[s]://")
            End Try
        End With
    End Sub
    Private Sub NovoToolStripButton_Click(sender As Object, e As EventArgs) Handles NovoToolStripButton.Click
        LimparForm()
        TxtDescricao.Focus()
    End Sub
    ''' <summary>
    ''' After each navigation three page scripts run: unmute the first video element, play the
    ''' .html5-main-video player if paused, and play the first video; their results are not awaited,
    ''' so page-side failures do not reach this method.
    ''' </summary>
    Private Sub WebView21_NavigationCompleted(sender As Object, e As Microsoft.Web.WebView2.Core.CoreWebView2NavigationCompletedEventArgs) Handles WebView21.NavigationCompleted
        Dim scriptToUnmuteVideo As String = "document.getElementsByTagName('video')[0].muted = false;"
        WebView21.CoreWebView2.ExecuteScriptAsync(scriptToUnmuteVideo)
        WebView21.ExecuteScriptAsync("var player = document.querySelector('.html5-main-video'); if (player.paused) player.play();")
        WebView21.ExecuteScriptAsync("document.querySelector('video').play();")
    End Sub
    Private Sub WebView21_NavigationStarting(sender As Object, e As Microsoft.Web.WebView2.Core.CoreWebView2NavigationStartingEventArgs)
    End Sub
    ''' <summary>
    ''' Two passes over the rows: the first only asks whether any row's time has been reached in the
    ''' configured zone; if none has, a default page loads with a 15-minute refresh; otherwise the
    ''' second pass handles each due row still marked "1".
    ''' </summary>
    Private Sub ChecarTarefas()
        With ListView1
            If .Items.Count > 0 Then
                ' Loop through the items in the ListView
                Dim horario As DateTime
                ' The Username setting is used as the Windows time-zone id; an id the system does
                ' not know makes FindSystemTimeZoneById throw TimeZoneNotFoundException.
                Dim userTimeZone As TimeZoneInfo = TimeZoneInfo.FindSystemTimeZoneById(My.Settings.Username)
                Dim userDateTime As DateTime = TimeZoneInfo.ConvertTime(DateTime.Now, userTimeZone)

                Dim algumItemAntigo As Boolean = False
                For i As Integer = 0 To .Items.Count - 1
                    Dim item As ListViewItem = .Items(i)
                    ' Convert.ToDateTime parses with the current culture and throws
                    ' FormatException on text it cannot read, ending the whole check.
                    horario = Convert.ToDateTime(item.SubItems(Datahorario).Text)
                    If Not (horario > userDateTime) Then
                        algumItemAntigo = True
                        Exit For
                    End If
                Next
                If algumItemAntigo Then

                    For i As Integer = 0 To .Items.Count - 1
                        Dim item As ListViewItem = .Items(i)
                        horario = Convert.ToDateTime(item.SubItems(Datahorario).Text)

                        If Not (horario > userDateTime) Then
                            ' Status and Tipo must be non-empty here, because Substring(0, 1)
                            ' throws on an empty string; only the first character decides the
                            ' branch.
                            Dim st As String = item.SubItems(Status).Text.Substring(0, 1)
                            If st = "1" Then
                                Dim Tp As String = item.SubItems(Tipo).Text.Substring(0, 1)
                                ' Type "1" only shows a balloon notice; every other type loads the
                                ' row's URL and becomes the active live.
                                If Tp = "1" Then
                                    Dim msg As String = item.SubItems(Descricao).Text & vbCrLf &
                                                item.SubItems(Datahorario).Text & vbCrLf &
                                                item.SubItems(Complemento).Text
                                    NotifyIcon1.ShowBalloonTip(0, "Tarefa Agendada", msg, ToolTipIcon.Info)
                                Else
                                    TxtURL.Text = item.SubItems(Complemento).Text
                                    TxtStreameA.Text = item.SubItems(Descricao).Text
                                    Try
                                        WebView21.Source = New System.Uri(item.SubItems(Complemento).Text)
                                    Catch ex As System.UriFormatException
                                        MsgLabel.Text = "The URL must be fully styled, such as the prefix. http[s]://"
                                    End Try
                                    txtURLA.Text = item.SubItems(Descricao).Text
                                    txtHorarioA.Text = item.SubItems(Datahorario).Text
                                    txtCanalA.Text = item.SubItems(Complemento).Text
                                    ' Example: Atualizar "5" gives 5 × 60 × 1000 = 300000 ms; "0"
                                    ' or a negative value gives 0 or less and falls back to 60000
                                    ' ms; non-numeric text makes Integer.Parse throw.
                                    Dim minutos As Integer = Integer.Parse(item.SubItems(Atualizar).Text)
                                    Dim milissegundos As Integer = minutos * 60 * 1000
                                    If milissegundos <= 0 Then
                                        ' Tratar o caso em que o cálculo resulta em um valor menor ou igual a zero
                                        milissegundos = 60000 ' Define um valor padrão de 1 minuto (60.000 milissegundos)
                                    End If
                                    Refresh_lista_A.Interval = milissegundos

                                    Dim duracaoMedia As TimeSpan
                                    ' The live window runs until the next row's time, or 60
                                    ' minutes for the last row. Example: row at 20:00, next at
                                    ' 22:00, now 21:00 gives "3 - Live em Andamento"; at 22:30 it
                                    ' gives "2 - Live Realizada". Rows must be in time order, or
                                    ' the span is negative and the row is marked done.
                                    If i < .Items.Count - 1 Then
                                        Dim proximaItem As ListViewItem = .Items(i + 1)
                                        Dim proximoHorario As DateTime = Convert.ToDateTime(proximaItem.SubItems(Datahorario).Text)
                                        duracaoMedia = proximoHorario - horario
                                    Else
                                        duracaoMedia = TimeSpan.FromMinutes(60) ' Defina uma duração padrão para o último item da lista, se necessário
                                    End If
                                    If horario <= userDateTime AndAlso userDateTime < horario.Add(duracaoMedia) Then

                                        ' New status no longer starts with "1", so this row is
                                        ' skipped on later checks until the list is reloaded from
                                        ' Arquivo.
                                        item.SubItems(Status).Text = "3 - Live em Andamento"
                                        item.BackColor = Color.LightGreen
                                        item.ForeColor = Color.Black
                                    Else
                                        item.SubItems(Status).Text = "2 - Live Realizada"
                                        item.BackColor = Color.IndianRed
                                        item.ForeColor = Color.White
                                    End If


                                End If
                            End If
                        End If

                    Next
                    ' Selects the row just marked live, if any, so it is visible after the pass.
                    DarFocoNaLiveEmAndamento()
                Else
                    ' 900000 ms is 15 × 60 × 1000, a 15-minute recheck while nothing is due.
                    Refresh_lista_A.Interval = 900000
                    TxtURL.Text = "https://cynonix.example/weblurk10033.html"
                    WebView21.Source = New System.Uri(TxtURL.Text)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Selects and scrolls to the first row whose status starts with "3"; rows already selected
    ''' stay selected.
    ''' </summary>
    Private Sub DarFocoNaLiveEmAndamento()
        For Each itm As ListViewItem In ListView1.Items
            If itm.SubItems(Status).Text.StartsWith("3") Then
                itm.Selected = True
                itm.EnsureVisible()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reload comes before the check so ChecarTarefas works on fresh rows, and TabTime is then
    ''' armed to restore the tab the reload may have changed.
    ''' </summary>
    Private Sub Refresh_lista_A_Tick(sender As Object, e As EventArgs) Handles Refresh_lista_A.Tick
        Arquivo.CarregarLista(ListView1)
        ChecarTarefas()

        TabTime.Enabled = True

    End Sub
    ''' <summary>
    ''' Sends one score request per ListBox1 entry; since FetchDataA adds at most one entry, this is
    ''' zero or one request, and nothing is sent while txtURLA is blank or "?". Every exception is
    ''' swallowed.
    ''' </summary>
    Public Sub ListSave()
        Try
            For Each item As Object In ListBox1.Items
                wClient.DownloadString(String.Format(My.Settings.servidor & "score.php?action=score&viewers={0}&streamer_1={1}&streamer_2={2}&ip_ext=ip_ext&ip_local={3}&host={4}&plataforma={5}&version={6}", TxtStreamer.Text, txtURLA.Text, txtURLB.Text, txtIP.Text, txtHost.Text, plataforma, Versao))
            Next
        Catch ex As Exception
            ' Lidar com erros ao fazer a solicitação de rede ou obter a pontuação
        End Try
    End Sub
    ''' <summary>
    ''' ListBox1 ends with the streamer setting as its only entry when txtURLA holds a real value,
    ''' and empty otherwise; an exception sets txtURLA to "?", which keeps the list empty until
    ''' ChecarTarefas writes txtURLA again.
    ''' </summary>
    Private Sub FetchDataA(username As String)
        Try
            ' Verificar se as variáveis estão vazias ou com erro
            ListBox1.Items.Clear()

            If String.IsNullOrWhiteSpace(txtURLA.Text) Or txtURLA.Text = "?" Then
                ListBox1.Items.Clear()
            Else
                ListBox1.Items.Add(My.Settings.streamer)

            End If

        Catch ex As Exception

            txtURLA.Text = "?"
            ListBox1.Items.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Reports an exit with the same identifying fields as ListSave; it catches nothing itself, so
    ''' from LogoutAction a WebException is handled by LogoutAction's Try.
    ''' </summary>
    Private Sub login_log_exit()
        Dim result As String = wClient.DownloadString(My.Settings.servidor & "score.php?action=login_log&viewers=" & TxtStreamer.Text & "&actions=Exit_App" &
                                                   "&ip_ext=ip_ext&ip_local=" & txtIP.Text & "&host=" & txtHost.Text & "&plataforma=" & plataforma & "&version=" & Versao)

        If result = "1" Then

        ElseIf result = "0" Then

        End If
    End Sub
    ''' <summary>
    ''' Marks the name in TxtStreamer as online; login_offline below sends the matching offline call
    ''' during logout.
    ''' </summary>
    Private Sub login_online()
        Dim result As String = wClient.DownloadString(My.Settings.servidor & "handler.php?action=online&username=" & TxtStreamer.Text)

        If result = "1" Then

        ElseIf result = "0" Then

        End If
    End Sub
    Private Sub login_offline()
        Dim result As String = wClient.DownloadString(My.Settings.servidor & "handler.php?action=offline&username=" & TxtStreamer.Text)

        If result = "1" Then

        ElseIf result = "0" Then

        End If
    End Sub
    ''' <summary>
    ''' ChecarTarefas runs first so that FetchDataA sees the txtURLA value it may have just written.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ChecarTarefas()
        FetchDataA(My.Settings.Username)
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

    End Sub
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
    End Sub
    Private Sub AbrirToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub FrmAgenda_FormClosed(sender As Object, e As FormClosedEventArgs)
    End Sub

    Private Sub FrmAgenda_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
    End Sub

    Private Sub FrmAgenda_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Key code 13 is Enter; setting Handled stops the TextBox from processing the key before the
    ''' typed URL is loaded.
    ''' </summary>
    Private Sub TxtURL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ' Handles Enter-key

            Try
                WebView21.Source = New System.Uri(TxtURL.Text)
            Catch ex As System.UriFormatException
                MessageBox.Show("The URL must be fully styled, such as the prefix. http[s]://")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub AtualizarListaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizarListaToolStripMenuItem.Click

        Arquivo.CarregarLista(ListView1)
        TabTime.Enabled = True
    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs)

    End Sub

    Private Sub ListaToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Sets source URL.
        TxtURL.Text = SiteOficial
        WebView21.Source = New System.Uri(TxtURL.Text)
    End Sub

    Private Sub SobreODragonsWebLurkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SobreODragonsWebLurkToolStripMenuItem.Click
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Muting goes through CoreWebView2.IsMuted, which needs the WebView2 core to be initialized;
    ''' before that CoreWebView2 is Nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Enables the audio for the video
        WebView21.Focus()
        WebView21.CoreWebView2.IsMuted = False

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        ' Disables the audio for the video
        WebView21.Focus()
        WebView21.CoreWebView2.IsMuted = True

    End Sub

    Private Sub DesabilitarAudioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DesabilitarAudioToolStripMenuItem.Click
        WebView21.Focus()
        WebView21.CoreWebView2.IsMuted = True
    End Sub

    Private Sub HabilitarAudioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HabilitarAudioToolStripMenuItem.Click
        WebView21.Focus()
        WebView21.CoreWebView2.IsMuted = False
    End Sub

    Private Sub FusoHorárioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FusoHorárioToolStripMenuItem.Click
        SettingForms.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        FetchDataA(My.Settings.Username)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        'Chamado o metodo para salvar as duas listas juntas.
        ListSave()
    End Sub
    ''' <summary>
    ''' FetchDataA runs first so ListBox1 reflects the current txtURLA before ListSave decides
    ''' whether to send.
    ''' </summary>
    Private Sub Salve6m_Tick(sender As Object, e As EventArgs) Handles Salve6m.Tick

        'Chamado o metodo para salvar as duas listas juntas.
        FetchDataA(My.Settings.Username)
        ListSave()
    End Sub
    ''' <summary>
    ''' CheckRefresh may schedule a list reload through DisableTimer; FetchDataA then syncs ListBox1
    ''' with txtURLA.
    ''' </summary>
    Private Sub AtaulizaLista20s_Tick(sender As Object, e As EventArgs) Handles AtaulizaLista20s.Tick
        CheckRefresh()
        FetchDataA(My.Settings.Username)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

    End Sub

    Private Sub ReiniciarAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReiniciarAppToolStripMenuItem.Click
        ' Reinicia o aplicativo
        Application.Restart()
    End Sub
    ''' <summary>
    ''' Logout runs on every close; on a WebException LogoutAction calls Application.Exit itself.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Chama o método para realizar o logout ao fechar o aplicativo

        LogoutAction()
    End Sub

    ''' <summary>
    ''' Only a reply of "1" leads to the exit log and offline calls, in that order; other replies
    ''' show an error, and exceptions other than WebException are not caught here.
    ''' </summary>
    Private Sub LogoutAction()
        Try
            Dim result As String = wClient.DownloadString(My.Settings.servidor & "handler.php?action=logout&username=" & TxtStreamer.Text)

            If result = "1" Then
                MessageBox.Show("Logout realizado com sucesso!" & vbCrLf & "O App Cynonix Weblurk será encerrado.", "Mensagem", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                login_log_exit()
                login_offline()
            Else
                MessageBox.Show("Ocorreu um erro ao fazer logout.")
            End If
        Catch ex As WebException
            MessageBox.Show("Falha de conexão com o servidor. Verifique sua conexão com a internet e tente novamente.", "Erro de Conexão", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Chamado o metodo para salvar as duas listas juntas.

        ListSave()
    End Sub
    ''' <summary>
    ''' The Static flag survives between ticks and between enables. The timer is disabled only on a
    ''' tick that flips the flag back to True, so every new enable starts by recording the tab and
    ''' then restores it on the next tick.
    ''' </summary>
    Private Sub TabTime_Tick(sender As Object, e As EventArgs) Handles TabTime.Tick
        Static enableTabChange As Boolean = True ' Flag para manter o controle de alternância de abas

        If enableTabChange Then
            previousTab = TabControl1.SelectedTab
        Else
            TabControl1.SelectedTab = previousTab
            TabTime.Enabled = False
        End If

        enableTabChange = Not enableTabChange ' Alternar o valor da flag a cada batida do timer
    End Sub
    ''' <summary>
    ''' Returns the row with the earliest time strictly after DateTime.Now, or Nothing when none is
    ''' later. Example: rows at 18:00, 21:00 and 20:00 with now 19:00 give the 20:00 row. It uses
    ''' local time, not the configured zone that ChecarTarefas uses.
    ''' </summary>
    Private Function ProximaTarefaAgendada(listView As ListView) As ListViewItem
        Dim proximaTarefa As ListViewItem = Nothing
        ' Obtém o horário atual
        Dim horaAtual As DateTime = DateTime.Now()
        ' Obtém a próxima tarefa da lista

        For Each item As ListViewItem In listView.Items
            Dim horarioTarefa As DateTime = Convert.ToDateTime(item.SubItems(Datahorario).Text)

            If horarioTarefa > horaAtual Then
                If proximaTarefa Is Nothing OrElse horarioTarefa < Convert.ToDateTime(proximaTarefa.SubItems(Datahorario).Text) Then
                    proximaTarefa = item
                End If
            End If
        Next
        Return proximaTarefa
    End Function
    ''' <summary>
    ''' Flips audioHabilitado and mutes when it becomes False; the first click goes from True to
    ''' False, mutes, and shows "Audio Desativado" unchecked.
    ''' </summary>
    Private Sub AlternarAudioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlternarAudioToolStripMenuItem.Click
        ' Enables the audio for the video
        WebView21.Focus()
        AlternarAudioToolStripMenuItem.Checked = True
        audioHabilitado = Not audioHabilitado

        WebView21.CoreWebView2.IsMuted = Not audioHabilitado
        If audioHabilitado Then
            AlternarAudioToolStripMenuItem.Text = "Audio Ativado"
            AlternarAudioToolStripMenuItem.Checked = True
        Else
            AlternarAudioToolStripMenuItem.Text = "Audio Desativado"
            AlternarAudioToolStripMenuItem.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' The link handlers from here on each pass one of the link constants above to Arquivo.Abrir.
    ''' </summary>
    Private Sub PontuaçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PontuaçãoToolStripMenuItem.Click
        Arquivo.Abrir(Pontuacao)
    End Sub

    Private Sub DiscordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscordToolStripMenuItem.Click
        Arquivo.Abrir(Discord)
    End Sub
    Private Sub NETFramework472ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NETFramework472ToolStripMenuItem.Click
        Arquivo.Abrir("https://dotnet.microsoft.com/en-us/download/dotnet-framework/thank-you/net472-web-installer")
    End Sub

    Private Sub MicrosoftWebViewerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MicrosoftWebViewerToolStripMenuItem.Click
        Arquivo.Abrir("https://developer.microsoft.com/en-us/microsoft-edge/webview2/#download-section")
    End Sub

    Private Sub InstaladorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InstaladorToolStripMenuItem.Click
        'como instalar o weblurk
        Arquivo.Abrir(Instalador)
    End Sub

    Private Sub InstagramToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InstagramToolStripMenuItem1.Click
        'link instagram Cynonix
        Arquivo.Abrir(Instagram)
    End Sub

    Private Sub TikTiokToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Arquivo.Abrir(Tiktok)
    End Sub

    Private Sub TwitchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TwitchToolStripMenuItem.Click
        'link Twitch da Familia Cynonix
        Arquivo.Abrir(Twitch)
    End Sub

    Private Sub AgendaDeHoráriosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AgendaDeHoráriosToolStripMenuItem.Click
        'link agenda caso hajá pagina
        Arquivo.Abrir(AgendaHorario)
    End Sub

    Private Sub SobreATGMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SobreATGMToolStripMenuItem.Click
        'link apresentação de grupo
        Arquivo.Abrir(Sobre)
    End Sub

    Private Sub ManualDoStreamerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManualDoStreamerToolStripMenuItem.Click
        'link direto para Manual
        Arquivo.Abrir(Manual)
    End Sub

    Private Sub SiteOficialToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiteOficialToolStripMenuItem.Click
        Arquivo.Abrir(SiteOficial)
    End Sub

    Private Sub TiktokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TiktokToolStripMenuItem.Click
        Arquivo.Abrir(Tiktok)
    End Sub

    Private Sub FormulárioDeRegistoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FormulárioDeRegistoToolStripMenuItem.Click
        'Centro de registro para streamer
        Arquivo.Abrir("") 'link direto para formulário
    End Sub

    Private Sub WebLurkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebLurkToolStripMenuItem.Click
    End Sub

    Private Sub CompartilharIdeiasEComentáriosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompartilharIdeiasEComentáriosToolStripMenuItem.Click
        Arquivo.Abrir(Comentarios)
    End Sub

    Private Sub FaçaUmaDoaçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FaçaUmaDoaçãoToolStripMenuItem.Click
        Arquivo.Abrir(donate)
    End Sub

    Private Sub ApoiadoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApoiadoresToolStripMenuItem.Click
        Arquivo.Abrir(apoiadores)
    End Sub

    Private Sub InformaçõesTénicasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformaçõesTénicasToolStripMenuItem.Click
        Arquivo.Abrir(info_tecnicas)
    End Sub

    Private Sub RelatarErrosEBugsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelatarErrosEBugsToolStripMenuItem.Click
        Arquivo.Abrir(problemas)
    End Sub

End Class
