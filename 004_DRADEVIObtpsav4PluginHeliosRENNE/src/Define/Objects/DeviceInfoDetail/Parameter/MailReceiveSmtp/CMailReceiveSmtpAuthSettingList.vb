' Pairs an array-size parameter item with one receive-side SMTP authentication entry and lets the
' pair be copied and compared. Copying and comparison of the entry are handed to
' CMailReceiveSmtpAuthSetting, while the size item is handled here.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp

    Public Class CMailReceiveSmtpAuthSettingList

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
        Private myMailReceiveSmtpAuthSetting As New CMailReceiveSmtpAuthSetting
        Public Property MailReceiveSmtpAuthSetting() As CMailReceiveSmtpAuthSetting
            Get
                Return myMailReceiveSmtpAuthSetting
            End Get
            Set(ByVal value As CMailReceiveSmtpAuthSetting)
                myMailReceiveSmtpAuthSetting = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CMailReceiveSmtpAuthSettingList
            Dim objInfo As New CMailReceiveSmtpAuthSettingList
            objInfo.ArraySize = Me.ArraySize
            ' The entry is duplicated through CMailReceiveSmtpAuthSetting.Copy, so the result owns
            ' its own entry object, while ArraySize is assigned as held.
            objInfo.MailReceiveSmtpAuthSetting = Me.MailReceiveSmtpAuthSetting.Copy
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpAuthSettingList) As Boolean
            ' The size is compared before the entry. A size mismatch returns False without walking
            ' the entry's four items.
            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then
                Return False
            End If
            If Me.MailReceiveSmtpAuthSetting.Equals(objInfo.MailReceiveSmtpAuthSetting) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

End Namespace
