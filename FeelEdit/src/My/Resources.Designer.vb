Option Strict On
Option Explicit On

Namespace My.Resources

    'Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        'Restituisce l'istanza di ResourceManager memorizzata nella cache utilizzata da questa classe.
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("FeelEdit.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _025_64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_025_64", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_11", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _118() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_118", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_25", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _38() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_38", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _65() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_65", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _91() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_91", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _95() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_95", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _98() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_98", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
