' Holds a single SIP user name item as a CDefineItem. Copy assigns that item to a new
' CSipServerMethod, and Equals passes the comparison straight to CDefineItem.Equals.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CSipServerMethod
        Private mySipUserName As New Defines.Parameter.CDefineItem

        Public Property SipUserName() As Defines.Parameter.CDefineItem
            Get
                Return mySipUserName
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                mySipUserName = value
            End Set
        End Property

        Public Function Copy() As CSipServerMethod
            Dim objAns As New CSipServerMethod

            objAns.SipUserName = SipUserName

            Return objAns
        End Function

        ''' <summary>
        ''' The result is just the item comparison; a Nothing argument throws when its SipUserName
        ''' is read.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSipServerMethod) As Boolean
            If SipUserName.Equals(objInfo.SipUserName) = False Then Return False

            Return True
        End Function
    End Class
End Namespace
