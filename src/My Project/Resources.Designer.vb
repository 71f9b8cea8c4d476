Namespace My.Resources

    ''' <summary>
    ''' The resources of "My Project/Resources.resx", embedded as Confocal_Control.Resources.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Confocal_Control.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _509858M1_Layout() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("509858M1_Layout"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
