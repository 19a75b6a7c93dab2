' Describes a black-and-white send limit through three CDefineItem values: Send, LimitOn and
' Limit, each starting as a new item. Copy builds a new CTrackBwSend and assigns it the same three
' items without copying them further. Equals checks Send, LimitOn and Limit in that order and
' returns False at the first item that differs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.TrackSetting
    Public Class CTrackBwSend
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

        Public Function Copy() As CTrackBwSend
            Dim objInfo As New CTrackBwSend

            objInfo.Send = Send
            objInfo.LimitOn = LimitOn
            objInfo.Limit = Limit

            Return objInfo
        End Function

        ''' <summary>
        ''' This is an overload taking CTrackBwSend, so code that calls Object.Equals does not use
        ''' it. A Nothing argument throws NullReferenceException.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CTrackBwSend) As Boolean
            If Not Send.Equals(objInfo.Send) Then Return False
            If Not LimitOn.Equals(objInfo.LimitOn) Then Return False
            If Not Limit.Equals(objInfo.Limit) Then Return False

            Return True
        End Function
    End Class
End Namespace
