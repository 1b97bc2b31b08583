Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The program's images, read from Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Pelrivio.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Bouton() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bouton"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bouton_bleu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bouton_bleu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bouton_rouge() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bouton_rouge"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_bleu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("top_bleu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_rouge() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("top_rouge"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bouton_play() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bouton_play"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bouton_stop() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bouton_stop"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bouton_croix() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bouton_croix"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bouton_fleche() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bouton_fleche"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bouton_fleche_off() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bouton_fleche_off"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forme_loop() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("forme_loop"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forme_loop_off() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("forme_loop_off"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
