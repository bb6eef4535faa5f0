Namespace My.Resources

    'The strongly typed access to Resources.resx: the pictures that Main.Designer.vb shows.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EquivalentCircuitUtility.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Circuit1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Circuit1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Circuit2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Circuit2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Circuit3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Circuit3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property circuit4a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("circuit4a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Icon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
