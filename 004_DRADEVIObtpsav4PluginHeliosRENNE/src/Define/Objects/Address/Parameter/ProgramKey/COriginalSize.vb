' Groups three CDefineItem settings with one nested CDimension2 object. Copy and Equals handle the
' two kinds differently: the CDefineItem values are assigned as they stand, while the CDimension2
' goes through its own Copy and Equals. This class therefore depends on CDimension2 offering both
' methods.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class COriginalSize
    Private myAutoInfo As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private mySizeCode As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    ''' <summary>
    ''' This is the only member that is not a CDefineItem. Copy passes it through CDimension2.Copy
    ''' instead of assigning it directly, and Equals compares it with CDimension2's own Equals.
    ''' </summary>
    Private myDimension2 As New CDimension2
    Private myFeedDirection As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

    Public Property AutoInfo() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myAutoInfo
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myAutoInfo = value
        End Set
    End Property

    Public Property SizeCode() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.mySizeCode
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.mySizeCode = value
        End Set
    End Property

    Public Property Dimension2() As CDimension2
        Get
            Return Me.myDimension2
        End Get
        Set(ByVal value As CDimension2)
            Me.myDimension2 = value
        End Set
    End Property

    Public Property FeedDirection() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myFeedDirection
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myFeedDirection = value
        End Set
    End Property


    Public Sub New()

    End Sub

    ''' <summary>
    ''' This calls Dimension2.Copy(), so Dimension2 must not be Nothing. If a setter stored Nothing
    ''' there, the call throws before the new instance is returned.
    ''' </summary>
    Public Function Copy() As COriginalSize
        Return New COriginalSize With {
            .AutoInfo = Me.AutoInfo,
            .SizeCode = Me.SizeCode,
            .Dimension2 = Me.Dimension2.Copy(),
            .FeedDirection = Me.FeedDirection
        }
    End Function

    ''' <summary>
    ''' Compares AutoInfo, SizeCode, Dimension2 and FeedDirection in that order and stops at the
    ''' first mismatch. For example, equal AutoInfo and SizeCode but a differing Dimension2 returns
    ''' False without checking FeedDirection. objInfo must not be Nothing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As COriginalSize) As Boolean
        If AutoInfo.Equals(objInfo.AutoInfo) = False Then
            Return False
        End If
        If SizeCode.Equals(objInfo.SizeCode) = False Then
            Return False
        End If
        If Dimension2.Equals(objInfo.Dimension2) = False Then
            Return False
        End If
        If FeedDirection.Equals(objInfo.FeedDirection) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
