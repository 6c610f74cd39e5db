<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormsTests
    <Fact>
    Public Sub MainFormIsCreatedWithItsImagesAndIcon()
        Using form As New FrmAgenda()
            ' The form is only constructed, never shown, so the icons and images must already be
            ' set by then.
            Assert.NotNull(form.Icon)
            Assert.NotNull(form.NotifyIcon1.Icon)
            Assert.NotNull(form.NovoToolStripButton.Image)
            Assert.NotNull(form.AtualizarListaToolStripMenuItem.Image)
            Assert.NotNull(form.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheVersionAndItsButtonClosesIt()
        Dim about As New Form2()
        about.Show()
        ' Info.Version is the assembly's version, so the label must contain the same string.
        Assert.Contains(GetType(Form2).Assembly.GetName().Version.ToString(), about.LblVersao.Text)
        about.BtnFechar.PerformClick()
        ' Closing a form shown modelessly disposes it, which is what the click must have done.
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub TimeZoneDialogStoresTheChosenZoneAndRefusesAnEmptyChoice()
        ' The setting is written and saved below, so its first value is kept for the Finally
        ' block.
        Dim saved As String = Global.RenreLia.My.MySettings.Default.username
        Try
            Using dialog As New SettingForms()
                dialog.Show()
                ' Load may have preselected the stored zone; clearing the selection forces the
                ' refusal path.
                dialog.LstFusoHorario.SelectedItem = Nothing
                Dim texts = Dialogs.Answer(Sub() dialog.BtnSalvar.PerformClick())
                Assert.Equal({"Selecione o Fuso Horário."}, texts)
                ' The refusal leaves the dialog open and the setting unchanged.
                Assert.True(dialog.Visible)
                Assert.Equal(saved, Global.RenreLia.My.MySettings.Default.username)

                dialog.LstFusoHorario.SelectedIndex = dialog.LstFusoHorario.Items.Count - 1
                Dim zone = CType(dialog.LstFusoHorario.SelectedItem, TimeZoneInfo)
                dialog.BtnSalvar.PerformClick()
                Assert.Equal(zone.Id, Global.RenreLia.My.MySettings.Default.username)
                Assert.False(dialog.Visible)
            End Using
        Finally
            ' Restored and saved again because Programa.Agora and later tests read the zone from
            ' this setting.
            Global.RenreLia.My.MySettings.Default.username = saved
            Global.RenreLia.My.MySettings.Default.Save()
        End Try
    End Sub

    <Fact>
    Public Sub AudioItemMutesTheBrowserAndASecondClickUndoesIt()
        Using form As New FrmAgenda()
            ' Each click flips the mute state of the browser's core and relabels the item to
            ' match.
            form.AlternarAudioToolStripMenuItem.PerformClick()
            Assert.True(form.WebView21.CoreWebView2.IsMuted)
            Assert.Equal("Audio Desativado", form.AlternarAudioToolStripMenuItem.Text)
            form.AlternarAudioToolStripMenuItem.PerformClick()
            Assert.False(form.WebView21.CoreWebView2.IsMuted)
            Assert.Equal("Audio Ativado", form.AlternarAudioToolStripMenuItem.Text)
        End Using
    End Sub
End Class
