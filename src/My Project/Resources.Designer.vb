Namespace My.Resources

    ''' <summary>The images that the forms show, from My Project/Resources.resx.</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager =
            New Global.System.Resources.ResourceManager("Viral.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property Customers() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Customers"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fees() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fees"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ServiceCost() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ServiceCost"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Services() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Services"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property User_male2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("User_male2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
