' Pairs an array-size parameter item with a single LDAP authentication user entry, so that the
' pair can be copied and compared as one value. Copy duplicates the entry through
' CAuthenticationUser.Copy. Equals checks the size first and then defers to the entry's own
' Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap

    Public Class CAuthenticationUserList
        ''' <summary>
        ''' 配列要素数
        ''' </summary>
        Private myArraySize As New Defines.Parameter.CDefineItem
        Public Property ArraySize() As Defines.Parameter.CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set
        End Property
        ''' <summary>
        ''' スパースな配列を示します。
        ''' </summary>
        Private myAuthenticationUser As New CAuthenticationUser
        Public Property AuthenticationUser() As CAuthenticationUser
            Get
                Return myAuthenticationUser
            End Get
            Set(ByVal value As CAuthenticationUser)
                myAuthenticationUser = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CAuthenticationUserList
            Dim objInfo As New CAuthenticationUserList
            objInfo.ArraySize = Me.ArraySize
            ' Because the entry is rebuilt through its own Copy, the result holds a different
            ' CAuthenticationUser object. Replacing an item on the copy's entry therefore leaves
            ' this object's entry untouched.
            objInfo.AuthenticationUser = Me.AuthenticationUser.Copy
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CAuthenticationUserList) As Boolean
            ' ArraySize is checked first. A size mismatch returns False before
            ' CAuthenticationUser.Equals walks Index, User, Password and DomainName.
            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then
                Return False
            End If
            If Me.AuthenticationUser.Equals(objInfo.AuthenticationUser) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

End Namespace
