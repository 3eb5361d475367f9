Namespace My.Resources

    ' The program's own resources (My Project\Resources.resx): its sounds, the language image
    ' and the person, tense, mood and voice strings that ProcessVocab reads.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("LatinVerb.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property imgLATIN() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("imgLATIN"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_APPLAUSE01() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_APPLAUSE01")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BEEPUP() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BEEPUP")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BIP06() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BIP06")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BOING01() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BOING01")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BUZZ02() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BUZZ02")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BUZZNEGATIVE() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BUZZNEGATIVE")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_CLICK05() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_CLICK05")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_CLICK09() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_CLICK09")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_DOWNTONE02() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_DOWNTONE02")
            End Get
        End Property

        Friend ReadOnly Property str109() As String
            Get
                Return ResourceManager.GetString("str109")
            End Get
        End Property

        Friend ReadOnly Property str110() As String
            Get
                Return ResourceManager.GetString("str110")
            End Get
        End Property

        Friend ReadOnly Property str111() As String
            Get
                Return ResourceManager.GetString("str111")
            End Get
        End Property

        Friend ReadOnly Property str112() As String
            Get
                Return ResourceManager.GetString("str112")
            End Get
        End Property

        Friend ReadOnly Property str113() As String
            Get
                Return ResourceManager.GetString("str113")
            End Get
        End Property

    End Module
End Namespace
