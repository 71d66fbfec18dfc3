Namespace My.Resources

    'The menu images of Form1, read from Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("syritia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Abrir() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Abrir"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Calendario() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Calendario"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Colar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Colar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Copiar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Copiar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cor"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Desfazer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Desfazer"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fonte() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fonte"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help_browser() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help_browser"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property internet_news_reader() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("internet_news_reader"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Limpar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Limpar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Notepad() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Notepad"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Novo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Novo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Recortar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Recortar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Refazer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Refazer"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Relogio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Relogio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sair() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sair"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Salvar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Salvar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Selecionar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Selecionar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property system_search() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("system_search"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Update() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Update"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_trash() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("user_trash"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
