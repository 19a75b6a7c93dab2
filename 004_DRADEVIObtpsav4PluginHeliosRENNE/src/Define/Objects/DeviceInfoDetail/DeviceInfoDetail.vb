' Holds groups of device setting values for network fax SMTP, NTP time sync, raw ports, Office
' S/MIME and mail sending, each group as a class whose properties start as fresh instances, so
' none begins as Nothing. Every class offers Copy, which builds a new instance and fills it
' property by property, and a typed Equals, which checks the properties in a fixed order and
' returns False at the first mismatch. Copy treats two kinds of property differently: single
' CDefineItem settings are assigned straight from the source property, while nested setting groups
' are passed through their own Copy. Equals likewise hands each property to that property's own
' Equals.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.NetworkFax
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.RawPort
Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' R042 ネットワーク設定FAX SMTP送信クラス
    ''' </summary>
    Public Class CNetworkFax
        ''' <summary>
        ''' Starts as a new CSmtpSend so Copy and Equals can call members on it without a Nothing
        ''' check. Assigning Nothing through the setter makes both of those throw
        ''' NullReferenceException.
        ''' </summary>
        Private mySmtpSend As CSmtpSend = New CSmtpSend
        ''' <summary>SMTP送信(R042)</summary>
        Public Property SmtpSend() As CSmtpSend
            Get
                Return mySmtpSend
            End Get
            Set(ByVal value As CSmtpSend)
                mySmtpSend = value
            End Set
        End Property
        ''' <summary>
        ''' Follows the same default rule as the send side. Equals reaches this only after the send
        ''' settings have already matched.
        ''' </summary>
        Private mySmtpReceive As CSmtpReceive = New CSmtpReceive
        ''' <summary>SMTP受信(R043)</summary>
        Public Property SmtpReceive() As CSmtpReceive
            Get
                Return mySmtpReceive
            End Get
            Set(ByVal value As CSmtpReceive)
                mySmtpReceive = value
            End Set
        End Property
        ''' <summary>
        ''' Copy関数
        ''' </summary>
        ''' <returns>返り値</returns>
        Public Function Copy() As CNetworkFax
            Dim i As New CNetworkFax

            ' Each child is taken from that child's own Copy instead of the property value itself,
            ' unlike the CDefineItem properties in CNtp.Copy. How deep the duplication goes is
            ' decided by CSmtpSend.Copy and CSmtpReceive.Copy.
            i.SmtpSend = Me.SmtpSend.Copy
            i.SmtpReceive = Me.SmtpReceive.Copy

            Return i
        End Function
        ''' <summary>
        ''' 比較関数
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果 true:同じ false:異なる</returns>
        Public Function Equals(ByVal objInfo As CNetworkFax) As Boolean

            ' Sending is checked before receiving, and the first difference returns False, so a
            ' mismatch on both sides gives the same result as a mismatch on one. objInfo must not
            ' be Nothing, because reading its properties would throw NullReferenceException.
            If Me.SmtpSend.Equals(objInfo.SmtpSend) = False Then Return False

            If Me.SmtpReceive.Equals(objInfo.SmtpReceive) = False Then Return False

            ' True means both children reported a match; this class adds no comparison of its own.
            Return True

        End Function
    End Class
    ''' <summary>
    ''' 051 DateTime設定 NTP設定関連クラス
    ''' </summary>
    Public Class CNtp
        ''' <summary>
        ''' Each of the six NTP settings is a CDefineItem created at construction, so a new CNtp has
        ''' all of them present before any value is loaded.
        ''' </summary>
        Private myEnable As CDefineItem = New CDefineItem
        ''' <summary>NTPクライアント機能(2)</summary>
        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property

        Private myIpv6ServerAddressAutoObtain As CDefineItem = New CDefineItem
        ''' <summary>ＩＰｖ６サーバーアドレス自動取得 日時情報取得先設定ＩＰｖ６アドレス(3)</summary>
        Public Property Ipv6ServerAddressAutoObtain() As CDefineItem
            Get
                Return myIpv6ServerAddressAutoObtain
            End Get
            Set(ByVal value As CDefineItem)
                myIpv6ServerAddressAutoObtain = value
            End Set
        End Property
        Private myServerAddress As CDefineItem = New CDefineItem
        ''' <summary>サーバー設定（サーバーアドレス）(1)</summary>
        Public Property ServerAddress() As CDefineItem
            Get
                Return myServerAddress
            End Get
            Set(ByVal value As CDefineItem)
                myServerAddress = value
            End Set
        End Property
        Private myPortNo As CDefineItem = New CDefineItem
        ''' <summary>サーバー設定（ポート番号）(1)</summary>
        Public Property PortNo() As CDefineItem
            Get
                Return myPortNo
            End Get
            Set(ByVal value As CDefineItem)
                myPortNo = value
            End Set
        End Property
        Private myAutoTimeSetting As CDefineItem = New CDefineItem
        ''' <summary>自動時刻設定設定(4)</summary>
        Public Property AutoTimeSetting() As CDefineItem
            Get
                Return myAutoTimeSetting
            End Get
            Set(ByVal value As CDefineItem)
                myAutoTimeSetting = value
            End Set
        End Property
        Private myPollingTime As CDefineItem = New CDefineItem
        ''' <summary>ポーリング時間(7)</summary>
        Public Property PollingTime() As CDefineItem
            Get
                Return myPollingTime
            End Get
            Set(ByVal value As CDefineItem)
                myPollingTime = value
            End Set
        End Property
        ''' <summary>
        ''' Copy関数
        ''' </summary>
        Public Function Copy() As CNtp
            Dim Temp As New CNtp

            ' Assigns the source's property value directly, with no Copy call on the item. The
            ' five assignments below follow the same rule, so CNtp has no nested group that needs
            ' duplicating.
            Temp.Enable = Me.Enable

            Temp.Ipv6ServerAddressAutoObtain = Me.Ipv6ServerAddressAutoObtain

            Temp.ServerAddress = Me.ServerAddress

            Temp.PortNo = Me.PortNo

            Temp.AutoTimeSetting = Me.AutoTimeSetting

            Temp.PollingTime = Me.PollingTime

            ' The source is only read, never changed, so calling Copy leaves the original as it
            ' was.
            Return Temp
        End Function
        ''' <summary>
        ''' 比較関数
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>結果True　一致　false　不一致</returns>
        Public Function Equals(ByVal objInfo As CNtp) As Boolean

            '1.Enable
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False

            '2.Ipv6ServerAddressAutoObtain
            If Me.Ipv6ServerAddressAutoObtain.Equals(objInfo.Ipv6ServerAddressAutoObtain) = False Then Return False
            '3.ServerAddress
            If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
            '4.PortNo
            If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
            '5.AutoTimeSetting()
            If Me.AutoTimeSetting.Equals(objInfo.AutoTimeSetting) = False Then Return False
            '6.PollingTime()
            If Me.PollingTime.Equals(objInfo.PollingTime) = False Then Return False

            ' True needs all six checks to pass. Each check calls Equals on this object's item, so
            ' an item set to Nothing here throws instead of returning False.
            Return True
        End Function
    End Class
    ''' <summary>
    ''' RawPort情報
    ''' </summary>
    Public Class CRawPort
        ''' <summary>
        ''' The port list is the only state of CRawPort, so Copy and Equals delegate entirely to
        ''' CPortInfoList.
        ''' </summary>
        Private myPortInfoList As CPortInfoList = New CPortInfoList
        ''' <summary>RawPort設定詳細</summary>
        Public Property PortInfoList() As CPortInfoList
            Get
                Return myPortInfoList
            End Get
            Set(ByVal value As CPortInfoList)
                myPortInfoList = value
            End Set
        End Property
        ''' <summary>
        ''' Copy関数
        ''' </summary>
        Public Function Copy() As CRawPort
            Dim Temp As New CRawPort

            ' Goes through CPortInfoList.Copy instead of assigning the property directly, so
            ' CPortInfoList decides how deep the duplication goes.
            Temp.PortInfoList = Me.PortInfoList.Copy

            Return Temp
        End Function
        ''' <summary>
        ''' 比較関数
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>結果True　一致　false　不一致</returns>
        Public Function Equals(ByVal objInfo As CRawPort) As Boolean

            '1.PortInfoList
            If Me.PortInfoList.Equals(objInfo.PortInfoList) = False Then Return False

            ' True only when CPortInfoList.Equals reported a match; nothing else is compared.
            Return True

        End Function
    End Class
    ''' <summary>
    ''' OfficeSMimeクラス
    ''' </summary>
    Public Class CSMime
        ''' <summary>
        ''' CSMime has nine settings: eight single CDefineItem values and one nested
        ''' CVerificationStrength group, which alone is duplicated through its own Copy.
        ''' </summary>
        Private myCondition As CDefineItem = New CDefineItem
        ''' <summary>バイナリ分割時OFFICE系S/MIME送信(3)</summary>
        Public Property Condition() As CDefineItem
            Get
                Return myCondition
            End Get
            Set(ByVal value As CDefineItem)
                myCondition = value
            End Set
        End Property
        Private myEnable As CDefineItem = New CDefineItem
        ''' <summary>Office文書S/MIME機能(2)</summary>
        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property
        Private mySignature As CDefineItem = New CDefineItem
        ''' <summary>署名設定(7)</summary>
        Public Property Signature() As CDefineItem
            Get
                Return mySignature
            End Get
            Set(ByVal value As CDefineItem)
                mySignature = value
            End Set
        End Property
        Private mySignatureMethod As CDefineItem = New CDefineItem
        ''' <summary>署名方法(15)</summary>
        Public Property SignatureMethod() As CDefineItem
            Get
                Return mySignatureMethod
            End Get
            Set(ByVal value As CDefineItem)
                mySignatureMethod = value
            End Set
        End Property
        Private myEncryption As CDefineItem = New CDefineItem
        ''' <summary>暗号化設定(12)</summary>
        Public Property Encryption() As CDefineItem
            Get
                Return myEncryption
            End Get
            Set(ByVal value As CDefineItem)
                myEncryption = value
            End Set
        End Property
        Private myUntrustedMail As CDefineItem = New CDefineItem
        ''' <summary>信頼できないメールを許可(13)</summary>
        Public Property UntrustedMail() As CDefineItem
            Get
                Return myUntrustedMail
            End Get
            Set(ByVal value As CDefineItem)
                myUntrustedMail = value
            End Set
        End Property
        Private myAutomaticObtain As CDefineItem = New CDefineItem
        ''' <summary>公開鍵の自動取得(10)</summary>
        Public Property AutomaticObtain() As CDefineItem
            Get
                Return myAutomaticObtain
            End Get
            Set(ByVal value As CDefineItem)
                myAutomaticObtain = value
            End Set
        End Property
        Private myPrintInfomation As CDefineItem = New CDefineItem
        ''' <summary>印刷時の印刷情報(9)</summary>
        Public Property PrintInfomation() As CDefineItem
            Get
                Return myPrintInfomation
            End Get
            Set(ByVal value As CDefineItem)
                myPrintInfomation = value
            End Set
        End Property
        ''' <summary>
        ''' Unlike the eight items above, this nested group is duplicated with its own Copy in
        ''' CSMime.Copy and compared with its own Equals.
        ''' </summary>
        Private myVerificationStrength As CVerificationStrength = New CVerificationStrength
        ''' <summary>検証強度設定(16-1～3)</summary>
        Public Property VerificationStrength() As CVerificationStrength
            Get
                Return myVerificationStrength
            End Get
            Set(ByVal value As CVerificationStrength)
                myVerificationStrength = value
            End Set
        End Property
        ''' <summary>
        ''' Copy関数
        ''' </summary>
        ''' <returns>返り値</returns>
        Public Function Copy() As CSMime

            Dim Temp As New CSMime

            ' The eight CDefineItem settings are assigned directly from this object's properties
            ' with no Copy call; only VerificationStrength below goes through Copy.
            Temp.Condition = Me.Condition

            Temp.Enable = Me.Enable

            Temp.Signature = Me.Signature

            Temp.SignatureMethod = Me.SignatureMethod

            Temp.Encryption = Me.Encryption

            Temp.UntrustedMail = Me.UntrustedMail

            Temp.AutomaticObtain = Me.AutomaticObtain

            Temp.PrintInfomation = Me.PrintInfomation

            Temp.VerificationStrength = Me.VerificationStrength.Copy

            Return Temp

        End Function
        ''' <summary>
        ''' Compares all nine properties in declaration order and returns False at the first
        ''' mismatch, so later checks never run. For example, two objects that differ only in
        ''' Signature return at the third check without looking at the remaining six. objInfo must
        ''' not be Nothing, or reading its properties throws NullReferenceException.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSMime) As Boolean
            If Me.Condition.Equals(objInfo.Condition) = False Then Return False
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.Signature.Equals(objInfo.Signature) = False Then Return False
            If Me.SignatureMethod.Equals(objInfo.SignatureMethod) = False Then Return False
            If Me.Encryption.Equals(objInfo.Encryption) = False Then Return False
            If Me.UntrustedMail.Equals(objInfo.UntrustedMail) = False Then Return False
            If Me.AutomaticObtain.Equals(objInfo.AutomaticObtain) = False Then Return False
            If Me.PrintInfomation.Equals(objInfo.PrintInfomation) = False Then Return False
            ' The nested group is checked last, so its possibly deeper comparison runs only when
            ' all eight single items already matched.
            If Me.VerificationStrength.Equals(objInfo.VerificationStrength) = False Then Return False
            Return True
        End Function
    End Class
    ''' <summary>
    ''' MailSend
    ''' </summary>
    Public Class CMailSend
        ''' <summary>
        ''' CMailSend holds nineteen settings: fourteen CDefineItem values and five nested groups
        ''' (VerificationStrength, Mdn, Authentication, ServerLimit, BinaryDivision). Only the five
        ''' nested groups are duplicated through their own Copy.
        ''' </summary>
        Private myEnable As CDefineItem = New CDefineItem
        ''' <summary>Mail送信機能(2)</summary>
        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property
        Private myScanSending As CDefineItem = New CDefineItem
        ''' <summary>スキャン送信方法(3)</summary>
        Public Property ScanSending() As CDefineItem
            Get
                Return myScanSending
            End Get
            Set(ByVal value As CDefineItem)
                myScanSending = value
            End Set
        End Property
        Private myServerAddress As CDefineItem = New CDefineItem
        ''' <summary>サーバー設定（サーバーアドレス）(4)</summary>
        Public Property ServerAddress() As CDefineItem
            Get
                Return myServerAddress
            End Get
            Set(ByVal value As CDefineItem)
                myServerAddress = value
            End Set
        End Property
        Private myPortNo As CDefineItem = New CDefineItem
        ''' <summary>サーバー設定（ポート番号）(4)</summary>
        Public Property PortNo() As CDefineItem
            Get
                Return myPortNo
            End Get
            Set(ByVal value As CDefineItem)
                myPortNo = value
            End Set
        End Property
        Private myFrom As CDefineItem = New CDefineItem
        ''' <summary>送信元アドレス(5)</summary>
        Public Property From() As CDefineItem
            Get
                Return myFrom
            End Get
            Set(ByVal value As CDefineItem)
                myFrom = value
            End Set
        End Property
        Private myReplyTo As CDefineItem = New CDefineItem
        ''' <summary>返信先アドレス(6)</summary>
        Public Property ReplyTo() As CDefineItem
            Get
                Return myReplyTo
            End Get
            Set(ByVal value As CDefineItem)
                myReplyTo = value
            End Set
        End Property
        Private myUserSslTsl As CDefineItem = New CDefineItem
        ''' <summary>SSL/TSLによる暗号通信(7)</summary>
        Public Property UserSslTsl() As CDefineItem
            Get
                Return myUserSslTsl
            End Get
            Set(ByVal value As CDefineItem)
                myUserSslTsl = value
            End Set
        End Property

        ''' <summary>
        ''' Equals checks this right after UserSslTsl and before the VerificationStrength group,
        ''' matching the order in which they are declared.
        ''' </summary>
        Private myEncryptionSetting As CDefineItem = New CDefineItem
        ''' <summary>SSL/TSL暗号化設定(7-1)</summary>
        Public Property EncryptionSetting() As CDefineItem
            Get
                Return myEncryptionSetting
            End Get
            Set(ByVal value As CDefineItem)
                myEncryptionSetting = value
            End Set
        End Property
        ''' <summary>
        ''' The same CVerificationStrength type also appears in CSMime, and both classes copy and
        ''' compare it through that type's own Copy and Equals.
        ''' </summary>
        Private myVerificationStrength As CVerificationStrength = New CVerificationStrength
        ''' <summary>検証強度設定(7-2～4)</summary>
        Public Property VerificationStrength() As CVerificationStrength
            Get
                Return myVerificationStrength
            End Get
            Set(ByVal value As CVerificationStrength)
                myVerificationStrength = value
            End Set
        End Property
        Private mySslTslPortNo As CDefineItem = New CDefineItem
        ''' <summary>SSL/TSLポート番号(8)</summary>
        Public Property SslTslPortNo() As CDefineItem
            Get
                Return mySslTslPortNo
            End Get
            Set(ByVal value As CDefineItem)
                mySslTslPortNo = value
            End Set
        End Property
        Private myStatusNotify As CDefineItem = New CDefineItem
        ''' <summary>ステータス通知(12)</summary>
        Public Property StatusNotify() As CDefineItem
            Get
                Return myStatusNotify
            End Get
            Set(ByVal value As CDefineItem)
                myStatusNotify = value
            End Set
        End Property
        Private myTotalCounterNotify As CDefineItem = New CDefineItem
        ''' <summary>パネル診断データ デバイストータルカウンタ通知(13)</summary>
        Public Property TotalCounterNotify() As CDefineItem
            Get
                Return myTotalCounterNotify
            End Get
            Set(ByVal value As CDefineItem)
                myTotalCounterNotify = value
            End Set
        End Property

        ''' <summary>
        ''' Mdn and Authentication sit among the CDefineItem settings but are nested groups, so Copy
        ''' relies on their own Copy and Equals relies on their own Equals.
        ''' </summary>
        Private myMdn As CMdn = New CMdn
        ''' <summary>MDN(9)</summary>
        Public Property Mdn() As CMdn
            Get
                Return myMdn
            End Get
            Set(ByVal value As CMdn)
                myMdn = value
            End Set
        End Property

        Private myAuthentication As CAuthentication = New CAuthentication
        ''' <summary>認証(10)</summary>
        Public Property Authentication() As CAuthentication
            Get
                Return myAuthentication
            End Get
            Set(ByVal value As CAuthentication)
                myAuthentication = value
            End Set
        End Property
        Private myFromSelect As CDefineItem = New CDefineItem
        ''' <summary>Fromの選択(10-1)</summary>
        Public Property FromSelect() As CDefineItem
            Get
                Return myFromSelect
            End Get
            Set(ByVal value As CDefineItem)
                myFromSelect = value
            End Set
        End Property
        Private myTimeOut As CDefineItem = New CDefineItem
        ''' <summary>タイムアウト(12)</summary>
        Public Property TimeOut() As CDefineItem
            Get
                Return myTimeOut
            End Get
            Set(ByVal value As CDefineItem)
                myTimeOut = value
            End Set
        End Property
        ''' <summary>
        ''' ServerLimit is another nested group; like Mdn and Authentication, Copy passes it through
        ''' CServerLimit.Copy instead of assigning it directly.
        ''' </summary>
        Private myServerLimit As CServerLimit = New CServerLimit
        ''' <summary>サーバーの制限(14)</summary>
        Public Property ServerLimit() As CServerLimit
            Get
                Return myServerLimit
            End Get
            Set(ByVal value As CServerLimit)
                myServerLimit = value
            End Set
        End Property
        Private mySMTPServerLoadReductionSetting As CDefineItem = New CDefineItem
        ''' <summary>SMTPサーバー負荷軽減(15)</summary>
        Public Property SMTPServerLoadReductionSetting() As CDefineItem
            Get
                Return mySMTPServerLoadReductionSetting
            End Get
            Set(ByVal value As CDefineItem)
                mySMTPServerLoadReductionSetting = value
            End Set
        End Property
        Private myBinaryDivision As CBinaryDivision = New CBinaryDivision
        ''' <summary>バイナリ分割(16)</summary>
        Public Property BinaryDivision() As CBinaryDivision
            Get
                Return myBinaryDivision
            End Get
            Set(ByVal value As CBinaryDivision)
                myBinaryDivision = value
            End Set
        End Property
        ''' <summary>
        ''' Copy関数
        ''' </summary>
        ''' <returns>返り値</returns>
        Public Function Copy() As CMailSend
            ' The object initializer runs New CMailSend first, creating every default instance,
            ' and then overwrites all nineteen properties. The five nested groups go through their
            ' own Copy, and the fourteen CDefineItem values are assigned directly. If any of the
            ' five nested properties is Nothing, this throws NullReferenceException. A property
            ' added to the class but left out here would keep its fresh default in the copy.
            Return New CMailSend With {.Enable = Me.Enable,
                                       .ScanSending = Me.ScanSending,
                                       .ServerAddress = Me.ServerAddress,
                                       .PortNo = Me.PortNo,
                                       .From = Me.From,
                                       .ReplyTo = Me.ReplyTo,
                                       .UserSslTsl = Me.UserSslTsl,
                                       .EncryptionSetting = Me.EncryptionSetting,
                                        .VerificationStrength = Me.VerificationStrength.Copy,
                                       .SslTslPortNo = Me.SslTslPortNo,
                                       .StatusNotify = Me.StatusNotify,
                                       .TotalCounterNotify = Me.TotalCounterNotify,
                                       .Mdn = Me.Mdn.Copy(),
                                       .Authentication = Me.Authentication.Copy(),
                                       .FromSelect = Me.FromSelect,
                                       .TimeOut = Me.TimeOut,
                                       .ServerLimit = Me.ServerLimit.Copy(),
                                       .SMTPServerLoadReductionSetting = Me.SMTPServerLoadReductionSetting,
                                       .BinaryDivision = Me.BinaryDivision.Copy()}
        End Function
        ''' <summary>
        ''' 比較関数
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果 true:同じ false:異なる</returns>
        Public Function Equals(ByVal objInfo As CMailSend) As Boolean
            '1:Enable
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            '2:ScanSending
            If Me.ScanSending.Equals(objInfo.ScanSending) = False Then Return False
            '3:ServerAddress
            If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
            '4:PortNo
            If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
            '5:From
            If Me.From.Equals(objInfo.From) = False Then Return False
            '6:ReplyTo
            If Me.ReplyTo.Equals(objInfo.ReplyTo) = False Then Return False
            '7:UserSslTsl
            If Me.UserSslTsl.Equals(objInfo.UserSslTsl) = False Then Return False
            '8:EncryptinoSetting
            If Me.EncryptionSetting.Equals(objInfo.EncryptionSetting) = False Then Return False
            '9:VerificationStrength
            If Me.VerificationStrength.Equals(objInfo.VerificationStrength) = False Then Return False
            '10:SslTslPortNo
            If Me.SslTslPortNo.Equals(objInfo.SslTslPortNo) = False Then Return False
            '11:StatusNotify
            If Me.StatusNotify.Equals(objInfo.StatusNotify) = False Then Return False
            '12:TotalCounterNotify
            If Me.TotalCounterNotify.Equals(objInfo.TotalCounterNotify) = False Then Return False


            ' After the twelve numbered checks come the last seven properties, nested groups among
            ' them, so all nineteen properties take part in the comparison.
            If Me.Mdn.Equals(objInfo.Mdn) = False Then Return False
            If Me.Authentication.Equals(objInfo.Authentication) = False Then Return False

            If Me.FromSelect.Equals(objInfo.FromSelect) = False Then Return False
            If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
            If Me.ServerLimit.Equals(objInfo.ServerLimit) = False Then Return False
            If Me.SMTPServerLoadReductionSetting.Equals(objInfo.SMTPServerLoadReductionSetting) = False Then Return False
            If Me.BinaryDivision.Equals(objInfo.BinaryDivision) = False Then Return False


            ' Reached only when all nineteen checks matched. A difference found earlier skips the
            ' later checks, including the nested comparisons.
            Return True
        End Function
    End Class

End Namespace
