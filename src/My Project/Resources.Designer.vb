Namespace My.Resources

    'The menu images of Form1.Designer.vb, read from My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ZoroastrianCalendar.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property white() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("white"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property black() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("black"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("green"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property violet() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("violet"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property red() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellow"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gray() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gray"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property renbow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("renbow"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
