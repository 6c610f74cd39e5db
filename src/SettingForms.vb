''' <summary>
''' Lets the user pick a system time zone and stores its Id in the username setting. On load it
''' lists every system zone and preselects the one whose Id matches the stored value. Saving with no
''' selection shows a message and keeps the window open; otherwise it saves the setting and closes.
''' </summary>
Public Class SettingForms
    Private Sub SettingForms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LstFusoHorario.Items.Clear()
        For Each fuso As TimeZoneInfo In TimeZoneInfo.GetSystemTimeZones()
            LstFusoHorario.Items.Add(fuso)
            If fuso.Id = My.Settings.username Then LstFusoHorario.SelectedItem = fuso
        Next
    End Sub

    Private Sub BtnSalvar_Click(sender As Object, e As EventArgs) Handles BtnSalvar.Click
        If LstFusoHorario.SelectedItem Is Nothing Then
            MsgBox("Selecione o Fuso Horário.")
            LstFusoHorario.Focus()
            Return
        End If
        My.Settings.username = CType(LstFusoHorario.SelectedItem, TimeZoneInfo).Id
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
