Namespace My.Resources

    ''' <summary>
    ''' The program's pictures, read from Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Base.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property REACTOR_BUTTON_64() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("REACTOR_BUTTON_64"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property REACTOR_BUTTON_PRESS_64() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("REACTOR_BUTTON_PRESS_64"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
