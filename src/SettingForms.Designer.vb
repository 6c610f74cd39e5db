<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingForms
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LstFusoHorario = New System.Windows.Forms.ListBox()
        Me.BtnSalvar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LstFusoHorario
        '
        Me.LstFusoHorario.DisplayMember = "Id"
        Me.LstFusoHorario.FormattingEnabled = True
        Me.LstFusoHorario.Location = New System.Drawing.Point(12, 12)
        Me.LstFusoHorario.Name = "LstFusoHorario"
        Me.LstFusoHorario.Size = New System.Drawing.Size(360, 290)
        Me.LstFusoHorario.TabIndex = 0
        '
        'BtnSalvar
        '
        Me.BtnSalvar.Location = New System.Drawing.Point(292, 312)
        Me.BtnSalvar.Name = "BtnSalvar"
        Me.BtnSalvar.Size = New System.Drawing.Size(80, 26)
        Me.BtnSalvar.TabIndex = 1
        Me.BtnSalvar.Text = "Salvar"
        Me.BtnSalvar.UseVisualStyleBackColor = True
        '
        'SettingForms
        '
        Me.AcceptButton = Me.BtnSalvar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 350)
        Me.Controls.Add(Me.BtnSalvar)
        Me.Controls.Add(Me.LstFusoHorario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingForms"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fuso Horário"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LstFusoHorario As ListBox
    Friend WithEvents BtnSalvar As Button
End Class
