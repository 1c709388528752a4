Namespace My.Resources

    ''' <summary>
    ''' The program's pictures, read from My Project\Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ParentalLockGuard.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property KEY() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KEY"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LOCK() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LOCK"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
