' Defines the settings objects for receiving mail over SMTP: domain entries and a list that holds
' one of them, admission-domain blocks, authentication blocks with their method items, a
' sender-address block and a domain filter pairing admitted and rejected domains. Leaf values are
' Defines.Parameter.CDefineItem items, and classes nest one another as properties; for example,
' CDomainFilter holds CAdmissionDomain, which holds CDomainInfoList, which holds one CDomainInfo.
' Every compiled class pairs a Copy, which builds a fresh instance, assigns items directly and
' calls Copy on nested objects, with a typed Equals that checks properties in declaration order
' and returns False at the first mismatch. Two classes sit inside #If False regions and are not
' compiled.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
    ''' <summary>
    ''' ドメイン情報
    ''' </summary>
    Public Class CDomainInfo
        ''' <summary>INDEX</summary>
        Private myIndex As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Index, Entry and DomainName each start as a new CDefineItem from their initializers.
        ''' Setters take any value without checks, and a property set to Nothing makes Equals throw
        ''' NullReferenceException when it calls Equals on it.
        ''' </summary>
        Public Property Index() As Defines.Parameter.CDefineItem
            Get
                Return myIndex
            End Get

            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
        End Property

        ''' <summary>種別</summary>
        Private myEntry As New Defines.Parameter.CDefineItem
        Public Property Entry() As Defines.Parameter.CDefineItem
            Get
                Return myEntry
            End Get

            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEntry = value
            End Set
        End Property

        ''' <summary>ドメイン名</summary>
        Private myDomainName As New Defines.Parameter.CDefineItem
        Public Property DomainName() As Defines.Parameter.CDefineItem
            Get
                Return myDomainName
            End Get

            Set(ByVal value As Defines.Parameter.CDefineItem)
                myDomainName = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CDomainInfo
            ' Members are read without Me but still refer to this instance. Each CDefineItem is
            ' assigned as is, so the copy holds the source's items, and replacing one property on
            ' the copy leaves the source unchanged.
            Dim tmpInfo As New CDomainInfo
            tmpInfo.Index = Index
            tmpInfo.Entry = Entry
            tmpInfo.DomainName = DomainName
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CDomainInfo) As Boolean
            ' All of Index, Entry and DomainName must match. Two entries naming the same domain
            ' but stored at different Index values compare unequal because the Index check fails
            ' first. This overload runs only for arguments statically typed as CDomainInfo, and
            ' objInfo must not be Nothing.
            If Index.Equals(objInfo.Index) = False Then
                Return False
            End If
            If Entry.Equals(objInfo.Entry) = False Then
                Return False
            End If
            If DomainName.Equals(objInfo.DomainName) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' ドメイン情報リスト
    ''' </summary>
    Public Class CDomainInfoList
        ''' <summary>配列数</summary>
        Private myArraySize As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' ArraySize is kept as a separate item next to the single CDomainInfo in DomainInfo; no
        ''' code here reads one to check or size the other.
        ''' </summary>
        Public Property ArraySize() As Defines.Parameter.CDefineItem
            Get
                Return myArraySize
            End Get

            Set(ByVal value As Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set
        End Property

        ''' <summary>ドメイン情報のリスト</summary>
        Private myDomainInfo As New CDomainInfo
        Public Property DomainInfo() As CDomainInfo
            Get
                Return myDomainInfo
            End Get

            Set(ByVal value As CDomainInfo)
                myDomainInfo = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CDomainInfoList
            Dim tmpInfo As New CDomainInfoList
            tmpInfo.ArraySize = ArraySize
            ' DomainInfo.Copy gives the copy its own CDomainInfo, while ArraySize is assigned
            ' directly. After copying, setting copy.DomainInfo.DomainName to another item does not
            ' affect the source.
            tmpInfo.DomainInfo = DomainInfo.Copy
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CDomainInfoList) As Boolean
            If ArraySize.Equals(objInfo.ArraySize) = False Then
                Return False
            End If
            ' This delegates to CDomainInfo.Equals, so equality here means an equal ArraySize plus
            ' equal Index, Entry and DomainName in the held entry.
            If DomainInfo.Equals(objInfo.DomainInfo) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

#If False Then ' CMailReceiveSmtpDomainInfo is built once, from CMailReceiveSmtpDomainInfo.vb
    ''' <summary>
    ''' メール受信SMTPドメイン情報
    ''' </summary>
    Public Class CMailReceiveSmtpDomainInfo
        ''' <summary>INDEX</summary>
        Private myIndex As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' This sits inside an #If False region, so the class is not compiled; its fields, Copy and
        ''' Equals match CDomainInfo member for member.
        ''' </summary>
        Public Property Index() As Defines.Parameter.CDefineItem
            Get
                Return myIndex
            End Get

            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
        End Property

        ''' <summary>種別</summary>
        Private myEntry As New Defines.Parameter.CDefineItem
        Public Property Entry() As Defines.Parameter.CDefineItem
            Get
                Return myEntry
            End Get

            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEntry = value
            End Set
        End Property

        ''' <summary>ドメイン名</summary>
        Private myDomainName As New Defines.Parameter.CDefineItem
        Public Property DomainName() As Defines.Parameter.CDefineItem
            Get
                Return myDomainName
            End Get

            Set(ByVal value As Defines.Parameter.CDefineItem)
                myDomainName = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CMailReceiveSmtpDomainInfo
            Dim tmpInfo As New CMailReceiveSmtpDomainInfo
            tmpInfo.Index = Index
            tmpInfo.Entry = Entry
            tmpInfo.DomainName = DomainName
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CMailReceiveSmtpDomainInfo) As Boolean
            If Index.Equals(objInfo.Index) = False Then
                Return False
            End If
            If Entry.Equals(objInfo.Entry) = False Then
                Return False
            End If
            If DomainName.Equals(objInfo.DomainName) = False Then
                Return False
            End If
            Return True
        End Function
    End Class
#End If

    ''' <summary>
    ''' メール受信SMTP許可ドメイン
    ''' </summary>
    Public Class CMailReceiveSmtpAdmissionDomain
        ''' <summary>許可ドメインの設定有無</summary>
        Private myEnable As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Enable and the domain list are stored independently. Copy and Equals handle the list the
        ''' same way whatever Enable holds, so two disabled blocks with different domain lists still
        ''' compare unequal.
        ''' </summary>
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property

        ''' <summary>メール受信SMTPドメイン情報リスト</summary>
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
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CMailReceiveSmtpAdmissionDomain
            Dim tmpInfo As New CMailReceiveSmtpAdmissionDomain
            tmpInfo.Enable = Me.Enable
            ' Enable is assigned directly, while the list goes through its own Copy rather than
            ' direct assignment.
            tmpInfo.MailReceiveSmtpDomainInfoList = Me.MailReceiveSmtpDomainInfoList.Copy
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CMailReceiveSmtpAdmissionDomain) As Boolean
            ' Enable is checked first, then the list through its own Equals. objInfo and both
            ' properties on this instance must not be Nothing.
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If
            If Me.MailReceiveSmtpDomainInfoList.Equals(objInfo.MailReceiveSmtpDomainInfoList) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' メール受信SMTP認証方法
    ''' </summary>
    Public Class CMailReceiveSmtpAuthentication
        ''' <summary>種別</summary>
        Private myType As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Type is stored next to the setting list and the method object but is not used here to
        ''' pick between them. Copy and Equals process all three whatever Type holds.
        ''' </summary>
        Public Property Type() As Defines.Parameter.CDefineItem
            Get
                Return myType
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myType = value
            End Set
        End Property

        ''' <summary>メール受信SMTP認証設定リスト</summary>
        Private myMailReceiveSmtpAuthSettingList As New CMailReceiveSmtpAuthSettingList
        Public Property MailReceiveSmtpAuthSettingList() As CMailReceiveSmtpAuthSettingList
            Get
                Return myMailReceiveSmtpAuthSettingList
            End Get
            Set(ByVal value As CMailReceiveSmtpAuthSettingList)
                myMailReceiveSmtpAuthSettingList = value
            End Set
        End Property

        ''' <summary>メール受信SMTP認証方式</summary>
        Private myMailReceiveSmtpAuthenticationMethod As New CMailReceiveSmtpAuthenticationMethod
        Public Property MailReceiveSmtpAuthenticationMethod() As CMailReceiveSmtpAuthenticationMethod
            Get
                Return myMailReceiveSmtpAuthenticationMethod
            End Get
            Set(ByVal value As CMailReceiveSmtpAuthenticationMethod)
                myMailReceiveSmtpAuthenticationMethod = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CMailReceiveSmtpAuthentication
            Dim tmpInfo As New CMailReceiveSmtpAuthentication
            ' Type is assigned directly, while the setting list and the method object are passed
            ' through their own Copy methods rather than shared by assignment.
            tmpInfo.Type = Me.Type
            tmpInfo.MailReceiveSmtpAuthSettingList = Me.MailReceiveSmtpAuthSettingList.Copy
            tmpInfo.MailReceiveSmtpAuthenticationMethod = Me.MailReceiveSmtpAuthenticationMethod.Copy
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CMailReceiveSmtpAuthentication) As Boolean
            ' Checks run in the order Type, setting list, method. For example, equal Type and
            ' lists with a different method object fail only at the third check and return False.
            If Me.Type.Equals(objInfo.Type) = False Then
                Return False
            End If
            If Me.MailReceiveSmtpAuthSettingList.Equals(objInfo.MailReceiveSmtpAuthSettingList) = False Then
                Return False
            End If
            If Me.MailReceiveSmtpAuthenticationMethod.Equals(objInfo.MailReceiveSmtpAuthenticationMethod) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' 認証方法
    ''' </summary>
    Public Class CAuthentication
        ''' <summary>種別</summary>
        Private myType As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' This has the same shape as CMailReceiveSmtpAuthentication but is built on
        ''' CSmtpAuthSettingList and CAuthenticationMethod. Here too, Type does not choose which of
        ''' the other two is copied or compared.
        ''' </summary>
        Public Property Type() As Defines.Parameter.CDefineItem
            Get
                Return myType
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myType = value
            End Set
        End Property

        ''' <summary>SMTP認証設定リスト</summary>
        Private mySmtpAuthSettingList As New CSmtpAuthSettingList
        Public Property SmtpAuthSettingList() As CSmtpAuthSettingList
            Get
                Return mySmtpAuthSettingList
            End Get
            Set(ByVal value As CSmtpAuthSettingList)
                mySmtpAuthSettingList = value
            End Set
        End Property

        ''' <summary>認証方式</summary>
        Private myAuthenticationMethod As New CAuthenticationMethod
        Public Property AuthenticationMethod() As CAuthenticationMethod
            Get
                Return myAuthenticationMethod
            End Get
            Set(ByVal value As CAuthenticationMethod)
                myAuthenticationMethod = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CAuthentication
            Dim tmpInfo As New CAuthentication
            tmpInfo.Type = Me.Type
            tmpInfo.SmtpAuthSettingList = Me.SmtpAuthSettingList.Copy
            ' AuthenticationMethod.Copy yields a new CAuthenticationMethod holding the source's
            ' four items. Replacing, say, Plain on the copy's method object leaves the source's
            ' method object unchanged.
            tmpInfo.AuthenticationMethod = Me.AuthenticationMethod.Copy
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CAuthentication) As Boolean
            If Me.Type.Equals(objInfo.Type) = False Then
                Return False
            End If
            If Me.SmtpAuthSettingList.Equals(objInfo.SmtpAuthSettingList) = False Then
                Return False
            End If
            ' CAuthenticationMethod.Equals compares Login, Plain, CramMd5 and DigestMd5 in turn,
            ' so a difference in any one of those four items makes two CAuthentication objects
            ' unequal.
            If Me.AuthenticationMethod.Equals(objInfo.AuthenticationMethod) = False Then
                Return False
            End If
            Return True
        End Function
    End Class


#If False Then ' CSmtpAuthSetting is built once, from CSmtpAuthSetting.vb (the Index/Entry/User/Password the check reads)
    ''' <summary>
    ''' SMTP認証設定
    ''' </summary>
    Public Class CSmtpAuthSetting
        ''' <summary>ユーザー</summary>
        Private myUser As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' This sits inside an #If False region, so the class is not compiled; its body matches the
        ''' MailSend CSmtpAuthSetting, including the nested CMailFromSetting copy.
        ''' </summary>
        Public Property User() As Defines.Parameter.CDefineItem
            Get
                Return myUser
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myUser = value
            End Set
        End Property

        ''' <summary>パスワード</summary>
        Private myPassword As New Defines.Parameter.CDefineItem
        Public Property Password() As Defines.Parameter.CDefineItem
            Get
                Return myPassword
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPassword = value
            End Set
        End Property

        ''' <summary>レルム</summary>
        Private myRealm As New Defines.Parameter.CDefineItem
        Public Property Realm() As Defines.Parameter.CDefineItem
            Get
                Return myRealm
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myRealm = value
            End Set
        End Property

        ''' <summary>送信元メールアドレス設定</summary>
        Private myMailFromSetting As New CMailFromSetting
        Public Property MailFromSetting() As CMailFromSetting
            Get
                Return myMailFromSetting
            End Get
            Set(ByVal value As CMailFromSetting)
                myMailFromSetting = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CSmtpAuthSetting
            Dim tmpInfo As New CSmtpAuthSetting
            tmpInfo.User = Me.User
            tmpInfo.Password = Me.Password
            tmpInfo.Realm = Me.Realm
            tmpInfo.MailFromSetting = Me.MailFromSetting.Copy
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CSmtpAuthSetting) As Boolean
            If Me.User.Equals(objInfo.User) = False Then
                Return False
            End If
            If Me.Password.Equals(objInfo.Password) = False Then
                Return False
            End If
            If Me.Realm.Equals(objInfo.Realm) = False Then
                Return False
            End If
            If Me.MailFromSetting.Equals(objInfo.MailFromSetting) = False Then
                Return False
            End If
            Return True
        End Function
    End Class
#End If

    ''' <summary>
    ''' 送信元メールアドレス設定
    ''' </summary>
    Public Class CMailFromSetting
        ''' <summary>種別</summary>
        Private myType As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' This CMailFromSetting is a separate type from the MailSend one even though both hold
        ''' Type and MailFromAddress, and this Equals takes only this namespace's type.
        ''' </summary>
        Public Property Type() As Defines.Parameter.CDefineItem
            Get
                Return myType
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myType = value
            End Set
        End Property

        ''' <summary>送信元メールアドレス</summary>
        Private myMailFromAddress As New Defines.Parameter.CDefineItem
        Public Property MailFromAddress() As Defines.Parameter.CDefineItem
            Get
                Return myMailFromAddress
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myMailFromAddress = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CMailFromSetting
            ' Both items are assigned directly, and there is no nested object, so this Copy adds
            ' no further level.
            Dim tmpInfo As New CMailFromSetting
            tmpInfo.Type = Me.Type
            tmpInfo.MailFromAddress = Me.MailFromAddress
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CMailFromSetting) As Boolean
            If Me.Type.Equals(objInfo.Type) = False Then
                Return False
            End If
            If Me.MailFromAddress.Equals(objInfo.MailFromAddress) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' 認証方式
    ''' </summary>
    Public Class CAuthenticationMethod
        ''' <summary>LOGIN</summary>
        Private myLogin As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' There is one item per mechanism: LOGIN, PLAIN, CRAM-MD5 and DIGEST-MD5. Nothing here
        ''' links them, so any combination may be stored, and all four are always copied and
        ''' compared.
        ''' </summary>
        Public Property Login() As Defines.Parameter.CDefineItem
            Get
                Return myLogin
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myLogin = value
            End Set
        End Property

        ''' <summary>PLAIN</summary>
        Private myPlain As New Defines.Parameter.CDefineItem
        Public Property Plain() As Defines.Parameter.CDefineItem
            Get
                Return myPlain
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPlain = value
            End Set
        End Property

        ''' <summary>CRAM-MD5</summary>
        Private myCramMd5 As New Defines.Parameter.CDefineItem
        Public Property CramMd5() As Defines.Parameter.CDefineItem
            Get
                Return myCramMd5
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myCramMd5 = value
            End Set
        End Property

        ''' <summary>DIGEST-MD5</summary>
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
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CAuthenticationMethod
            Dim tmpInfo As New CAuthenticationMethod
            tmpInfo.Login = Me.Login
            tmpInfo.Plain = Me.Plain
            tmpInfo.CramMd5 = Me.CramMd5
            tmpInfo.DigestMd5 = Me.DigestMd5
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CAuthenticationMethod) As Boolean
            ' All four items must match. Two objects that differ only in DigestMd5 pass three
            ' checks and return False at the last one.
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
            Return True
        End Function
    End Class

    ''' <summary>
    ''' ドメインフィルタ
    ''' </summary>
    Public Class CDomainFilter
        ''' <summary>許可ドメイン</summary>
        Private myAdmissionDomain As New CAdmissionDomain
        ''' <summary>
        ''' AdmissionDomain and RejectionDomain are held side by side. Nothing here decides which
        ''' takes precedence, and both are copied and compared in full.
        ''' </summary>
        Public Property AdmissionDomain() As CAdmissionDomain
            Get
                Return myAdmissionDomain
            End Get
            Set(ByVal value As CAdmissionDomain)
                myAdmissionDomain = value
            End Set
        End Property

        ''' <summary>拒否ドメイン</summary>
        Private myRejectionDomain As New CRejectionDomain
        Public Property RejectionDomain() As CRejectionDomain
            Get
                Return myRejectionDomain
            End Get
            Set(ByVal value As CRejectionDomain)
                myRejectionDomain = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CDomainFilter
            Dim tmpInfo As New CDomainFilter
            ' AdmissionDomain.Copy returns a new CAdmissionDomain, and RejectionDomain is likewise
            ' passed through its own Copy instead of being shared.
            tmpInfo.AdmissionDomain = Me.AdmissionDomain.Copy
            tmpInfo.RejectionDomain = Me.RejectionDomain.Copy
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CDomainFilter) As Boolean
            ' Admission is checked before rejection, and the result is True only when both nested
            ' Equals calls return True.
            If Me.AdmissionDomain.Equals(objInfo.AdmissionDomain) = False Then
                Return False
            End If
            If Me.RejectionDomain.Equals(objInfo.RejectionDomain) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' 許可ドメイン
    ''' </summary>
    Public Class CAdmissionDomain
        ''' <summary>許可ドメインの設定有無</summary>
        Private myEnable As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' This uses the same Enable-plus-list pairing as CMailReceiveSmtpAdmissionDomain, but the
        ''' list type is CDomainInfoList, so copying reaches down to a new CDomainInfo.
        ''' </summary>
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property

        ''' <summary>ドメイン情報リスト</summary>
        Private myDomainInfoList As New CDomainInfoList
        Public Property DomainInfoList() As CDomainInfoList
            Get
                Return myDomainInfoList
            End Get
            Set(ByVal value As CDomainInfoList)
                myDomainInfoList = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CAdmissionDomain
            Dim tmpInfo As New CAdmissionDomain
            tmpInfo.Enable = Me.Enable
            ' DomainInfoList.Copy in turn calls CDomainInfo.Copy, so one call here creates new
            ' CAdmissionDomain, CDomainInfoList and CDomainInfo objects, while every CDefineItem
            ' is carried over as is.
            tmpInfo.DomainInfoList = Me.DomainInfoList.Copy
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CAdmissionDomain) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If
            ' The comparison descends the same chain: ArraySize, then the single entry's Index,
            ' Entry and DomainName.
            If Me.DomainInfoList.Equals(objInfo.DomainInfoList) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

End Namespace
