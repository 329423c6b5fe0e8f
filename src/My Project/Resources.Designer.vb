Namespace My.Resources
    'Classe di risorse fortemente tipizzata per le immagini di Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Pressurizzazione.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Home() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Home", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property User() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("User", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property line_chart__1_() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("line_chart__1_", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Edit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Edit", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gnome_application_exit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gnome_application_exit", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo_Inclinato() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo_Inclinato", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Database2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Database2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gnome_edit_delete() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gnome_edit_delete", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gnome_media_floppy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gnome_media_floppy", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
