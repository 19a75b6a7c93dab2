' Groups three CDefineItem values for colour printing, with the same shape as CBwPrint: LimitOn,
' Print and Limit, each starting as a new item. Copy creates a new CColorPrint and assigns it the
' same three items as they stand. Equals is True only when all three compare equal in that order,
' and it stops at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.TrackSetting
    Public Class CColorPrint
        Private myLimitOn As CDefineItem = New CDefineItem

        Public Property LimitOn() As CDefineItem
            Get
                Return myLimitOn
            End Get
            Set(value As CDefineItem)
                myLimitOn = value
            End Set
        End Property

        Private myPrint As CDefineItem = New CDefineItem

        Public Property Print() As CDefineItem
            Get
                Return myPrint
            End Get
            Set(value As CDefineItem)
                myPrint = value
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

        Public Function Copy() As CColorPrint
            Dim objInfo As New CColorPrint

            objInfo.LimitOn = LimitOn
            objInfo.Print = Print
            objInfo.Limit = Limit

            Return objInfo
        End Function

        ''' <summary>
        ''' Takes a CColorPrint rather than Object, so Object.Equals callers never reach it. It also
        ''' throws when objInfo or any of this object's items is Nothing.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CColorPrint) As Boolean
            If Not LimitOn.Equals(objInfo.LimitOn) Then Return False
            If Not Print.Equals(objInfo.Print) Then Return False
            If Not Limit.Equals(objInfo.Limit) Then Return False

            Return True
        End Function
    End Class
End Namespace
