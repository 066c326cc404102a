Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Easy_Popup_killer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property software_layout_without_left() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("software_layout_without_left"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
