Namespace My.Resources

    '''<summary>
    '''  The images of My/Resources/Resources.resx.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        Friend ReadOnly Property P1202ConDio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("P1202ConDio", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property P1202ConAD() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("P1202ConAD", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property gray() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gray", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property red() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property Go20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Go20", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
