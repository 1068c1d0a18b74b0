Namespace My.Resources

    'The images that the sample screens use as chart backgrounds, read from My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ChartDemo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _15341() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("15341"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bird() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bird"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property font2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("font2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loop9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("loop9"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
