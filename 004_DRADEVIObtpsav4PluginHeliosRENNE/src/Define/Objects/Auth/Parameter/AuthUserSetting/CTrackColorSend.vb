' Extends the Send, LimitOn and Limit trio of CTrackBwSend with a nested CUserBoxLimit that holds
' its own LimitOn and Limit items. Copy treats the two kinds of member differently: the three
' items are assigned as they are, while the nested limit goes through CUserBoxLimit.Copy. Equals
' checks the three items first and then the nested limit with CUserBoxLimit's typed Equals.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    Public Class CTrackColorSend
        Private mySend As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myLimitOn As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myLimit As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' This second limit pair is separate from myLimitOn and myLimit above, and the two pairs
        ''' are never compared with each other.
        ''' </summary>
        Private myCUserBoxLimit As CUserBoxLimit

        Public Property Send() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (mySend)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                mySend = Value
            End Set
        End Property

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
        ''' The property shares its name with its type, and Copy and Equals read it as
        ''' Me.CUserBoxLimit.
        ''' </summary>
        Public Property CUserBoxLimit() As CUserBoxLimit
            Get
                Return (myCUserBoxLimit)
            End Get
            Set(ByVal Value As CUserBoxLimit)
                myCUserBoxLimit = Value
            End Set
        End Property

        Public Sub New()
            mySend = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myLimitOn = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myLimit = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

            ' Created last, so every member exists before Copy or Equals dereferences it.
            myCUserBoxLimit = New CUserBoxLimit
        End Sub

        Public Function Copy() As CTrackColorSend
            ' The nested CUserBoxLimit.Copy returns a new CUserBoxLimit, while Send, LimitOn and
            ' Limit go over unchanged.
            Return New CTrackColorSend With {.Send = Send, .LimitOn = LimitOn, .Limit = Limit, .CUserBoxLimit = Me.CUserBoxLimit.Copy()}
        End Function

        ''' <summary>
        ''' objInfo must not be Nothing, because its properties and its nested limit are read
        ''' without a check.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTrackColorSend) As Boolean
            If Not Send.Equals(objInfo.Send) Then
                Return (False)
            End If
            If Not LimitOn.Equals(objInfo.LimitOn) Then
                Return (False)
            End If
            If Not Limit.Equals(objInfo.Limit) Then
                Return (False)
            End If
            ' Calls CUserBoxLimit's typed Equals, which compares its LimitOn and Limit. A
            ' difference in either makes this return False even when the outer three items match.
            If Not Me.CUserBoxLimit.Equals(objInfo.CUserBoxLimit) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
