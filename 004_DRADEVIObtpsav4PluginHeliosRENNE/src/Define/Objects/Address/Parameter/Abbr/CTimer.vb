' Joins an enable item with a nested CTimeAccessValue that holds hour and minute items. Copy gives
' the result its own CTimeAccessValue from TimeAccessValue.Copy, while the enable item is simply
' assigned.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CTimer
        Private myEnable As New Defines.Parameter.CDefineItem
        Private myTimeAccessValue As New CTimeAccessValue

        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property

        Public Property TimeAccessValue() As CTimeAccessValue
            Get
                Return myTimeAccessValue
            End Get
            Set(value As CTimeAccessValue)
                myTimeAccessValue = value
            End Set
        End Property

        Public Function Copy() As CTimer
            Dim objAns As New CTimer

            objAns.Enable = Enable
            ' TimeAccessValue.Copy always builds a new CTimeAccessValue. Replacing Hour or Minute
            ' on the copy's time value therefore leaves this instance's time value untouched. A
            ' Nothing TimeAccessValue would throw here.
            objAns.TimeAccessValue = TimeAccessValue.Copy()

            Return objAns
        End Function

        Public Function Equals(ByVal objInfo As CTimer) As Boolean
            If Enable.Equals(objInfo.Enable) = False Then Return False
            If TimeAccessValue.Equals(objInfo.TimeAccessValue) = False Then Return False

            Return True
        End Function
    End Class
End Namespace
