Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("QuataTia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property avail() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("avail"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Jornnal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Jornnal"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property audit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("audit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Calc() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Calc"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Exit1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Exit1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SignIn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SignIn"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tableicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tableicon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
