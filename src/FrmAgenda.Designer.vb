<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAgenda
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAgenda))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NovoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AbrirToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.AtualizarToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ImprimirToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExcluirToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.RecortarToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopiarToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ColarToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.AjudaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ConfiguraçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarListaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtivarAudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HabilitarAudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesabilitarAudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlternarAudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FusoHorárioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReiniciarAppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiteOficialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PontuaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedesSociaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstagramToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiktokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgendaDeHoráriosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SobreATGMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualDoStreamerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormulárioDeRegistoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebLurkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstaladorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftWebViewerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NETFramework472ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CompartilharIdeiasEComentáriosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaçaUmaDoaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApoiadoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.InformaçõesTénicasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelatarErrosEBugsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SobreODragonsWebLurkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.DisableTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.WebView21 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TxtStreameA = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtURL = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtCanalB = New System.Windows.Forms.TextBox()
        Me.txtURLB = New System.Windows.Forms.TextBox()
        Me.txtHorarioB = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCanalA = New System.Windows.Forms.TextBox()
        Me.txtURLA = New System.Windows.Forms.TextBox()
        Me.txtHorarioA = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TxtStreamer = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtID = New System.Windows.Forms.TextBox()
        Me.Salve6m = New System.Windows.Forms.Timer(Me.components)
        Me.AtaulizaLista20s = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtDescricao = New System.Windows.Forms.TextBox()
        Me.TxtComplemento = New System.Windows.Forms.TextBox()
        Me.MskDataHorario = New System.Windows.Forms.MaskedTextBox()
        Me.CmbTipo = New System.Windows.Forms.ComboBox()
        Me.LblItem = New System.Windows.Forms.Label()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabTime = New System.Windows.Forms.Timer(Me.components)
        Me.Refresh_lista_A = New System.Windows.Forms.Timer(Me.components)
        Me.Refresh_lista_B = New System.Windows.Forms.Timer(Me.components)
        Me.MsgLabel = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("CMG Sans CAPS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(271, 204)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(527, 209)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "GrupoLive " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WEBLurk" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovoToolStripButton, Me.ToolStripSeparator1, Me.AbrirToolStripButton, Me.AtualizarToolStripButton, Me.ImprimirToolStripButton, Me.toolStripSeparator, Me.ExcluirToolStripButton1, Me.RecortarToolStripButton, Me.CopiarToolStripButton, Me.ColarToolStripButton, Me.AjudaToolStripButton})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(681, 9)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(146, 187)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStrip1.Visible = False
        '
        'NovoToolStripButton
        '
        Me.NovoToolStripButton.Image = CType(resources.GetObject("NovoToolStripButton.Image"), System.Drawing.Image)
        Me.NovoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NovoToolStripButton.Name = "NovoToolStripButton"
        Me.NovoToolStripButton.Size = New System.Drawing.Size(144, 39)
        Me.NovoToolStripButton.Text = "&Novo"
        Me.NovoToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.NovoToolStripButton.ToolTipText = "Nova Tarefa"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(144, 6)
        '
        'AbrirToolStripButton
        '
        Me.AbrirToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AbrirToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AbrirToolStripButton.Name = "AbrirToolStripButton"
        Me.AbrirToolStripButton.Size = New System.Drawing.Size(144, 4)
        Me.AbrirToolStripButton.Text = "&Abrir"
        '
        'AtualizarToolStripButton
        '
        Me.AtualizarToolStripButton.Image = CType(resources.GetObject("AtualizarToolStripButton.Image"), System.Drawing.Image)
        Me.AtualizarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AtualizarToolStripButton.Name = "AtualizarToolStripButton"
        Me.AtualizarToolStripButton.Size = New System.Drawing.Size(144, 39)
        Me.AtualizarToolStripButton.Text = "&Atualizar"
        Me.AtualizarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AtualizarToolStripButton.ToolTipText = "Atualizar lista"
        '
        'ImprimirToolStripButton
        '
        Me.ImprimirToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImprimirToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimirToolStripButton.Name = "ImprimirToolStripButton"
        Me.ImprimirToolStripButton.Size = New System.Drawing.Size(144, 4)
        Me.ImprimirToolStripButton.Text = "&Imprimir"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(144, 6)
        '
        'ExcluirToolStripButton1
        '
        Me.ExcluirToolStripButton1.Image = CType(resources.GetObject("ExcluirToolStripButton1.Image"), System.Drawing.Image)
        Me.ExcluirToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExcluirToolStripButton1.Name = "ExcluirToolStripButton1"
        Me.ExcluirToolStripButton1.Size = New System.Drawing.Size(144, 39)
        Me.ExcluirToolStripButton1.Text = "&Excluir"
        Me.ExcluirToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ExcluirToolStripButton1.ToolTipText = "Excluir Tarefa"
        '
        'RecortarToolStripButton
        '
        Me.RecortarToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RecortarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RecortarToolStripButton.Name = "RecortarToolStripButton"
        Me.RecortarToolStripButton.Size = New System.Drawing.Size(144, 4)
        Me.RecortarToolStripButton.Text = "Recor&tar"
        '
        'CopiarToolStripButton
        '
        Me.CopiarToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopiarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopiarToolStripButton.Name = "CopiarToolStripButton"
        Me.CopiarToolStripButton.Size = New System.Drawing.Size(23, 4)
        Me.CopiarToolStripButton.Text = "&Copiar"
        '
        'ColarToolStripButton
        '
        Me.ColarToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ColarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ColarToolStripButton.Name = "ColarToolStripButton"
        Me.ColarToolStripButton.Size = New System.Drawing.Size(23, 4)
        Me.ColarToolStripButton.Text = "C&olar"
        '
        'AjudaToolStripButton
        '
        Me.AjudaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AjudaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AjudaToolStripButton.Name = "AjudaToolStripButton"
        Me.AjudaToolStripButton.Size = New System.Drawing.Size(23, 4)
        Me.AjudaToolStripButton.Text = "&Ajuda"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(-3, 525)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(82, 19)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(69, 14)
        Me.ToolStripStatusLabel1.Text = "Mensagem:"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfiguraçõesToolStripMenuItem, Me.LinksToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(1012, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ConfiguraçõesToolStripMenuItem
        '
        Me.ConfiguraçõesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtualizarListaToolStripMenuItem, Me.AtivarAudioToolStripMenuItem, Me.FusoHorárioToolStripMenuItem, Me.ReiniciarAppToolStripMenuItem})
        Me.ConfiguraçõesToolStripMenuItem.Name = "ConfiguraçõesToolStripMenuItem"
        Me.ConfiguraçõesToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ConfiguraçõesToolStripMenuItem.Text = "Opções"
        '
        'AtualizarListaToolStripMenuItem
        '
        Me.AtualizarListaToolStripMenuItem.Image = My.Resources.Resources.atualizar
        Me.AtualizarListaToolStripMenuItem.Name = "AtualizarListaToolStripMenuItem"
        Me.AtualizarListaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AtualizarListaToolStripMenuItem.Text = "Atualizar Listas"
        '
        'AtivarAudioToolStripMenuItem
        '
        Me.AtivarAudioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HabilitarAudioToolStripMenuItem, Me.DesabilitarAudioToolStripMenuItem, Me.AlternarAudioToolStripMenuItem})
        Me.AtivarAudioToolStripMenuItem.Image = My.Resources.Resources.volume
        Me.AtivarAudioToolStripMenuItem.Name = "AtivarAudioToolStripMenuItem"
        Me.AtivarAudioToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AtivarAudioToolStripMenuItem.Text = "Audio"
        '
        'HabilitarAudioToolStripMenuItem
        '
        Me.HabilitarAudioToolStripMenuItem.Name = "HabilitarAudioToolStripMenuItem"
        Me.HabilitarAudioToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.HabilitarAudioToolStripMenuItem.Text = "Habilitar Audio"
        Me.HabilitarAudioToolStripMenuItem.Visible = False
        '
        'DesabilitarAudioToolStripMenuItem
        '
        Me.DesabilitarAudioToolStripMenuItem.Name = "DesabilitarAudioToolStripMenuItem"
        Me.DesabilitarAudioToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.DesabilitarAudioToolStripMenuItem.Text = "Desabilitar Audio"
        Me.DesabilitarAudioToolStripMenuItem.Visible = False
        '
        'AlternarAudioToolStripMenuItem
        '
        Me.AlternarAudioToolStripMenuItem.Checked = True
        Me.AlternarAudioToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AlternarAudioToolStripMenuItem.Name = "AlternarAudioToolStripMenuItem"
        Me.AlternarAudioToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AlternarAudioToolStripMenuItem.Text = "Audio Ativado"
        '
        'FusoHorárioToolStripMenuItem
        '
        Me.FusoHorárioToolStripMenuItem.Image = My.Resources.Resources.tempo_vinte_e_quatro
        Me.FusoHorárioToolStripMenuItem.Name = "FusoHorárioToolStripMenuItem"
        Me.FusoHorárioToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FusoHorárioToolStripMenuItem.Text = "Fuso Horário"
        '
        'ReiniciarAppToolStripMenuItem
        '
        Me.ReiniciarAppToolStripMenuItem.Image = My.Resources.Resources.xmark_retangulo
        Me.ReiniciarAppToolStripMenuItem.Name = "ReiniciarAppToolStripMenuItem"
        Me.ReiniciarAppToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ReiniciarAppToolStripMenuItem.Text = "Encerrar"
        '
        'LinksToolStripMenuItem
        '
        Me.LinksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SiteOficialToolStripMenuItem, Me.PontuaçãoToolStripMenuItem, Me.DiscordToolStripMenuItem, Me.RedesSociaisToolStripMenuItem, Me.AgendaDeHoráriosToolStripMenuItem, Me.SobreATGMToolStripMenuItem, Me.ManualDoStreamerToolStripMenuItem, Me.FormulárioDeRegistoToolStripMenuItem, Me.WebLurkToolStripMenuItem})
        Me.LinksToolStripMenuItem.Name = "LinksToolStripMenuItem"
        Me.LinksToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.LinksToolStripMenuItem.Text = "Links"
        '
        'SiteOficialToolStripMenuItem
        '
        Me.SiteOficialToolStripMenuItem.Image = My.Resources.Resources.casa
        Me.SiteOficialToolStripMenuItem.Name = "SiteOficialToolStripMenuItem"
        Me.SiteOficialToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SiteOficialToolStripMenuItem.Text = "Site Oficial"
        '
        'PontuaçãoToolStripMenuItem
        '
        Me.PontuaçãoToolStripMenuItem.Image = My.Resources.Resources.alinhamento_do_grafico
        Me.PontuaçãoToolStripMenuItem.Name = "PontuaçãoToolStripMenuItem"
        Me.PontuaçãoToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.PontuaçãoToolStripMenuItem.Text = "Pontuação"
        '
        'DiscordToolStripMenuItem
        '
        Me.DiscordToolStripMenuItem.Name = "DiscordToolStripMenuItem"
        Me.DiscordToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.DiscordToolStripMenuItem.Text = "Discord"
        Me.DiscordToolStripMenuItem.Visible = False
        '
        'RedesSociaisToolStripMenuItem
        '
        Me.RedesSociaisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstagramToolStripMenuItem1, Me.TwitchToolStripMenuItem, Me.TiktokToolStripMenuItem})
        Me.RedesSociaisToolStripMenuItem.Image = My.Resources.Resources.compartilhar
        Me.RedesSociaisToolStripMenuItem.Name = "RedesSociaisToolStripMenuItem"
        Me.RedesSociaisToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.RedesSociaisToolStripMenuItem.Text = "Redes Sociais"
        '
        'InstagramToolStripMenuItem1
        '
        Me.InstagramToolStripMenuItem1.Name = "InstagramToolStripMenuItem1"
        Me.InstagramToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.InstagramToolStripMenuItem1.Text = "Instagram"
        Me.InstagramToolStripMenuItem1.Visible = False
        '
        'TwitchToolStripMenuItem
        '
        Me.TwitchToolStripMenuItem.Image = My.Resources.Resources.twitch
        Me.TwitchToolStripMenuItem.Name = "TwitchToolStripMenuItem"
        Me.TwitchToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.TwitchToolStripMenuItem.Text = "Twitch"
        '
        'TiktokToolStripMenuItem
        '
        Me.TiktokToolStripMenuItem.Name = "TiktokToolStripMenuItem"
        Me.TiktokToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.TiktokToolStripMenuItem.Text = "Tiktok"
        Me.TiktokToolStripMenuItem.Visible = False
        '
        'AgendaDeHoráriosToolStripMenuItem
        '
        Me.AgendaDeHoráriosToolStripMenuItem.Name = "AgendaDeHoráriosToolStripMenuItem"
        Me.AgendaDeHoráriosToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AgendaDeHoráriosToolStripMenuItem.Text = "Agenda Pública"
        Me.AgendaDeHoráriosToolStripMenuItem.Visible = False
        '
        'SobreATGMToolStripMenuItem
        '
        Me.SobreATGMToolStripMenuItem.Name = "SobreATGMToolStripMenuItem"
        Me.SobreATGMToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SobreATGMToolStripMenuItem.Text = "Sobre o Grupo"
        Me.SobreATGMToolStripMenuItem.Visible = False
        '
        'ManualDoStreamerToolStripMenuItem
        '
        Me.ManualDoStreamerToolStripMenuItem.Name = "ManualDoStreamerToolStripMenuItem"
        Me.ManualDoStreamerToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ManualDoStreamerToolStripMenuItem.Text = "Manual do Streamer"
        Me.ManualDoStreamerToolStripMenuItem.Visible = False
        '
        'FormulárioDeRegistoToolStripMenuItem
        '
        Me.FormulárioDeRegistoToolStripMenuItem.Name = "FormulárioDeRegistoToolStripMenuItem"
        Me.FormulárioDeRegistoToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.FormulárioDeRegistoToolStripMenuItem.Text = "Formulário de Registro"
        Me.FormulárioDeRegistoToolStripMenuItem.Visible = False
        '
        'WebLurkToolStripMenuItem
        '
        Me.WebLurkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstaladorToolStripMenuItem, Me.MicrosoftWebViewerToolStripMenuItem, Me.NETFramework472ToolStripMenuItem})
        Me.WebLurkToolStripMenuItem.Image = My.Resources.Resources.adicionar_aplicativos
        Me.WebLurkToolStripMenuItem.Name = "WebLurkToolStripMenuItem"
        Me.WebLurkToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.WebLurkToolStripMenuItem.Text = "WebLurk"
        '
        'InstaladorToolStripMenuItem
        '
        Me.InstaladorToolStripMenuItem.Image = My.Resources.Resources.seta_circulo_para_baixo
        Me.InstaladorToolStripMenuItem.Name = "InstaladorToolStripMenuItem"
        Me.InstaladorToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.InstaladorToolStripMenuItem.Text = "Instalador WebLurk"
        '
        'MicrosoftWebViewerToolStripMenuItem
        '
        Me.MicrosoftWebViewerToolStripMenuItem.Image = My.Resources.Resources.microsoft_explorer
        Me.MicrosoftWebViewerToolStripMenuItem.Name = "MicrosoftWebViewerToolStripMenuItem"
        Me.MicrosoftWebViewerToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.MicrosoftWebViewerToolStripMenuItem.Text = "Microsoft WebViewer"
        '
        'NETFramework472ToolStripMenuItem
        '
        Me.NETFramework472ToolStripMenuItem.Image = My.Resources.Resources.microsoft
        Me.NETFramework472ToolStripMenuItem.Name = "NETFramework472ToolStripMenuItem"
        Me.NETFramework472ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.NETFramework472ToolStripMenuItem.Text = ".NET Framework 4.7.2"
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.CompartilharIdeiasEComentáriosToolStripMenuItem, Me.FaçaUmaDoaçãoToolStripMenuItem, Me.ApoiadoresToolStripMenuItem, Me.ToolStripSeparator2, Me.InformaçõesTénicasToolStripMenuItem, Me.RelatarErrosEBugsToolStripMenuItem, Me.ToolStripSeparator3, Me.SobreODragonsWebLurkToolStripMenuItem})
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.AjudaToolStripMenuItem.Text = "Sobre"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(254, 6)
        '
        'CompartilharIdeiasEComentáriosToolStripMenuItem
        '
        Me.CompartilharIdeiasEComentáriosToolStripMenuItem.Image = My.Resources.Resources.comente__2_
        Me.CompartilharIdeiasEComentáriosToolStripMenuItem.Name = "CompartilharIdeiasEComentáriosToolStripMenuItem"
        Me.CompartilharIdeiasEComentáriosToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.CompartilharIdeiasEComentáriosToolStripMenuItem.Text = "Compartilhar ideias e Comentários"
        '
        'FaçaUmaDoaçãoToolStripMenuItem
        '
        Me.FaçaUmaDoaçãoToolStripMenuItem.Image = My.Resources.Resources.coracao_de_mao
        Me.FaçaUmaDoaçãoToolStripMenuItem.Name = "FaçaUmaDoaçãoToolStripMenuItem"
        Me.FaçaUmaDoaçãoToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.FaçaUmaDoaçãoToolStripMenuItem.Text = "Faça uma doação"
        '
        'ApoiadoresToolStripMenuItem
        '
        Me.ApoiadoresToolStripMenuItem.Image = My.Resources.Resources.aperto_de_mao
        Me.ApoiadoresToolStripMenuItem.Name = "ApoiadoresToolStripMenuItem"
        Me.ApoiadoresToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.ApoiadoresToolStripMenuItem.Text = "Apoiadores"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(254, 6)
        '
        'InformaçõesTénicasToolStripMenuItem
        '
        Me.InformaçõesTénicasToolStripMenuItem.Image = My.Resources.Resources.verificacao_de_lista
        Me.InformaçõesTénicasToolStripMenuItem.Name = "InformaçõesTénicasToolStripMenuItem"
        Me.InformaçõesTénicasToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.InformaçõesTénicasToolStripMenuItem.Text = "Informações Técnicas"
        '
        'RelatarErrosEBugsToolStripMenuItem
        '
        Me.RelatarErrosEBugsToolStripMenuItem.Image = My.Resources.Resources.ferramentas
        Me.RelatarErrosEBugsToolStripMenuItem.Name = "RelatarErrosEBugsToolStripMenuItem"
        Me.RelatarErrosEBugsToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.RelatarErrosEBugsToolStripMenuItem.Text = "Relatar erros e bugs"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(254, 6)
        '
        'SobreODragonsWebLurkToolStripMenuItem
        '
        Me.SobreODragonsWebLurkToolStripMenuItem.Image = My.Resources.Resources.exclamacao
        Me.SobreODragonsWebLurkToolStripMenuItem.Name = "SobreODragonsWebLurkToolStripMenuItem"
        Me.SobreODragonsWebLurkToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.SobreODragonsWebLurkToolStripMenuItem.Text = "Sobre o SysWEBLurk..."
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("CMG Sans MonoDigits", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(287, 338)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(415, 27)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "http://www.grupo-exemplo.example"
        '
        'Timer2
        '
        Me.Timer2.Interval = 900000
        '
        'DisableTimer
        '
        Me.DisableTimer.Interval = 30000
        '
        'Timer4
        '
        Me.Timer4.Interval = 50000
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1012, 568)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.ListView1)
        Me.TabPage1.Controls.Add(Me.WebView21)
        Me.TabPage1.Controls.Add(Me.TxtStreameA)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.TxtURL)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1004, 542)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Lista A"
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19})
        Me.ListView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView1.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.Color.White
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(0, 449)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1004, 96)
        Me.ListView1.TabIndex = 18
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Seq."
        Me.ColumnHeader13.Width = 40
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Nome do Streamer"
        Me.ColumnHeader14.Width = 195
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Data e Horário"
        Me.ColumnHeader15.Width = 140
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Ação"
        Me.ColumnHeader16.Width = 175
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Link do Canal"
        Me.ColumnHeader17.Width = 250
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Status"
        Me.ColumnHeader18.Width = 140
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "-"
        Me.ColumnHeader19.Width = 40
        '
        'WebView21
        '
        Me.WebView21.AllowExternalDrop = True
        Me.WebView21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebView21.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.WebView21.CreationProperties = Nothing
        Me.WebView21.DefaultBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.WebView21.ForeColor = System.Drawing.SystemColors.Control
        Me.WebView21.Location = New System.Drawing.Point(0, 26)
        Me.WebView21.Name = "WebView21"
        Me.WebView21.Size = New System.Drawing.Size(974, 424)
        Me.WebView21.TabIndex = 20
        Me.WebView21.ZoomFactor = 1.0R
        '
        'TxtStreameA
        '
        Me.TxtStreameA.Location = New System.Drawing.Point(738, 7)
        Me.TxtStreameA.Name = "TxtStreameA"
        Me.TxtStreameA.Size = New System.Drawing.Size(167, 20)
        Me.TxtStreameA.TabIndex = 17
        Me.TxtStreameA.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(925, 7)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(56, 19)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(298, 102)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(382, 216)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'TxtURL
        '
        Me.TxtURL.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.TxtURL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtURL.Font = New System.Drawing.Font("Arial Unicode MS", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtURL.ForeColor = System.Drawing.Color.White
        Me.TxtURL.Location = New System.Drawing.Point(1, -2)
        Me.TxtURL.Name = "TxtURL"
        Me.TxtURL.ReadOnly = True
        Me.TxtURL.Size = New System.Drawing.Size(970, 29)
        Me.TxtURL.TabIndex = 10
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtCanalB)
        Me.TabPage3.Controls.Add(Me.txtURLB)
        Me.TabPage3.Controls.Add(Me.txtHorarioB)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.txtCanalA)
        Me.TabPage3.Controls.Add(Me.txtURLA)
        Me.TabPage3.Controls.Add(Me.txtHorarioA)
        Me.TabPage3.Controls.Add(Me.ListBox1)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.txtHost)
        Me.TabPage3.Controls.Add(Me.txtIP)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1004, 542)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Config"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtCanalB
        '
        Me.txtCanalB.BackColor = System.Drawing.Color.White
        Me.txtCanalB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCanalB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCanalB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtCanalB.Location = New System.Drawing.Point(792, 116)
        Me.txtCanalB.Name = "txtCanalB"
        Me.txtCanalB.ReadOnly = True
        Me.txtCanalB.Size = New System.Drawing.Size(184, 23)
        Me.txtCanalB.TabIndex = 88
        '
        'txtURLB
        '
        Me.txtURLB.BackColor = System.Drawing.Color.White
        Me.txtURLB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtURLB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtURLB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtURLB.Location = New System.Drawing.Point(792, 53)
        Me.txtURLB.Name = "txtURLB"
        Me.txtURLB.ReadOnly = True
        Me.txtURLB.Size = New System.Drawing.Size(184, 23)
        Me.txtURLB.TabIndex = 87
        '
        'txtHorarioB
        '
        Me.txtHorarioB.BackColor = System.Drawing.Color.White
        Me.txtHorarioB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHorarioB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHorarioB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtHorarioB.Location = New System.Drawing.Point(792, 85)
        Me.txtHorarioB.Name = "txtHorarioB"
        Me.txtHorarioB.ReadOnly = True
        Me.txtHorarioB.Size = New System.Drawing.Size(184, 23)
        Me.txtHorarioB.TabIndex = 86
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(734, 121)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 13)
        Me.Label16.TabIndex = 85
        Me.Label16.Text = "Canal B :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.Location = New System.Drawing.Point(727, 91)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 13)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "Agenda B :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(724, 62)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 13)
        Me.Label18.TabIndex = 83
        Me.Label18.Text = "Streamer B:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(458, 201)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "Viewers :"
        '
        'txtCanalA
        '
        Me.txtCanalA.BackColor = System.Drawing.Color.White
        Me.txtCanalA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCanalA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCanalA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtCanalA.Location = New System.Drawing.Point(534, 117)
        Me.txtCanalA.Name = "txtCanalA"
        Me.txtCanalA.ReadOnly = True
        Me.txtCanalA.Size = New System.Drawing.Size(184, 23)
        Me.txtCanalA.TabIndex = 81
        '
        'txtURLA
        '
        Me.txtURLA.BackColor = System.Drawing.Color.White
        Me.txtURLA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtURLA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtURLA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtURLA.Location = New System.Drawing.Point(534, 54)
        Me.txtURLA.Name = "txtURLA"
        Me.txtURLA.ReadOnly = True
        Me.txtURLA.Size = New System.Drawing.Size(184, 23)
        Me.txtURLA.TabIndex = 80
        '
        'txtHorarioA
        '
        Me.txtHorarioA.BackColor = System.Drawing.Color.White
        Me.txtHorarioA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHorarioA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHorarioA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtHorarioA.Location = New System.Drawing.Point(534, 86)
        Me.txtHorarioA.Name = "txtHorarioA"
        Me.txtHorarioA.ReadOnly = True
        Me.txtHorarioA.Size = New System.Drawing.Size(184, 23)
        Me.txtHorarioA.TabIndex = 79
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(513, 202)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(185, 30)
        Me.ListBox1.TabIndex = 78
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(476, 122)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "Canal A :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(469, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 76
        Me.Label12.Text = "Agenda A :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(466, 63)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Streamer A:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(469, 274)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 13)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "IP"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(464, 245)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 13)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "host"
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(513, 271)
        Me.txtHost.Name = "txtHost"
        Me.txtHost.Size = New System.Drawing.Size(180, 20)
        Me.txtHost.TabIndex = 72
        '
        'txtIP
        '
        Me.txtIP.Location = New System.Drawing.Point(513, 245)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.Size = New System.Drawing.Size(185, 20)
        Me.txtIP.TabIndex = 71
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(758, 284)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 46
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button6.Location = New System.Drawing.Point(39, 97)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(195, 38)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "RELATORIOS"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Button5
        '
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Location = New System.Drawing.Point(39, 40)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(173, 39)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "CONFIGURAÇÕES"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button7.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button7.Location = New System.Drawing.Point(39, 158)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(195, 38)
        Me.Button7.TabIndex = 39
        Me.Button7.Text = "ATUALIZAR"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Button8.Location = New System.Drawing.Point(39, 220)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(195, 38)
        Me.Button8.TabIndex = 41
        Me.Button8.Text = "SALVAR DADOS"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'TxtStreamer
        '
        Me.TxtStreamer.BackColor = System.Drawing.Color.White
        Me.TxtStreamer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtStreamer.Dock = System.Windows.Forms.DockStyle.Right
        Me.TxtStreamer.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStreamer.Location = New System.Drawing.Point(820, 24)
        Me.TxtStreamer.Name = "TxtStreamer"
        Me.TxtStreamer.ReadOnly = True
        Me.TxtStreamer.Size = New System.Drawing.Size(192, 18)
        Me.TxtStreamer.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label9.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(675, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 18)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Você esta logado como"
        '
        'TxtID
        '
        Me.TxtID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtID.Dock = System.Windows.Forms.DockStyle.Right
        Me.TxtID.Font = New System.Drawing.Font("Arial Unicode MS", 10.0!)
        Me.TxtID.Location = New System.Drawing.Point(471, 24)
        Me.TxtID.Name = "TxtID"
        Me.TxtID.ReadOnly = True
        Me.TxtID.Size = New System.Drawing.Size(204, 18)
        Me.TxtID.TabIndex = 18
        Me.TxtID.Visible = False
        '
        'Salve6m
        '
        Me.Salve6m.Interval = 360000
        '
        'AtaulizaLista20s
        '
        Me.AtaulizaLista20s.Enabled = True
        Me.AtaulizaLista20s.Interval = 20000
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 41)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 67)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(43, 165)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 131)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(52, 99)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 5
        '
        'TxtDescricao
        '
        Me.TxtDescricao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDescricao.Location = New System.Drawing.Point(92, 37)
        Me.TxtDescricao.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtDescricao.MaxLength = 60
        Me.TxtDescricao.Name = "TxtDescricao"
        Me.TxtDescricao.Size = New System.Drawing.Size(287, 23)
        Me.TxtDescricao.TabIndex = 0
        '
        'TxtComplemento
        '
        Me.TxtComplemento.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtComplemento.Location = New System.Drawing.Point(92, 126)
        Me.TxtComplemento.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtComplemento.MaxLength = 60
        Me.TxtComplemento.Name = "TxtComplemento"
        Me.TxtComplemento.Size = New System.Drawing.Size(287, 23)
        Me.TxtComplemento.TabIndex = 3
        '
        'MskDataHorario
        '
        Me.MskDataHorario.Location = New System.Drawing.Point(92, 67)
        Me.MskDataHorario.Margin = New System.Windows.Forms.Padding(2)
        Me.MskDataHorario.Mask = "00/00/0000 00:00"
        Me.MskDataHorario.Name = "MskDataHorario"
        Me.MskDataHorario.Size = New System.Drawing.Size(128, 20)
        Me.MskDataHorario.TabIndex = 1
        '
        'CmbTipo
        '
        Me.CmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTipo.FormattingEnabled = True
        Me.CmbTipo.Items.AddRange(New Object() {"1 - Mostrar uma mensagem de aviso", "2 - Executar Live Agendada"})
        Me.CmbTipo.Location = New System.Drawing.Point(92, 96)
        Me.CmbTipo.Margin = New System.Windows.Forms.Padding(2)
        Me.CmbTipo.Name = "CmbTipo"
        Me.CmbTipo.Size = New System.Drawing.Size(287, 21)
        Me.CmbTipo.TabIndex = 2
        '
        'LblItem
        '
        Me.LblItem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblItem.Location = New System.Drawing.Point(92, 11)
        Me.LblItem.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblItem.Name = "LblItem"
        Me.LblItem.Size = New System.Drawing.Size(53, 26)
        Me.LblItem.TabIndex = 11
        Me.LblItem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblStatus
        '
        Me.LblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblStatus.Location = New System.Drawing.Point(90, 162)
        Me.LblStatus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(288, 30)
        Me.LblStatus.TabIndex = 12
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.DisplayIndex = 0
        Me.ColumnHeader1.Text = "Seq."
        Me.ColumnHeader1.Width = 49
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.DisplayIndex = 1
        Me.ColumnHeader2.Text = "Nome do Streamer"
        Me.ColumnHeader2.Width = 178
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.DisplayIndex = 2
        Me.ColumnHeader3.Text = "Data e Horário"
        Me.ColumnHeader3.Width = 140
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.DisplayIndex = 3
        Me.ColumnHeader4.Text = "Ação"
        Me.ColumnHeader4.Width = 175
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.DisplayIndex = 4
        Me.ColumnHeader5.Text = "Link do Canal"
        Me.ColumnHeader5.Width = 250
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.DisplayIndex = 5
        Me.ColumnHeader6.Text = "Status"
        Me.ColumnHeader6.Width = 194
        '
        'TabTime
        '
        Me.TabTime.Enabled = True
        '
        'Refresh_lista_A
        '
        Me.Refresh_lista_A.Enabled = True
        '
        'Refresh_lista_B
        '
        Me.Refresh_lista_B.Enabled = True
        Me.Refresh_lista_B.Interval = 200
        '
        'MsgLabel
        '
        Me.MsgLabel.AutoSize = True
        Me.MsgLabel.BackColor = System.Drawing.Color.Red
        Me.MsgLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MsgLabel.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.MsgLabel.Location = New System.Drawing.Point(177, 3)
        Me.MsgLabel.Name = "MsgLabel"
        Me.MsgLabel.Size = New System.Drawing.Size(0, 15)
        Me.MsgLabel.TabIndex = 19
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Transparent
        Me.Button2.Image = My.Resources.Resources.volume_up2
        Me.Button2.Location = New System.Drawing.Point(1092, 31)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 29)
        Me.Button2.TabIndex = 12
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Transparent
        Me.Button1.Image = My.Resources.Resources.volume_mute4
        Me.Button1.Location = New System.Drawing.Point(1053, 28)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(0, 65)
        Me.Button1.TabIndex = 11
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.DRAGONS_logo
        Me.PictureBox1.Location = New System.Drawing.Point(0, 100)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(325, 314)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'FrmAgenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1012, 592)
        Me.Controls.Add(Me.MsgLabel)
        Me.Controls.Add(Me.TxtID)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtStreamer)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MinimumSize = New System.Drawing.Size(1028, 631)
        Me.Name = "FrmAgenda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Familia Cynonix | SYS Browser WEBLurk - V.1.0.0.33p"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label7 As Label
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents NovoToolStripButton As ToolStripButton
    Friend WithEvents AbrirToolStripButton As ToolStripButton
    Friend WithEvents AtualizarToolStripButton As ToolStripButton
    Friend WithEvents ImprimirToolStripButton As ToolStripButton
    Friend WithEvents toolStripSeparator As ToolStripSeparator
    Friend WithEvents RecortarToolStripButton As ToolStripButton
    Friend WithEvents CopiarToolStripButton As ToolStripButton
    Friend WithEvents ColarToolStripButton As ToolStripButton
    Friend WithEvents AjudaToolStripButton As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ExcluirToolStripButton1 As ToolStripButton
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ConfiguraçõesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label8 As Label
    Friend WithEvents AtualizarListaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Timer2 As Timer
    Friend WithEvents AjudaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents SobreODragonsWebLurkToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DisableTimer As Timer
    Friend WithEvents Timer4 As Timer
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents AtivarAudioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HabilitarAudioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DesabilitarAudioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FusoHorárioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents LinksToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PontuaçãoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiscordToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WebLurkToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InstaladorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MicrosoftWebViewerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NETFramework472ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RedesSociaisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InstagramToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TwitchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TxtStreamer As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TxtID As TextBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Salve6m As Timer
    Friend WithEvents AtaulizaLista20s As Timer
    Friend WithEvents Button9 As Button
    Friend WithEvents ReiniciarAppToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label10 As Label
    Friend WithEvents txtCanalA As TextBox
    Friend WithEvents txtURLA As TextBox
    Friend WithEvents txtHorarioA As TextBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents txtHost As TextBox
    Friend WithEvents txtIP As TextBox
    Friend WithEvents txtCanalB As TextBox
    Friend WithEvents txtURLB As TextBox
    Friend WithEvents txtHorarioB As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TxtStreameA As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TxtURL As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents TxtDescricao As TextBox
    Friend WithEvents TxtComplemento As TextBox
    Friend WithEvents MskDataHorario As MaskedTextBox
    Friend WithEvents CmbTipo As ComboBox
    Friend WithEvents LblItem As Label
    Friend WithEvents LblStatus As Label
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents TabTime As Timer
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader16 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents Refresh_lista_A As Timer
    Friend WithEvents Refresh_lista_B As Timer
    Friend WithEvents WebView21 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents AgendaDeHoráriosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SobreATGMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ManualDoStreamerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SiteOficialToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MsgLabel As Label
    Friend WithEvents AlternarAudioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TiktokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FormulárioDeRegistoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CompartilharIdeiasEComentáriosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FaçaUmaDoaçãoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ApoiadoresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents InformaçõesTénicasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RelatarErrosEBugsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
End Class
