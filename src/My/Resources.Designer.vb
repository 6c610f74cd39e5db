Option Strict On
Option Explicit On


Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("RenreLia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DRAGONS_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DRAGONS_logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property adicionar_aplicativos() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("adicionar_aplicativos"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property alinhamento_do_grafico() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("alinhamento_do_grafico"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aperto_de_mao() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("aperto_de_mao"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property atualizar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("atualizar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property casa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("casa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property comente__2_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("comente__2_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property compartilhar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("compartilhar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property coracao_de_mao() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("coracao_de_mao"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exclamacao() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exclamacao"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ferramentas() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ferramentas"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property microsoft() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("microsoft"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property microsoft_explorer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("microsoft_explorer"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property seta_circulo_para_baixo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("seta_circulo_para_baixo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tempo_vinte_e_quatro() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tempo_vinte_e_quatro"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property twitch() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("twitch"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property verificacao_de_lista() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("verificacao_de_lista"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property volume() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("volume"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property volume_mute4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("volume_mute4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property volume_up2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("volume_up2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xmark_retangulo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("xmark_retangulo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
