Namespace My.Resources

    ''' <summary>
    ''' Reads the images of My Project/Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("UPB.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property volt1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("volt1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dew1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dew1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property connect() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("connect"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property warning() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("warning"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gps_sat() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gps_sat"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
