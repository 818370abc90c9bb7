Namespace My.Resources

    ''' <summary>The images of My/Resources.resx, by name.</summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EldaTo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Apply_Theme() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Apply_Theme"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Colors() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Colors"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DLL_File() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DLL_File"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GoLtrHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GoLtrHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hardware() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Hardware"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Internet_Explorer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Internet_Explorer"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSN() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MSN"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mozilla() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mozilla"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Padlock_Opened() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Padlock_Opened"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Power_of_Internet() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Power_of_Internet"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Settings() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Settings"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Update() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Update"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Utilities() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Utilities"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
