' Holds the box number limit as two CDefineItem values, LimitOn and Limit, each starting as a new
' item. Copy returns a new CTrackBoxLimit holding the same two items, assigned without calling
' Copy on them. Equals compares LimitOn first and returns True only when both items match.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.TrackSetting
    Public Class CTrackBoxLimit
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

        Public Function Copy() As CTrackBoxLimit
            Dim objInfo As New CTrackBoxLimit

            objInfo.LimitOn = LimitOn
            objInfo.Limit = Limit

            Return objInfo
        End Function

        ''' <summary>
        ''' Not an override of Object.Equals. Passing Nothing throws instead of returning False.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CTrackBoxLimit) As Boolean
            If Not LimitOn.Equals(objInfo.LimitOn) Then Return False
            If Not Limit.Equals(objInfo.Limit) Then Return False

            Return True
        End Function
    End Class
End Namespace
