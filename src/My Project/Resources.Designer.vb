Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PeldeRo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property btnGreenLg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnGreenLg"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnRedLg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnRedLg"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
