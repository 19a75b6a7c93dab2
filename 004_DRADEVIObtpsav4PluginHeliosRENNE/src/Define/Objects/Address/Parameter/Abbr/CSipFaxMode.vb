' Wraps one phone number item as a CDefineItem. Copy hands that same item to a new CSipFaxMode,
' and Equals defers wholly to CDefineItem.Equals on it.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CSipFaxMode
        Private myPhoneNumber As New Defines.Parameter.CDefineItem

        Public Property PhoneNumber() As Defines.Parameter.CDefineItem
            Get
                Return myPhoneNumber
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myPhoneNumber = value
            End Set
        End Property

        Public Function Copy() As CSipFaxMode
            Dim objAns As New CSipFaxMode

            objAns.PhoneNumber = PhoneNumber

            Return objAns
        End Function

        ''' <summary>
        ''' objInfo must not be Nothing, because its PhoneNumber is read without a check.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSipFaxMode) As Boolean
            If PhoneNumber.Equals(objInfo.PhoneNumber) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
