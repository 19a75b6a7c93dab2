' Pairs two CDefineItem settings, AutoInfo and OutputTrayID. Copy moves both to a new instance,
' and Equals checks both in order.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class COutputTrayInfo
    ''' <summary>
    ''' This field backs the AutoInfo property even though the two names differ, so a search for
    ''' myAutoInfo will not find it.
    ''' </summary>
    Private myAuto As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myOutputTrayID As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

    Public Property AutoInfo() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myAuto
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myAuto = value
        End Set
    End Property

    Public Property OutputTrayID() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myOutputTrayID
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myOutputTrayID = value
        End Set
    End Property


    Public Sub New()

    End Sub

    Public Function Copy() As COutputTrayInfo
        Return New COutputTrayInfo With {
            .AutoInfo = Me.AutoInfo,
            .OutputTrayID = Me.OutputTrayID
        }
    End Function

    ''' <summary>
    ''' Returns False as soon as AutoInfo differs, so OutputTrayID is compared only when AutoInfo
    ''' matches. objInfo must not be Nothing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As COutputTrayInfo) As Boolean
        If AutoInfo.Equals(objInfo.AutoInfo) = False Then
            Return False
        End If
        If OutputTrayID.Equals(objInfo.OutputTrayID) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
