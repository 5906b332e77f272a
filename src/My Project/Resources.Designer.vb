'Typed access to the logos in My Project/Resources.resx (blank placeholder images).

Namespace My.Resources

    Friend Module Resources

        Private ReadOnly ResourceManager As New Global.System.Resources.ResourceManager("SolbeFen.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property bRAY() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bRAY"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slurry_tuff_logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("slurry_tuff_logo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
