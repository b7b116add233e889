Namespace My.Resources

    ''' <summary>
    ''' The app's own images, read from My/Resources.resx. Each is a blank placeholder.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("RG.KuranMealleriniKiyasla.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property B24Home() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B24Home"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B24UpDown() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B24UpDown"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Shorting19() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Shorting19"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ShortingAZ() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ShortingAZ"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B24facebook() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B24facebook"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B24Abort() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B24Abort"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B24Help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B24Help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B24RSS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B24RSS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B24Email() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B24Email"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B24Senkron() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B24Senkron"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ListView() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ListView"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A16Search() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A16Search"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CutAll() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CutAll"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoPictureBox() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoPictureBox"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
