Namespace My.Resources

    ''' <summary>
    ''' Die Bilder aus Resources.resx, nach Namen abrufbar.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Kundenkartei.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property FormBG() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("FormBG")
            End Get
        End Property

        Friend ReadOnly Property TexteingabeUeberschrift() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("TexteingabeUeberschrift")
            End Get
        End Property

        Friend ReadOnly Property TexteingabefeldHinterrund() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("TexteingabefeldHinterrund")
            End Get
        End Property

        Friend ReadOnly Property Savebutton() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("Savebutton")
            End Get
        End Property

        Friend ReadOnly Property Resetbutton() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("Resetbutton")
            End Get
        End Property

        Friend ReadOnly Property Panel() As System.Drawing.Bitmap
            Get
                Return ResourceManager.GetObject("Panel")
            End Get
        End Property
    End Module
End Namespace
