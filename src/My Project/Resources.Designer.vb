Namespace My.Resources

    'Strongly typed access to the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("SolteTec._0.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Back_Button() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Back_Button"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1288121578_Next() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1288121578_Next"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Play() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Play"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1288121658_Refresh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1288121658_Refresh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Favorites() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Favorites"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Key() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Key"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property User() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("User"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VALLELOR_Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VALLELOR_Logo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
