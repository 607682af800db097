Namespace My.Resources

    'The project's resources: blank placeholder pictures and a silent sound, in Resources\.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Raffle.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property aussie() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("aussie"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property board() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("board"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bowls() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bowls"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Generic_Card() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Generic_Card"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Generic_Sponsor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Generic_Sponsor"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer13"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer14() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer14"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer15"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer17() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer17"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer18() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer18"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer19() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer19"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer20"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer21"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfer9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfer9"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Registered_Sponsor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Registered_Sponsor"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property spk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("spk"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golf_swing() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("golf_swing")
            End Get
        End Property
    End Module
End Namespace
