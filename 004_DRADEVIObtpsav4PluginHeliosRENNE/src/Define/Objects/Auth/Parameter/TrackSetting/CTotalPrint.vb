' Holds a total print limit as two CDefineItem values, Limit and LimitOn, each starting as a new
' item. Unlike CBwPrint and CColorPrint, it has no Print item. Copy gives a new object the same
' two items. Equals checks Limit before LimitOn and returns True only if both match.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.TrackSetting
    Public Class CTotalPrint
        Private myLimit As CDefineItem = New CDefineItem

        Public Property Limit() As CDefineItem
            Get
                Return myLimit
            End Get
            Set(value As CDefineItem)
                myLimit = value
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

        Public Function Copy() As CTotalPrint
            Dim objInfo As New CTotalPrint

            objInfo.Limit = Limit
            objInfo.LimitOn = LimitOn

            Return objInfo
        End Function

        ''' <summary>
        ''' Throws NullReferenceException if objInfo is Nothing, rather than treating that as
        ''' unequal.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CTotalPrint) As Boolean
            If Not Limit.Equals(objInfo.Limit) Then Return False
            If Not LimitOn.Equals(objInfo.LimitOn) Then Return False

            Return True
        End Function
    End Class
End Namespace
