Namespace My.Resources

    ''' <summary>
    ''' The images of My/Resources.resx, as the designer's strongly typed resource module gives them.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("FPC1000M_D.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Green_Ulight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Green_Ulight"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Green_light() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Green_light"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 开关_断() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开关_断"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 开关_合() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开关_合"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
