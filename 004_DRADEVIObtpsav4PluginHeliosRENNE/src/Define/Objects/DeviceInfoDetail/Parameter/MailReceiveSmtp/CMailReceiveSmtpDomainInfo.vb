' Holds the parameter items of one receive-side SMTP domain entry: an index, an entry item and a
' domain name. CMailReceiveSmtpDomainInfoList holds one of these and calls its Copy and Equals.
' Each field starts as a new item, so a default entry already has three items. Equality requires
' all three to match, checked in declaration order.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp

    Public Class CMailReceiveSmtpDomainInfo
        ''' <summary>
        ''' インデックス
        ''' </summary>
        Private myIndex As New Defines.Parameter.CDefineItem
        Public Property Index() As Defines.Parameter.CDefineItem
            Get
                Return myIndex
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
        End Property
        ''' <summary>
        ''' エントリ
        ''' </summary>
        Private myEntry As New Defines.Parameter.CDefineItem
        Public Property Entry() As Defines.Parameter.CDefineItem
            Get
                Return myEntry
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEntry = value
            End Set
        End Property
        ''' <summary>
        ''' ドメイン名
        ''' </summary>
        Private myDomain As New Defines.Parameter.CDefineItem
        Public Property Domain() As Defines.Parameter.CDefineItem
            Get
                Return myDomain
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myDomain = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CMailReceiveSmtpDomainInfo
            Dim objInfo As New CMailReceiveSmtpDomainInfo
            ' The three items are assigned as held into a freshly built entry; no Copy is called
            ' on the items.
            objInfo.Index = Me.Index
            objInfo.Entry = Me.Entry
            objInfo.Domain = Me.Domain
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpDomainInfo) As Boolean
            ' Index, Entry and Domain are compared in that order, and the first mismatch returns
            ' False. objInfo and each item on both sides must be non-Nothing, because each is
            ' dereferenced.
            If Me.Index.Equals(objInfo.Index) = False Then
                Return False
            End If
            If Me.Entry.Equals(objInfo.Entry) = False Then
                Return False
            End If
            If Me.Domain.Equals(objInfo.Domain) = False Then
                Return False
            End If
            Return True
        End Function

    End Class

End Namespace
