' Pairs an array-size parameter item with one receive-side SMTP domain entry.
' CMailReceiveSmtpRejectionDomain holds one of these. Copy duplicates the entry through its own
' Copy, and Equals compares the size before handing the entry to
' CMailReceiveSmtpDomainInfo.Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp

    Public Class CMailReceiveSmtpDomainInfoList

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
        ''' ドメイン情報
        ''' </summary>
        Private myMailReceiveSmtpDomainInfo As New CMailReceiveSmtpDomainInfo
        Public Property MailReceiveSmtpDomainInfo() As CMailReceiveSmtpDomainInfo
            Get
                Return myMailReceiveSmtpDomainInfo
            End Get
            Set(ByVal value As CMailReceiveSmtpDomainInfo)
                myMailReceiveSmtpDomainInfo = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CMailReceiveSmtpDomainInfoList
            Dim objInfo As New CMailReceiveSmtpDomainInfoList
            objInfo.ArraySize = Me.ArraySize
            ' Going through CMailReceiveSmtpDomainInfo.Copy gives the result its own entry object,
            ' while the ArraySize item is assigned as held.
            objInfo.MailReceiveSmtpDomainInfo = Me.MailReceiveSmtpDomainInfo.Copy
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpDomainInfoList) As Boolean
            ' A size mismatch returns False at once. Otherwise the result depends on the entry's
            ' Index, Entry and Domain checks.
            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then
                Return False
            End If
            If Me.MailReceiveSmtpDomainInfo.Equals(objInfo.MailReceiveSmtpDomainInfo) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

End Namespace
