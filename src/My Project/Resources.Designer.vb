Namespace My.Resources

    'The project's image resources (My Project/Resources.resx), looked up by name.
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("TelmeMex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property


        Friend ReadOnly Property GainDelay0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GainDelay0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GainDelay1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GainDelay1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HF_MF_LF_AUX_OUTPUT() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HF_MF_LF_AUX_OUTPUT"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PEQXoverDelayGain0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PEQXoverDelayGain0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PEQXoverDelayGain1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PEQXoverDelayGain1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PowerGreen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PowerGreen"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PowerRed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PowerRed"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PreReset0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PreReset0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PreReset0Green() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PreReset0Green"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PreReset1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PreReset1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PreReset1Green() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PreReset1Green"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SWANlogo275x340() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SWANlogo275x340"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property allyuanjiao() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("allyuanjiao"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mouse0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mouse0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mouse1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mouse1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property po0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("po0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property po1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("po1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property startLogo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("startLogo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
