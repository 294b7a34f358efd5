Namespace My.Resources

    '''<summary>
    '''  The pictures of the window, read from the project's Resources.resx.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("RALRETRA.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property SC03_31() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SC03_31"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TIHUM_013() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TIHUM_013"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TIHUM_014() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TIHUM_014"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
