' Holds three CDefineItem values, Send, LimitOn and Limit, that travel together as one setting.
' The constructor creates all three, Copy moves them into a new object as they are, and the typed
' Equals reports equality only when all three match. CTrackColorSend repeats these three members
' and adds a nested CUserBoxLimit.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    Public Class CTrackBwSend
        Private mySend As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myLimitOn As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myLimit As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        Public Property Send() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (mySend)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                mySend = Value
            End Set
        End Property

        ''' <summary>
        ''' LimitOn and Limit are stored independently, and nothing here ties Limit to LimitOn or
        ''' checks its range.
        ''' </summary>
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
        ''' Creating every item here lets Copy and Equals use the properties without checking for
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            mySend = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myLimitOn = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myLimit = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        Public Function Copy() As CTrackBwSend
            ' Assigns Send, LimitOn and Limit to the new object without calling CDefineItem.Copy,
            ' replacing the three items its constructor created.
            Return New CTrackBwSend With {.Send = Send, .LimitOn = LimitOn, .Limit = Limit}
        End Function

        ''' <summary>
        ''' objInfo must not be Nothing, because its properties are read without a check.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTrackBwSend) As Boolean
            ' For example, if only Limit differs, the Send and LimitOn checks pass and the third
            ' check returns False. True requires all three items to match.
            If Not Send.Equals(objInfo.Send) Then
                Return (False)
            End If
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
