Namespace My.Resources

    'Bilder und Klänge des Spiels aus Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("MissionDefusing.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property briefcase_155009_960_720() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("briefcase_155009_960_720"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gang_776297_960_720() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gang_776297_960_720"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wavticksound() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("wavticksound")
            End Get
        End Property

        Friend ReadOnly Property buzzersound() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("buzzersound")
            End Get
        End Property

        Friend ReadOnly Property time_out() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("time_out")
            End Get
        End Property
    End Module
End Namespace
