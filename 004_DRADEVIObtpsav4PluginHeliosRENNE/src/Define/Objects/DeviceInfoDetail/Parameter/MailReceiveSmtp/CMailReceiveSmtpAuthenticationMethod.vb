' Holds one parameter item for each of the receive-side SMTP authentication mechanisms LOGIN,
' PLAIN, CRAM-MD5 and DIGEST-MD5. Every item starts as a new CDefineItem, so a default instance
' holds four items. Copy passes all four items to a new object. Equals reports a match only when
' all four mechanism items match, checked in the order the fields are declared.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp

    ''' <summary>
    ''' 受信 SMTP 認証方式情報クラス
    ''' </summary>
    Public Class CMailReceiveSmtpAuthenticationMethod
        ''' <summary>
        ''' ログイン
        ''' </summary>
        Private myLogin As New Defines.Parameter.CDefineItem
        Public Property Login() As Defines.Parameter.CDefineItem
            Get
                Return myLogin
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myLogin = value
            End Set
        End Property
        ''' <summary>
        ''' プレーン
        ''' </summary>
        Private myPlain As New Defines.Parameter.CDefineItem
        Public Property Plain() As Defines.Parameter.CDefineItem
            Get
                Return myPlain
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPlain = value
            End Set
        End Property
        ''' <summary>
        ''' CRAM-MD5
        ''' </summary>
        Private myCramMd5 As New Defines.Parameter.CDefineItem
        Public Property CramMd5() As Defines.Parameter.CDefineItem
            Get
                Return myCramMd5
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myCramMd5 = value
            End Set
        End Property
        ''' <summary>
        ''' DIGEST-MD5
        ''' </summary>
        Private myDigestMd5 As New Defines.Parameter.CDefineItem
        Public Property DigestMd5() As Defines.Parameter.CDefineItem
            Get
                Return myDigestMd5
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myDigestMd5 = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CMailReceiveSmtpAuthenticationMethod
            ' Starts from a default object and replaces each of its four mechanism items with this
            ' object's item as held. No Copy is made of the items themselves.
            Dim objInfo As New CMailReceiveSmtpAuthenticationMethod
            objInfo.Login = Me.Login
            objInfo.Plain = Me.Plain
            objInfo.CramMd5 = Me.CramMd5
            objInfo.DigestMd5 = Me.DigestMd5
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpAuthenticationMethod) As Boolean
            ' Compares Login, Plain, CramMd5 and DigestMd5 in that order and returns False at the
            ' first mismatch. For example, if only DigestMd5 differs, the first three comparisons
            ' succeed and the fourth returns False. objInfo and all of its items must be
            ' non-Nothing.
            If Me.Login.Equals(objInfo.Login) = False Then
                Return False
            End If
            If Me.Plain.Equals(objInfo.Plain) = False Then
                Return False
            End If
            If Me.CramMd5.Equals(objInfo.CramMd5) = False Then
                Return False
            End If
            If Me.DigestMd5.Equals(objInfo.DigestMd5) = False Then
                Return False
            End If
            ' True is reached only when all four CDefineItem.Equals calls returned True.
            Return True
        End Function

    End Class

End Namespace
