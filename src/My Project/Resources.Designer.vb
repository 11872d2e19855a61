Namespace My.Resources

    'The project's strongly typed resources, read from My Project\Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Antivirus_Remover.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property UpdateProgress() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UpdateProgress"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
