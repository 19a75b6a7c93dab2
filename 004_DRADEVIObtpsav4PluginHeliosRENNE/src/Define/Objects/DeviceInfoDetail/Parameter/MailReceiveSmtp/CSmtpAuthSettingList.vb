' Pairs an array-size parameter item with one SMTP authentication entry and lets the pair be
' copied and compared. Work on the entry is handed to CSmtpAuthSetting, while the size item is
' handled here.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp

    Public Class CSmtpAuthSettingList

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
        Private mySmtpAuthSetting As New CSmtpAuthSetting
        Public Property SmtpAuthSetting() As CSmtpAuthSetting
            Get
                Return mySmtpAuthSetting
            End Get
            Set(ByVal value As CSmtpAuthSetting)
                mySmtpAuthSetting = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CSmtpAuthSettingList
            Dim objInfo As New CSmtpAuthSettingList
            objInfo.ArraySize = Me.ArraySize
            ' The entry is duplicated through CSmtpAuthSetting.Copy, so the result owns its own
            ' entry object, while ArraySize is assigned as held.
            objInfo.SmtpAuthSetting = Me.SmtpAuthSetting.Copy
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSmtpAuthSettingList) As Boolean
            ' The size is compared first. A mismatch there returns False before the entry's four
            ' items are checked.
            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then
                Return False
            End If
            If Me.SmtpAuthSetting.Equals(objInfo.SmtpAuthSetting) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

End Namespace
