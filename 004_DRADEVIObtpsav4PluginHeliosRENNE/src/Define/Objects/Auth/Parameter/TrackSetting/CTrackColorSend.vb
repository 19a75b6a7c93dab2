' Describes a colour send limit with the same three CDefineItem values as CTrackBwSend: Send,
' LimitOn and Limit, each starting as a new item. Copy creates a new CTrackColorSend and passes
' the three items across unchanged. Equals returns True only after all three compare equal in that
' order, and it stops early on any mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.TrackSetting
    Public Class CTrackColorSend
        Private mySend As CDefineItem = New CDefineItem

        Public Property Send() As CDefineItem
            Get
                Return mySend
            End Get
            Set(value As CDefineItem)
                mySend = value
            End Set
        End Property

        Private myLimitOn As CDefineItem = New CDefineItem

        Public Property LimitOn() As CDefineItem
            Get
                Return myLimitOn
            End Get
            Set(value As CDefineItem)
                myLimitOn = value
            End Set
        End Property

        Private myLimit As CDefineItem = New CDefineItem

        Public Property Limit() As CDefineItem
            Get
                Return myLimit
            End Get
            Set(value As CDefineItem)
                myLimit = value
            End Set
        End Property

        Public Function Copy() As CTrackColorSend
            Dim objInfo As New CTrackColorSend

            objInfo.Send = Send
            objInfo.LimitOn = LimitOn
            objInfo.Limit = Limit

            Return objInfo
        End Function

        ''' <summary>
        ''' Takes a CTrackColorSend rather than Object and declares no Overrides. It throws when
        ''' objInfo is Nothing, or when one of this object's items has been set to Nothing.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CTrackColorSend) As Boolean
            If Not Send.Equals(objInfo.Send) Then Return False
            If Not LimitOn.Equals(objInfo.LimitOn) Then Return False
            If Not Limit.Equals(objInfo.Limit) Then Return False

            Return True
        End Function
    End Class
End Namespace
