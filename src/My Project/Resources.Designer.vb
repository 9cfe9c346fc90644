Namespace My.Resources
    ''' <summary>
    ''' The program's images, read from the embedded Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("pelmevex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property no() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("no"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yes() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yes"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property contArrow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("contArrow"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property contGlobe() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("contGlobe"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property contExit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("contExit"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property contHide() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("contHide"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ipflogo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ipflogo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property debug() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("debug"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Brennweite1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Brennweite1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Brennweite2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Brennweite2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Brennweite3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Brennweite3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property benoetigte_Aufloesung() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("benoetigte_Aufloesung"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FOV1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FOV1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gewuenschte_Entfernung() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gewuenschte_Entfernung"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PROFINET_rgb_2010() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PROFINET_rgb_2010"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property color() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("color"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property auflichtbeleuchtung() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("auflichtbeleuchtung"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property direktes_auflicht() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("direktes_auflicht"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property domebeleuchtung() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("domebeleuchtung"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dunkelfeld() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dunkelfeld"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property durchlicht() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("durchlicht"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property koaxialbeleuchtung() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("koaxialbeleuchtung"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property spiegelaufbau() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("spiegelaufbau"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
