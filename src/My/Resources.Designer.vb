Namespace My.Resources

    ''' <summary>
    ''' Recursos de la aplicación (My\Resources.resx).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EfiTub.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Logo_Grupo_Sectorial_BralaRel_de_Landevan() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo_Grupo_Sectorial_BralaRel_de_Landevan"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
