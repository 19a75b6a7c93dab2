' Keeps a LimitOn item and a Limit item together as one value that can be copied and compared;
' CTrackColorSend nests it as its second limit pair.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    Public Class CUserBoxLimit
        Private myLimitOn As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myLimit As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        Public Property LimitOn() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myLimitOn)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myLimitOn = Value
            End Set
        End Property

        Public Property Limit() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myLimit)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myLimit = Value
            End Set
        End Property

        ''' <summary>
        ''' Both items are created so that Copy and Equals, including CTrackColorSend's calls into
        ''' them, can use them directly.
        ''' </summary>
        Public Sub New()
            myLimitOn = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myLimit = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        Public Function Copy() As CUserBoxLimit
            ' Builds a new CUserBoxLimit holding the same two items, not copies made by
            ' CDefineItem.Copy.
            Return New CUserBoxLimit With {.LimitOn = LimitOn, .Limit = Limit}
        End Function

        ''' <summary>
        ''' Reached from CTrackColorSend.Equals. It returns False at the first differing item and
        ''' requires objInfo to be non-Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserBoxLimit) As Boolean
            If Not LimitOn.Equals(objInfo.LimitOn) Then
                Return (False)
            End If
            If Not Limit.Equals(objInfo.Limit) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
