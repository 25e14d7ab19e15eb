Namespace My.Resources

    '''<summary>
    '''  The project's strongly typed resources, from My Project\Resources.resx.
    '''</summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  The cached ResourceManager of this module.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Discovery_TVO.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Requerimentos() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Requerimentos"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Update() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Update"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
