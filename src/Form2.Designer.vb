<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.LblVersao = New System.Windows.Forms.Label()
        Me.BtnFechar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblVersao
        '
        Me.LblVersao.Location = New System.Drawing.Point(12, 12)
        Me.LblVersao.Name = "LblVersao"
        Me.LblVersao.Size = New System.Drawing.Size(260, 60)
        Me.LblVersao.TabIndex = 0
        Me.LblVersao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnFechar
        '
        Me.BtnFechar.Location = New System.Drawing.Point(102, 80)
        Me.BtnFechar.Name = "BtnFechar"
        Me.BtnFechar.Size = New System.Drawing.Size(80, 26)
        Me.BtnFechar.TabIndex = 1
        Me.BtnFechar.Text = "OK"
        Me.BtnFechar.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AcceptButton = Me.BtnFechar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 118)
        Me.Controls.Add(Me.BtnFechar)
        Me.Controls.Add(Me.LblVersao)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sobre"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblVersao As Label
    Friend WithEvents BtnFechar As Button
End Class
