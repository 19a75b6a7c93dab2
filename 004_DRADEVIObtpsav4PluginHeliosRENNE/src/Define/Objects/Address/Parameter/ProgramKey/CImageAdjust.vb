' Collects image adjustment settings: twelve CDefineItem values for exposure, tone, colour
' channels, densities and sharpness, one nested CBalance, and a final CDefineItem for the creation
' mode. Every field is created at construction, so a new instance can be copied or compared at
' once. Copy and Equals cover the same fourteen members. Keeping the two aligned is needed for a
' copy to compare equal to its source.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CImageAdjust
    Private myAutoExpo As New CDefineItem
    Private myBrightness As New CDefineItem
    Private myContrast As New CDefineItem
    Private mySaturation As New CDefineItem
    Private myRed As New CDefineItem
    Private myGreen As New CDefineItem
    Private myBlue As New CDefineItem
    Private myHue As New CDefineItem
    Private myDensity As New CDefineItem
    Private myMonochromeDensity As New CDefineItem
    Private myBackGroundDensity As New CDefineItem
    Private mySharpness As New CDefineItem
    ''' <summary>
    ''' Balance is the only member whose type is not CDefineItem, which is why Copy and Equals
    ''' handle it through CBalance's own methods.
    ''' </summary>
    Private myBalance As New CBalance
    Private myCreateMode As New CDefineItem

    Public Property AutoExpo As CDefineItem
        Get
            Return myAutoExpo
        End Get
        Set(value As CDefineItem)
            myAutoExpo = value
        End Set
    End Property
    Public Property Brightness As CDefineItem
        Get
            Return myBrightness
        End Get
        Set(value As CDefineItem)
            myBrightness = value
        End Set
    End Property
    Public Property Contrast As CDefineItem
        Get
            Return myContrast
        End Get
        Set(value As CDefineItem)
            myContrast = value
        End Set
    End Property
    Public Property Saturation As CDefineItem
        Get
            Return mySaturation
        End Get
        Set(value As CDefineItem)
            mySaturation = value
        End Set
    End Property
    Public Property Red As CDefineItem
        Get
            Return myRed
        End Get
        Set(value As CDefineItem)
            myRed = value
        End Set
    End Property
    Public Property Green As CDefineItem
        Get
            Return myGreen
        End Get
        Set(value As CDefineItem)
            myGreen = value
        End Set
    End Property
    Public Property Blue As CDefineItem
        Get
            Return myBlue
        End Get
        Set(value As CDefineItem)
            myBlue = value
        End Set
    End Property
    Public Property Hue As CDefineItem
        Get
            Return myHue
        End Get
        Set(value As CDefineItem)
            myHue = value
        End Set
    End Property
    Public Property Density As CDefineItem
        Get
            Return myDensity
        End Get
        Set(value As CDefineItem)
            myDensity = value
        End Set
    End Property
    Public Property MonochromeDensity As CDefineItem
        Get
            Return myMonochromeDensity
        End Get
        Set(value As CDefineItem)
            myMonochromeDensity = value
        End Set
    End Property
    Public Property BackGroundDensity As CDefineItem
        Get
            Return myBackGroundDensity
        End Get
        Set(value As CDefineItem)
            myBackGroundDensity = value
        End Set
    End Property
    Public Property Sharpness As CDefineItem
        Get
            Return mySharpness
        End Get
        Set(value As CDefineItem)
            mySharpness = value
        End Set
    End Property
    Public Property Balance As CBalance
        Get
            Return myBalance
        End Get
        Set(value As CBalance)
            myBalance = value
        End Set
    End Property
    Public Property CreateMode As CDefineItem
        Get
            Return myCreateMode
        End Get
        Set(value As CDefineItem)
            myCreateMode = value
        End Set
    End Property

    ''' <summary>
    ''' Copies the thirteen CDefineItem members by plain assignment and only Balance through
    ''' CBalance.Copy. The duplicate therefore holds the CBalance returned by that call, but the
    ''' same CDefineItem values as the source. Copy throws NullReferenceException if Balance has
    ''' been set to Nothing.
    ''' </summary>
    Public Function Copy() As CImageAdjust
        Dim cls As New CImageAdjust()
        cls.AutoExpo = AutoExpo
        cls.Brightness = Brightness
        cls.Contrast = Contrast
        cls.Saturation = Saturation
        cls.Red = Red
        cls.Green = Green
        cls.Blue = Blue
        cls.Hue = Hue
        cls.Density = Density
        cls.MonochromeDensity = MonochromeDensity
        cls.BackGroundDensity = BackGroundDensity
        cls.Sharpness = Sharpness
        cls.Balance = Balance.Copy()
        cls.CreateMode = CreateMode

        Return cls
    End Function
    ''' <summary>
    ''' Walks the members in the order Copy assigns them and returns False at the first one that
    ''' differs by its own Equals. For example, two objects that differ only in Hue pass the first
    ''' seven checks and fail at the eighth, so Density and later members are never compared. True
    ''' requires all fourteen to match.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CImageAdjust) As Boolean
        If Not AutoExpo.Equals(objInfo.AutoExpo) Then
            Return False
        End If
        If Not Brightness.Equals(objInfo.Brightness) Then
            Return False
        End If
        If Not Contrast.Equals(objInfo.Contrast) Then
            Return False
        End If
        If Not Saturation.Equals(objInfo.Saturation) Then
            Return False
        End If
        If Not Red.Equals(objInfo.Red) Then
            Return False
        End If
        If Not Green.Equals(objInfo.Green) Then
            Return False
        End If
        If Not Blue.Equals(objInfo.Blue) Then
            Return False
        End If
        If Not Hue.Equals(objInfo.Hue) Then
            Return False
        End If
        If Not Density.Equals(objInfo.Density) Then
            Return False
        End If
        If Not MonochromeDensity.Equals(objInfo.MonochromeDensity) Then
            Return False
        End If
        If Not BackGroundDensity.Equals(objInfo.BackGroundDensity) Then
            Return False
        End If
        If Not Sharpness.Equals(objInfo.Sharpness) Then
            Return False
        End If
        ' Balance is compared with CBalance's Equals, so what counts as an equal balance is
        ' decided there and not in this class.
        If Not Balance.Equals(objInfo.Balance) Then
            Return False
        End If
        ' CreateMode is checked last, so a difference here is found only after the other thirteen
        ' members have matched.
        If Not CreateMode.Equals(objInfo.CreateMode) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
