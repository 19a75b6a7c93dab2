' Holds the rejection enable item and the list of rejected domains for receive-side SMTP.
' CMailReceiveSmtpDomainFilter holds one of these. Copy and Equals pass control down to
' CMailReceiveSmtpDomainInfoList, and from there to the single domain entry.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp

    ''' <summary>
    ''' 受信 SMTP 拒否ドメイン情報クラス
    ''' </summary>
    Public Class CMailReceiveSmtpRejectionDomain
        ''' <summary>
        ''' 拒否イネーブル
        ''' </summary>
        Private myEnable As New Defines.Parameter.CDefineItem
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property
        ''' <summary>
        ''' 拒否ドメイン
        ''' </summary>
        Private myMailReceiveSmtpDomainInfoList As New CMailReceiveSmtpDomainInfoList
        Public Property MailReceiveSmtpDomainInfoList() As CMailReceiveSmtpDomainInfoList
            Get
                Return myMailReceiveSmtpDomainInfoList
            End Get
            Set(ByVal value As CMailReceiveSmtpDomainInfoList)
                myMailReceiveSmtpDomainInfoList = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CMailReceiveSmtpRejectionDomain
            Dim objInfo As New CMailReceiveSmtpRejectionDomain
            objInfo.Enable = Me.Enable
            ' The domain list is rebuilt through its own Copy, which in turn copies its domain
            ' entry. The enable item is assigned as held.
            objInfo.MailReceiveSmtpDomainInfoList = Me.MailReceiveSmtpDomainInfoList.Copy
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpRejectionDomain) As Boolean
            ' Enable is compared first. Only when it matches does the comparison descend into the
            ' list's size and then its domain entry.
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If
            If Me.MailReceiveSmtpDomainInfoList.Equals(objInfo.MailReceiveSmtpDomainInfoList) = False Then
                Return False
            End If
            Return True
        End Function

    End Class

End Namespace
