' Keeps four CDefineItem settings, each behind a plain property. Nothing here makes one member
' depend on another: Enable is stored alongside the rest, and Copy and Equals carry all four
' whatever its value. Copy moves the four values to a new instance, and Equals compares them in
' declaration order.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class COverlay
    ''' <summary>
    ''' Every field starts with a new CDefineItem from its initializer. Two default COverlay
    ''' instances are therefore equal only if CDefineItem's own Equals treats two fresh items as
    ''' equal.
    ''' </summary>
    Private myEnable As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myOverlayID As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myOnly1stPage As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myColor As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

    Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myEnable
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myEnable = value
        End Set
    End Property

    Public Property OverlayID() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myOverlayID
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myOverlayID = value
        End Set
    End Property

    Public Property Only1stPage() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myOnly1stPage
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myOnly1stPage = value
        End Set
    End Property

    Public Property Color() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myColor
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myColor = value
        End Set
    End Property


    Public Sub New()

    End Sub

    ''' <summary>
    ''' All four members are CDefineItem values assigned as they stand, with no nested object that
    ''' needs its own Copy call.
    ''' </summary>
    Public Function Copy() As COverlay
        Return New COverlay With {
            .Enable = Me.Enable,
            .OverlayID = Me.OverlayID,
            .Only1stPage = Me.Only1stPage,
            .Color = Me.Color
        }
    End Function

    ''' <summary>
    ''' The checks run in the order Enable, OverlayID, Only1stPage, Color. With a differing
    ''' OverlayID, the method returns False after two comparisons. objInfo must not be Nothing, and
    ''' a call made through an Object reference bypasses this overload.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As COverlay) As Boolean
        If Enable.Equals(objInfo.Enable) = False Then
            Return False
        End If
        If OverlayID.Equals(objInfo.OverlayID) = False Then
            Return False
        End If
        If Only1stPage.Equals(objInfo.Only1stPage) = False Then
            Return False
        End If
        If Color.Equals(objInfo.Color) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
