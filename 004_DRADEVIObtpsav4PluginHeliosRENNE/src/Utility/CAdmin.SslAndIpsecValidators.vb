' Builds option lists and runs validation for security and network settings screens, including
' IPP, WebDAV and SMTP-receive SSL modes, HTTP version, S/MIME signing and encryption, and
' IKE/IPsec algorithm choices. Each list is a fresh ArrayList of CComboBoxListItem pairs: an
' internal value string plus display text looked up by resource key, and the order of adding is
' the order shown. The validators pass a setting object to the shared Define.Validater and turn
' its ErrorStatus and ErrorFormatPatternValue into an error resource key returned through a ByRef
' string. The IPsec-SA and PFS validators also check the edited row against its whole list,
' skipping the list entry with the same Index and counting the edited object once.
' Define.Validater is shared, so its error fields, including ErrorItem_TCPIP_GENERAL_IPSEC set by
' the PFS check, must be read right after a failed call, before the next validation overwrites
' them.
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace Utility

Partial Public Class CAdmin

    '-------------------------------------------------------------------------------
    '機能：IPPプロトコルのSSL設定リスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetIppSslSettingList(ByVal objDevice As DataObjectV719.CDevice) As ArrayList
        ' objDevice is accepted but not read, so all three modes are offered for every device. The
        ' stored values "Off", "SslOnly" and "SslBoth" are the same strings used by the WebDAV and
        ' SMTP-receive SSL lists; only the resource keys for display text differ.
        Dim List As New ArrayList()
        List.Add(New v2.Library.Combo.CComboBoxListItem(
            "Off", Library.CResource.GetResource("Ipp_SSL_None", "", "")))
        List.Add(New v2.Library.Combo.CComboBoxListItem(
            "SslOnly", Library.CResource.GetResource("Ipp_SSL_Only", "", "")))
        List.Add(New v2.Library.Combo.CComboBoxListItem(
            "SslBoth", Library.CResource.GetResource("Ipp_SSL_Both", "", "")))

        Return List
    End Function

    '-------------------------------------------------------------------------------
    '機能：HTTP版数設定リスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetHTTPVersionSettingList(ByVal objDevice As DataObjectV719.CDevice) As ArrayList
        ' objDevice is not read here either, so both HTTP version choices are always offered, with
        ' HttpV1 first.
        Dim List As New ArrayList()

        List.Add(New v2.Library.Combo.CComboBoxListItem(
        "HttpV1", Library.CResource.GetResource("HTTP_VERSION_SETTING_V1", "", "")))

        List.Add(New v2.Library.Combo.CComboBoxListItem(
        "HttpV2n1", Library.CResource.GetResource("HTTP_VERSION_SETTING_V2N1", "", "")))

        Return List
    End Function

    '-------------------------------------------------------------------------------
    '機能：WebDAVサーバー設定のSSL設定リスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetWebDavSslItemList() As ArrayList
        ' Same three SSL values as the IPP list, but display text comes from WebDAV-specific
        ' resource keys, so the two screens can be worded separately without changing the stored
        ' values.
        Dim List As New ArrayList()
        List.Add(New v2.Library.Combo.CComboBoxListItem(
            "Off", Library.CResource.GetResource("WebDavServerSetting_SSL_None", "", "")))
        List.Add(New v2.Library.Combo.CComboBoxListItem(
            "SslOnly", Library.CResource.GetResource("WebDavServerSetting_SSL_Only", "", "")))
        List.Add(New v2.Library.Combo.CComboBoxListItem(
            "SslBoth", Library.CResource.GetResource("WebDavServerSetting_SSL_Both", "", "")))

        Return List
    End Function

    '-------------------------------------------------------------------------------
    '機能：署名リスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetSmimeSignatureItemList() As ArrayList

        ' The three values are the stored signature modes. As with every list here, a new
        ' ArrayList is built on each call, so a caller may add or remove entries without affecting
        ' later calls.
        Dim List As New ArrayList

        '署名しない
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
            "NotSign", Library.CResource.GetResource("SmimeSignature_NotSign", "", "")))
        '署名する
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
            "Sign", Library.CResource.GetResource("SmimeSignature_Sign", "", "")))
        '送信時選択
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
            "SelectWhenSending", Library.CResource.GetResource("SmimeSignature_SelectWhenSending", "", "")))

        Return List

    End Function

    '-------------------------------------------------------------------------------
    '機能：署名方法リスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetSmimeSignatureMethodItemList(ByVal objDevice As DataObjectV719.CDevice) As ArrayList

        ' SHA-1 depends on the Boolean IsFipsModeEnable. When it is True, the list holds only
        ' "Sha256". When it is False, it holds "Sha1" then "Sha256". Display text here is a
        ' literal string, not a resource lookup.
        Dim List As New ArrayList

        'SHA-1
        If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable = False Then
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "Sha1", "SHA-1"))
        End If

        'SHA-256
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
            "Sha256", "SHA-256"))

        Return List

    End Function

    '-------------------------------------------------------------------------------
    '機能：暗号化方法リスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetSmimeEncryptionItemList(ByVal objDevice As DataObjectV719.CDevice) As ArrayList

        ' The restricted branch is chosen when SecurityLevel is exactly "High" or the string
        ' property FipsModeEnable is exactly "On". This is a case-sensitive string comparison, and
        ' it reads a different property from the Boolean IsFipsModeEnable used for the signature
        ' method list. Example: SecurityLevel "High" with FipsModeEnable "Off" gives 4 items, 3DES
        ' through AES_256. SecurityLevel "Normal" with FipsModeEnable "Off" gives 8 items. In that
        ' longer list, RC2_40, RC2_64, RC2_128 and DES come before the same four entries in the
        ' same order.
        Dim List As New ArrayList

        If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel = "High" _
            OrElse objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.FipsModeEnable = "On" Then
            '3DES
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "3DES", Library.CResource.GetResource("SmimeEncryption_Item3DES", "", "")))

            'AES_128
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "AES_128", Library.CResource.GetResource("SmimeEncryption_AES_128", "", "")))

            'AES_192
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "AES_192", Library.CResource.GetResource("SmimeEncryption_AES_192", "", "")))

            'AES_256
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "AES_256", Library.CResource.GetResource("SmimeEncryption_AES_256", "", "")))

        Else
            'RC2_40
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "RC2_40", Library.CResource.GetResource("SmimeEncryption_RC2_40", "", "")))

            'RC2_64
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "RC2_64", Library.CResource.GetResource("SmimeEncryption_RC2_64", "", "")))

            'RC2_128
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "RC2_128", Library.CResource.GetResource("SmimeEncryption_RC2_128", "", "")))

            'DES
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "DES", Library.CResource.GetResource("SmimeEncryption_DES", "", "")))

            '3DES
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "3DES", Library.CResource.GetResource("SmimeEncryption_Item3DES", "", "")))

            'AES_128
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "AES_128", Library.CResource.GetResource("SmimeEncryption_AES_128", "", "")))

            'AES_192
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "AES_192", Library.CResource.GetResource("SmimeEncryption_AES_192", "", "")))

            'AES_256
            List.Add(New v2.Library.Combo.CComboBoxListItem( _
                "AES_256", Library.CResource.GetResource("SmimeEncryption_AES_256", "", "")))
        End If

        ' Every path returns a non-empty list: four entries in the restricted case and eight
        ' otherwise.
        Return List

    End Function

    '-------------------------------------------------------------------------------
    '機能：メール受信(SMTP)SSLタイプ設定リスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetMailRcvSmtpSslTypeItemList() As ArrayList
        ' Uses the same "Off", "SslOnly" and "SslBoth" value set as the other SSL lists, with
        ' display keys specific to SMTP receive.
        Dim List As New ArrayList()
        List.Add(New v2.Library.Combo.CComboBoxListItem(
                 "Off", Library.CResource.GetResource("MailReceiveSmtp_SslTypeOff", "", "")))
        List.Add(New v2.Library.Combo.CComboBoxListItem(
            "SslOnly", Library.CResource.GetResource("MailReceiveSmtp_SslTypeSslOnly", "", "")))
        List.Add(New v2.Library.Combo.CComboBoxListItem(
            "SslBoth", Library.CResource.GetResource("MailReceiveSmtp_SslTypeSslBoth", "", "")))

        Return List
    End Function

    '-------------------------------------------------------------------------------
    '機能：メール受信(SMTP)認証タイプ設定リスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetMailRcvSmtpAuthTypeItemList() As ArrayList
        ' Only two authentication choices exist. "SmtpAuthentication" is the stored value for the
        ' enabled case, and its resource key is shortened to MailReceiveSmtp_SmtpAuth.
        Dim List As New ArrayList()
        List.Add(New v2.Library.Combo.CComboBoxListItem(
                 "Off", Library.CResource.GetResource("MailReceiveSmtp_AuthTypeOff", "", "")))
        List.Add(New v2.Library.Combo.CComboBoxListItem(
            "SmtpAuthentication", Library.CResource.GetResource("MailReceiveSmtp_SmtpAuth", "", "")))
        Return List
    End Function

    '-------------------------------------------------------------------------------
    '機能：SMTP認証情報チェック処理
    '-------------------------------------------------------------------------------
    Public Shared Function SmtpAuthValidator(ByVal objMailReceiveSmtpAuthSetting As Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting, _
                                         ByRef strErrorResource As String) As Boolean
        ' The out parameter is cleared first, so a True result always leaves an empty string.
        ' Callers should test the Boolean result, not the string.
        strErrorResource = ""

        ' On failure, the shared pattern value is copied to a local and passed to ToResource with
        ' the shared ErrorStatus. The local is then written back to
        ' Define.Validater.ErrorFormatPatternValue, so whatever the local holds after ToResource,
        ' including any change made through a ByRef parameter, is what callers see next.
        If Define.Validater.Execute(objMailReceiveSmtpAuthSetting) = False Then
            Dim pattern As String = Define.Validater.ErrorFormatPatternValue
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
            Define.Validater.ErrorFormatPatternValue = pattern
            Return False
        End If

        Return True

    End Function

    '-------------------------------------------------------------------------------
    '機能：SMTPドメイン情報チェック処理
    '-------------------------------------------------------------------------------
    Public Shared Function SmtpDomainInfoValidator(ByVal objMailReceiveSmtpDomainInfo As Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo, _
                                         ByRef strErrorResource As String) As Boolean
        ' Same flow as SmtpAuthValidator: the shared validator's verdict is turned into a resource
        ' key, and no extra checks are made on the domain information.
        strErrorResource = ""

        If Define.Validater.Execute(objMailReceiveSmtpDomainInfo) = False Then
            Dim pattern As String = Define.Validater.ErrorFormatPatternValue
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
            Define.Validater.ErrorFormatPatternValue = pattern
            Return False
        End If

        Return True
    End Function

    '-------------------------------------------------------------------------------
    '機能：IKE情報チェック処理
    '-------------------------------------------------------------------------------
    Public Shared Function IkeValidator(ByVal objIkeInfo As Device.AdminSetting.Network.Parameter.CIkeInfo, _
                                        ByRef strErrorResource As String) As Boolean
        strErrorResource = ""
        ' Only the shared validator's rules are applied to the IKE information. No cross-field or
        ' list checks are made here.
        If Define.Validater.Execute(objIkeInfo) = False Then
            Dim pattern As String = Define.Validater.ErrorFormatPatternValue
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
            Define.Validater.ErrorFormatPatternValue = pattern
            Return False
        End If

        Return True
    End Function

    '-------------------------------------------------------------------------------
    '機能：IPsec-SA情報チェック処理
    '-------------------------------------------------------------------------------
    Public Shared Function IpsecSaValidator(ByVal objIpsecSaInfo As Device.AdminSetting.Network.Parameter.CIpsecSaInfo, _
         ByVal objIpsecSaInfoList As Device.AdminSetting.Network.Parameter.CIpsecSaInfoList, _
         ByRef strErrorResource As String) As Boolean
        ' The row is first checked on its own through the shared validator. The list check runs
        ' only if that passes, so a row-level error always takes priority over the duplicate
        ' error.
        strErrorResource = ""

        If Define.Validater.Execute(objIpsecSaInfo) = False Then
            Dim pattern As String = Define.Validater.ErrorFormatPatternValue
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
            Define.Validater.ErrorFormatPatternValue = pattern
            Return False
        End If

        ' Counts rows whose SecurityProtocol is "Esp_Ah". Entries in the list with the same
        ' numeric Index as the edited row are skipped, so the stored copy of that row is replaced
        ' by the incoming one rather than counted twice.
        Dim Count As Integer = 0
        For Each objItem As Device.AdminSetting.Network.Parameter.CIpsecSaInfo In objIpsecSaInfoList
            If Convert.ToInt32(objItem.Index) <> Convert.ToInt32(objIpsecSaInfo.Index) Then
                If objItem.SecurityProtocol = "Esp_Ah" Then
                    Count = Count + 1
                End If
            End If
        Next

        ' The edited row is added to the count only if it uses Esp_Ah, so a row switching away
        ' from Esp_Ah never fails this check.
        If objIpsecSaInfo.SecurityProtocol = "Esp_Ah" Then
            Count = Count + 1
        End If

        ' At most one row may use Esp_Ah. Example: rows 1 to 3 where only row 2 is Esp_Ah. Setting
        ' row 3 to Esp_Ah gives 1 + 1 = 2 and fails with ValidateError_Duplicate. Re-saving row 2
        ' as Esp_Ah skips its old copy and gives 1, which passes.
        If Count > 1 Then
            strErrorResource = "ValidateError_Duplicate"
            Return False
        End If

        Return True
    End Function

#Region "PfsInfoValidator メソッド"

    ''' <summary>
    ''' Pfsチェック
    ''' </summary>
    Public Shared Function PfsInfoValidator(ByVal objPfsInfo As Device.AdminSetting.Network.Parameter.CPfsInfo, _
                                        ByVal objPfsInfoList As Device.AdminSetting.Network.Parameter.CPfsInfoList, _
                                        ByRef strErrorResource As String, _
                                        ByVal IsIpsecEnable As Boolean) As Boolean

        ' intCount is reused in turn as the empty-row counter, the array fill position and the
        ' loop index of the address comparison.
        Dim intCount As Integer, aryPfsInfo() As String
        Dim strTmp As String, strList As String

        ' The single-row validator runs first. The PFS rules below are reached only when the row
        ' passes it, and each failing rule returns at once.
        strErrorResource = ""
        If Define.Validater.Execute(objPfsInfo) = False Then
            Dim pattern As String = Define.Validater.ErrorFormatPatternValue
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
            Define.Validater.ErrorFormatPatternValue = pattern
            Return False
        End If

        ' With PFS on, a row needs a non-empty Address, a non-empty PreSharedKey and a CapsuleMode
        ' other than "Off". In VB, a Nothing string compares equal to "", so Nothing counts as
        ' empty. ErrorItem_TCPIP_GENERAL_IPSEC points at the first missing field, checked in the
        ' order Address, PreSharedKey, CapsuleMode.
        If objPfsInfo.IsPerfectForwardSecrecy = True Then       'P.F.Sが有効の場合
            If objPfsInfo.Address = "" Or objPfsInfo.PreSharedKey = "" _
                Or objPfsInfo.CapsuleMode = "Off" Then
                strErrorResource = "ValidateError_UnselectBool"
                If objPfsInfo.Address = "" Then
                    Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC _
                        = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                ElseIf objPfsInfo.PreSharedKey = "" Then
                    Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC _
                        = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey
                ElseIf objPfsInfo.CapsuleMode = "Off" Then
                    Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC _
                        = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
                End If
                Return (False)
            End If
        Else                                                   'P.F.Sが無効の場合
            ' With PFS off, a row that is entirely blank (empty Address, empty PreSharedKey and
            ' CapsuleMode "Off") is accepted as unused. A partly filled row fails instead.
            ' Example: Address set, PreSharedKey empty and CapsuleMode "Off" fails with the error
            ' item set to PreSharedKey.
            If objPfsInfo.Address = "" Or objPfsInfo.PreSharedKey = "" _
                Or objPfsInfo.CapsuleMode = "Off" Then
                If Not (objPfsInfo.Address = "" And objPfsInfo.PreSharedKey = "" _
                    And objPfsInfo.CapsuleMode = "Off") Then
                    strErrorResource = "ValidateError_UnselectBool"
                    If objPfsInfo.Address = "" Then
                        Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC _
                            = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                    ElseIf objPfsInfo.PreSharedKey = "" Then
                        Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC _
                            = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey
                    ElseIf objPfsInfo.CapsuleMode = "Off" Then
                        Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC _
                            = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
                    End If
                    Return (False)
                End If
            End If
        End If
        '------------------------------------------------------------------------------------
        'P.F.Sの全行無効チェック
        '------------------------------------------------------------------------------------
        If IsIpsecEnable = True Then
            ' When IPsec is enabled, at least one row must be filled. This counts blank rows among
            ' the other entries, with the edited row's stored copy skipped by Index, then adds the
            ' edited row itself.
            intCount = 0
            For Each objItem As Device.AdminSetting.Network.Parameter.CPfsInfo In objPfsInfoList
                If Convert.ToInt32(objItem.Index) <> Convert.ToInt32(objPfsInfo.Index) Then
                    If objItem.Address = "" And objItem.PreSharedKey = "" _
                    And objItem.CapsuleMode = "Off" Then
                        intCount = intCount + 1
                    End If
                End If
            Next

            If objPfsInfo.Address = "" And objPfsInfo.PreSharedKey = "" _
            And objPfsInfo.CapsuleMode = "Off" Then
                intCount = intCount + 1
            End If

            ' If every row is blank, the check fails. Example: three rows where the two others are
            ' blank and the edited row is also blank gives 2 + 1 = 3, which equals Count. This
            ' error path sets no ErrorItem_TCPIP_GENERAL_IPSEC value.
            If intCount = objPfsInfoList.Count Then
                strErrorResource = "ValidateError_UnselectBool"
                Return (False)
            End If
        End If
        '------------------------------------------------------------------------------------
        'P.F.Sリストのアドレス重複チェック
        '------------------------------------------------------------------------------------
        intCount = 0
        ' The array starts with zero length, so GetUpperBound(0) is -1 and the comparison loop
        ' runs no iterations when no other rows exist.
        aryPfsInfo = New String() {}
        strTmp = "" : strList = ""
        ' The duplicate check is skipped for a blank Address. A blank address in another row can
        ' never match, because the edited address is non-empty.
        If objPfsInfo.Address <> "" Then
            For Each objItem As Device.AdminSetting.Network.Parameter.CPfsInfo In objPfsInfoList
                If Convert.ToInt32(objItem.Index) <> Convert.ToInt32(objPfsInfo.Index) Then
                    ' The array grows by one element per other row, copying its Address in list
                    ' order, with the edited row's stored copy excluded by Index.
                    ReDim Preserve aryPfsInfo(intCount)
                    aryPfsInfo(intCount) = objItem.Address
                    intCount = intCount + 1
                End If
            Next
            strTmp = objPfsInfo.Address
            ' An address goes through convertIPV6String only when "::" occurs after its first
            ' character. A value starting with "::" has IndexOf 0 and is compared as written.
            If 0 < objPfsInfo.Address.IndexOf("::") Then
                strTmp = convertIPV6String(strTmp)
            End If
            For intCount = 0 To aryPfsInfo.GetUpperBound(0)
                strList = aryPfsInfo(intCount)
                If 0 < aryPfsInfo(intCount).IndexOf("::") Then
                    strList = convertIPV6String(strList)
                End If
                ' Addresses are compared as exact, case-sensitive strings after the optional
                ' conversion. The first match fails the check with the error item pointing at the
                ' Address field.
                If strTmp = strList Then
                    strErrorResource = "ValidateError_Duplicate"
                    Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                    Return (False)
                End If
            Next
        End If

        Return (True)
    End Function
#End Region

    ''' <summary>
    ''' 送信元情報チェック
    ''' </summary>
    Public Shared Function FaxSenderInfoValidator(ByVal objFaxSenderInfo As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo, _
                                        ByRef strErrorResource As String) As Boolean
        ' The sender information gets only the shared validator's rules, and its error is turned
        ' into a resource key in the same way as the other single-object validators.
        strErrorResource = ""
        If Define.Validater.Execute(objFaxSenderInfo) = False Then
            Dim pattern As String = Define.Validater.ErrorFormatPatternValue
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
            Define.Validater.ErrorFormatPatternValue = pattern
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 回線情報チェック
    ''' </summary>
    Public Shared Function LineValidator(ByVal objLine As Device.AdminSetting.Permanent.Parameter.CLine, _
                                        ByRef strErrorResource As String) As Boolean
        ' Same single-object flow as the sender check: the out string is cleared, the validator
        ' runs, and on failure the status and pattern become a resource key.
        strErrorResource = ""
        If Define.Validater.Execute(objLine) = False Then
            Dim pattern As String = Define.Validater.ErrorFormatPatternValue
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
            Define.Validater.ErrorFormatPatternValue = pattern
            Return False
        End If

        Return True
    End Function

    '-------------------------------------------------------------------------------
    '機能：IPsecディフィー・へルマンのグループリスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetIpsecDiffieHellmanGroupItemList() As ArrayList

        Dim List As ArrayList

        ' Offers exactly two Diffie-Hellman choices, with values "Group1" and "Group2".
        List = New ArrayList()

        'Group1
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "Group1", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup1", "", "")))

        'Group2
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "Group2", Library.CResource.GetResource("Ipsec_DiffieHellmanGroup2", "", "")))

        Return (List)

    End Function

    '-------------------------------------------------------------------------------
    '機能：IKE暗号化アルゴリズムリスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetIkeEncryptionAlgorithmItemList() As ArrayList

        Dim List As ArrayList

        ' "Off" comes first, so it is the first entry shown. The stored values use an underscore
        ' ("Des_Cbc", "3Des_Cbc"), while the resource keys do not.
        List = New ArrayList()

        'Off
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "Off", Library.CResource.GetResource("Ike_EncryptionAlgorithm_Off", "", "")))

        'DesCbc
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "Des_Cbc", Library.CResource.GetResource("Ike_EncryptionAlgorithm_DesCbc", "", "")))

        '3DesCbc
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "3Des_Cbc", Library.CResource.GetResource("Ike_EncryptionAlgorithm_3DesCbc", "", "")))

        Return (List)

    End Function

    '-------------------------------------------------------------------------------
    '機能：IKE認証アルゴリズムリスト取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetIkeAuthenticationAlgorithmItemList() As ArrayList

        Dim List As ArrayList

        ' Three choices with values "Off", "Md5" and "Sha1". Note this "Sha1" is shown with
        ' resource text, while the S/MIME method list uses a literal label.
        List = New ArrayList()

        'Off
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "Off", Library.CResource.GetResource("Ike_AuthenticationAlgorithm_Off", "", "")))

        'Md5
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "Md5", Library.CResource.GetResource("Ike_AuthenticationAlgorithm_Md5", "", "")))

        'Sha1
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "Sha1", Library.CResource.GetResource("Ike_AuthenticationAlgorithm_Sha1", "", "")))

        Return (List)

    End Function

    '-------------------------------------------------------------------------------
    '機能：IKE AlgorithmリストItem取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetIkeAlgorithmItemList() As ArrayList

        Dim List As ArrayList

        ' A plain two-state list. Its "Off" display key, Ike_Algorithm_Off, is shared with the
        ' AES-CBC key list, so changing that resource changes both.
        List = New ArrayList()

        'Off
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "Off", Library.CResource.GetResource("Ike_Algorithm_Off", "", "")))

        'On
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "On", Library.CResource.GetResource("Ike_Algorithm_On", "", "")))

        Return (List)

    End Function

    '-------------------------------------------------------------------------------
    '機能：IKE AES_CBC_KEY設定リストItem取得
    '-------------------------------------------------------------------------------
    Public Shared Function GetIkeAlgorithmItemList_AesCbcKey() As ArrayList

        Dim List As ArrayList

        ' The key-size values are strings such as "128" and "128_192", not numbers, so callers
        ' must compare them as text. The order runs from "Off", through single sizes and size
        ' pairs, to "All".
        List = New ArrayList()

        'Off
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "Off", Library.CResource.GetResource("Ike_Algorithm_Off", "", "")))

        '128
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "128", Library.CResource.GetResource("Ike_Algorithm_128", "", "")))

        '192
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "192", Library.CResource.GetResource("Ike_Algorithm_192", "", "")))

        '256
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "256", Library.CResource.GetResource("Ike_Algorithm_256", "", "")))

        '128_192
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "128_192", Library.CResource.GetResource("Ike_Algorithm_128_192", "", "")))

        '192_256
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "192_256", Library.CResource.GetResource("Ike_Algorithm_192_256", "", "")))

        'All
        List.Add(New v2.Library.Combo.CComboBoxListItem( _
        "All", Library.CResource.GetResource("Ike_Algorithm_All", "", "")))

        Return (List)

    End Function

End Class
End Namespace
