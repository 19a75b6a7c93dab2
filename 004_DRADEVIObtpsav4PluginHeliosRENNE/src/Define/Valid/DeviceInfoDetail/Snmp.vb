' Validates one SNMP settings object against a definition object and reports whether every checked
' field passed. Each field goes through chkDefineItem paired with its definition entry; a failure
' is recorded with setErrorItem under a Fixed.SNMP key. For list entries, ErrorArrayPoint is set
' to the entry's index first. The community list and the user list are checked entry by entry only
' after their sizes match the definition. Which name and password fields are checked depends on
' the enable flags, the access type and the configured security levels. Callers get a Boolean,
' with the details left in ErrorLists.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DefObjects = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports Fixed = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' All state used here comes from CommonCheck, since the only method is Shared and reaches
    ''' ErrorLists, ErrorArrayPoint and ErrorStatus without an instance.
    ''' </summary>
    Public Class Snmp : Inherits CommonCheck
        ''' <summary>
        ''' Returns True only if no check recorded an error during this call. IsSecurityLevelHigh
        ''' adds one extra rule, at the write-community permission check.
        ''' </summary>
        Public Shared Function Valids(objCheckObject As CSnmp,
                                      objDefObject As DefObjects.CSnmp,
                                      IsSecurityLevelHigh As Boolean) As Boolean
            ' Clearing first makes the final count reflect only this call, so results from an
            ' earlier validation cannot leak into this one.
            ErrorLists.Clear()

            ' Enable is always checked, but the two version switches and the high-security rule
            ' below run only when the settings report SNMP as enabled.
            If False = chkDefineItem(objCheckObject.Enable, objDefObject.Enable) Then setErrorItem(Fixed.SNMP.Enable)

            If objCheckObject.IsEnable = True Then
                If False = chkDefineItem(objCheckObject.EnableSnmpV1V2, objDefObject.EnableSnmpV1V2) Then setErrorItem(Fixed.SNMP.EnableSnmpV1V2)
                If False = chkDefineItem(objCheckObject.EnableSnmpV3, objDefObject.EnableSnmpV3) Then setErrorItem(Fixed.SNMP.EnableSnmpV3)
                ' This records an error whenever the high security level is on and write community
                ' permission is allowed, with no definition comparison at all. The extra True
                ' argument goes to setErrorItem as it stands.
                If IsSecurityLevelHigh And objCheckObject.IsWriteCommunityPermission Then setErrorItem(Fixed.SNMP.WriteCommunityPermission, True)
            End If

            ' The port, the write permission and the community list below are checked whether or
            ' not SNMP is enabled.
            If False = chkDefineItem(objCheckObject.UdpPortNo, objDefObject.UdpPortNo) Then _
                setErrorItem(Fixed.SNMP.UdpPortNo)
            If False = chkDefineItem(objCheckObject.WriteCommunityPermission, objDefObject.WriteCommunityPermission) Then setErrorItem(Fixed.SNMP.WriteCommunityPermission)
            ' A missing community list is validated as a size of "0" against the definition's
            ' ArraySize, so an absent list and an empty one are judged alike.
            If Nothing Is objCheckObject.CommunityList Then
                If False = chkDefineItem("0", objDefObject.CommunityList.ArraySize) Then setErrorItem(Fixed.SNMP.CommunityList_ArraySize)
            Else
                ' The count is compared as text; for example, three communities are checked as
                ' "3". If the size fails, no entry is inspected, so at most one error comes from
                ' this list.
                If False = chkDefineItem(objCheckObject.CommunityList.Count().ToString,
                                         objDefObject.CommunityList.ArraySize) Then
                    setErrorItem(Fixed.SNMP.CommunityList_ArraySize)
                Else
                    For iLoop As Integer = 0 To objCheckObject.CommunityList.Count - 1
                        ' Index is checked for every entry, and ErrorArrayPoint tells which entry
                        ' failed.
                        If False = chkDefineItem(objCheckObject.CommunityList(iLoop).Index,
                                                 objDefObject.CommunityList.Community.Index) Then
                            ErrorArrayPoint = iLoop
                            setErrorItem(Fixed.SNMP.CommunityList_Community_Index)
                        End If
                        ' CommunityName is validated only for ReadOnly entries, or for ReadWrite
                        ' entries while write permission is on. For example, a ReadWrite entry
                        ' with IsWriteCommunityPermission False skips the name check, though its
                        ' AccessRight is still checked below.
                        If objCheckObject.CommunityList(iLoop).AccessRight = "ReadOnly" _
                        OrElse (objCheckObject.CommunityList(iLoop).AccessRight = "ReadWrite" _
                            AndAlso objCheckObject.IsWriteCommunityPermission = True) Then
                            If False = chkDefineItem(objCheckObject.CommunityList(iLoop).CommunityName,
                                                     objDefObject.CommunityList.Community.CommunityName) Then
                                ErrorArrayPoint = iLoop
                                setErrorItem(Fixed.SNMP.CommunityList_Community_CommunityName)
                            End If
                        End If
                        ' AccessRight is checked for every entry, including values that matched
                        ' neither branch above.
                        If False = chkDefineItem(objCheckObject.CommunityList(iLoop).AccessRight,
                                                 objDefObject.CommunityList.Community.AccessRight) Then
                            ErrorArrayPoint = iLoop
                            setErrorItem(Fixed.SNMP.CommunityList_Community_AccessRight)
                        End If
                    Next
                End If
            End If

            ' These SNMPv3 fields are always checked, independent of the enable flags above.
            If False = chkDefineItem(objCheckObject.EnableDiscoveryUser, objDefObject.EnableDiscoveryUser) Then setErrorItem(Fixed.SNMP.EnableDiscoveryUser)
            If False = chkDefineItem(objCheckObject.ReadUserSecurityLevel, objDefObject.ReadUserSecurityLevel) Then setErrorItem(Fixed.SNMP.ReadUserSecurityLevel)
            If False = chkDefineItem(objCheckObject.WriteUserSecurityLevel, objDefObject.WriteUserSecurityLevel) Then setErrorItem(Fixed.SNMP.WriteUserSecurityLevel)
            If False = chkDefineItem(objCheckObject.Snmpv3AuthType, objDefObject.Snmpv3AuthType) Then setErrorItem(Fixed.SNMP.Snmpv3AuthType)
            If False = chkDefineItem(objCheckObject.Snmpv3Encryption, objDefObject.Snmpv3Encryption) Then setErrorItem(Fixed.SNMP.Snmpv3Encryption)
            If False = chkDefineItem(objCheckObject.ContextName, objDefObject.ContextName) Then setErrorItem(Fixed.SNMP.ContextName)
            ' The user list follows the same pattern as the community list: a missing list counts
            ' as "0", and entries are checked only when the size matches.
            If Nothing Is objCheckObject.UserList Then
                If False = chkDefineItem("0", objDefObject.UserList.ArraySize) Then setErrorItem(Fixed.SNMP.UserList_ArraySize)
            Else
                If False = chkDefineItem(objCheckObject.UserList.Count().ToString,
                                         objDefObject.UserList.ArraySize) Then
                    setErrorItem(Fixed.SNMP.UserList_ArraySize)
                Else
                    For iLoop As Integer = 0 To objCheckObject.UserList.Count - 1
                        ' The checks depend on the access type text. An AccessType outside these
                        ' three cases skips every name and password check, but the AccessType
                        ' check after this Select still catches it if the definition rejects it.
                        Select Case objCheckObject.UserList(iLoop).AccessType
                            Case "Discovery"
                                ' A Discovery user's name is checked only while the discovery user
                                ' is enabled. No password field is checked for this type.
                                If objCheckObject.IsEnableDiscoveryUser AndAlso
                                    False = chkDefineItem(objCheckObject.UserList(iLoop).UserName, objDefObject.UserList.User.UserName) Then
                                    ErrorArrayPoint = iLoop
                                    setErrorItem(Fixed.SNMP.UserList_User_UserName)
                                End If
                            Case "ReadOnly"
                                If False = chkDefineItem(objCheckObject.UserList(iLoop).UserName,
                                                                 objDefObject.UserList.User.UserName) Then
                                    ErrorArrayPoint = iLoop
                                    setErrorItem(Fixed.SNMP.UserList_User_UserName)
                                End If
                                ' For ReadOnly users, the level that applies is
                                ' ReadUserSecurityLevel. The auth password is checked only when
                                ' the entry has one and that level is AuthPassword or
                                ' AuthPrivPassword.
                                If objCheckObject.UserList(iLoop).IsEnableAuthPassword = True Then
                                    'パスワード欄はパスワードなしの場合、エラーとしない
                                    Select Case objCheckObject.ReadUserSecurityLevel
                                        Case "AuthPassword", "AuthPrivPassword"
                                            If False = chkDefineItem(objCheckObject.UserList(iLoop).AuthPassword,
                                                                     objDefObject.UserList.User.AuthPassword) Then
                                                ErrorArrayPoint = iLoop
                                                setErrorItem(Fixed.SNMP.UserList_User_AuthPassword)
                                            End If
                                    End Select
                                End If
                                ' The privacy password needs the AuthPrivPassword level. For
                                ' example, a ReadOnly user with level "AuthPassword" and both
                                ' password flags on gets its auth password checked, but not its
                                ' privacy password.
                                If objCheckObject.UserList(iLoop).IsEnablePrivacyPassword = True AndAlso
                                    objCheckObject.ReadUserSecurityLevel = "AuthPrivPassword" Then
                                    'パスワード欄はパスワードなしの場合、エラーとしない
                                    If False = chkDefineItem(objCheckObject.UserList(iLoop).PrivacyPassword,
                                                             objDefObject.UserList.User.PrivacyPassword) Then
                                        ErrorArrayPoint = iLoop
                                        setErrorItem(Fixed.SNMP.UserList_User_PrivacyPassword)
                                    End If
                                End If
                            ' ReadWrite users are governed by WriteUserSecurityLevel. Besides the
                            ' new password, they also have the current and re-entered values
                            ' checked.
                            Case "ReadWrite"
                                If False = chkDefineItem(objCheckObject.UserList(iLoop).UserName,
                                                                 objDefObject.UserList.User.UserName) Then
                                    ErrorArrayPoint = iLoop
                                    setErrorItem(Fixed.SNMP.UserList_User_UserName)
                                End If
                                If objCheckObject.UserList(iLoop).IsEnableAuthPassword = True Then
                                    'パスワード欄はパスワードなしの場合、エラーとしない
                                    Select Case objCheckObject.WriteUserSecurityLevel
                                        Case "AuthPassword", "AuthPrivPassword"
                                            If False = chkDefineItem(objCheckObject.UserList(iLoop).AuthPassword,
                                                                     objDefObject.UserList.User.AuthPassword) Then
                                                ErrorArrayPoint = iLoop
                                                setErrorItem(Fixed.SNMP.UserList_User_AuthPassword)
                                            End If
                                            ' The current and re-entered values are judged by the
                                            ' same AuthPassword definition as the new value, but
                                            ' are reported under their own keys.
                                            If False = chkDefineItem(objCheckObject.UserList(iLoop).CurrentAuthPassword,
                                                                     objDefObject.UserList.User.AuthPassword) Then
                                                ErrorArrayPoint = iLoop
                                                setErrorItem(Fixed.SNMP.UserList_User_AuthPasswordOld)
                                            End If
                                            If False = chkDefineItem(objCheckObject.UserList(iLoop).AuthPasswordRe,
                                                                     objDefObject.UserList.User.AuthPassword) Then
                                                ErrorArrayPoint = iLoop
                                                setErrorItem(Fixed.SNMP.UserList_User_AuthPasswordRe)
                                            End If

                                            'パスワードの比較チェックを追加
                                            If Not objCheckObject.UserList(iLoop).AuthPassword.Equals(objCheckObject.UserList(iLoop).AuthPasswordRe) Then
                                                ' The new and re-entered auth passwords are compared
                                                ' exactly, using String.Equals, which is ordinal and
                                                ' case-sensitive. A mismatch is recorded even when
                                                ' both values passed the definition checks above.
                                                ErrorArrayPoint = iLoop
                                                ' ErrorStatus is assigned before setErrorItem, just
                                                ' as ErrorArrayPoint is. The mismatch uses the same
                                                ' key as the auth password definition check, but
                                                ' with CheckPassword status.
                                                ErrorStatus = ERR_STATUS.CheckPassword
                                                setErrorItem(Fixed.SNMP.UserList_User_AuthPassword)
                                            End If
                                    End Select
                                End If
                                ' The privacy fields of a ReadWrite user are checked only under
                                ' the AuthPrivPassword write level, mirroring the auth block
                                ' above.
                                If objCheckObject.UserList(iLoop).IsEnablePrivacyPassword = True AndAlso
                                    objCheckObject.WriteUserSecurityLevel = "AuthPrivPassword" Then
                                    'パスワード欄はパスワードなしの場合、エラーとしない
                                    If False = chkDefineItem(objCheckObject.UserList(iLoop).PrivacyPassword,
                                                             objDefObject.UserList.User.PrivacyPassword) Then
                                        ErrorArrayPoint = iLoop
                                        setErrorItem(Fixed.SNMP.UserList_User_PrivacyPassword)
                                    End If
                                    ' The current and re-entered privacy values share the
                                    ' PrivacyPassword definition but have their own error keys.
                                    If False = chkDefineItem(objCheckObject.UserList(iLoop).CurrentPrivacyPassword,
                                                             objDefObject.UserList.User.PrivacyPassword) Then
                                        ErrorArrayPoint = iLoop
                                        setErrorItem(Fixed.SNMP.UserList_User_PrivacyPasswordOld)
                                    End If
                                    If False = chkDefineItem(objCheckObject.UserList(iLoop).PrivacyPasswordRe,
                                                             objDefObject.UserList.User.PrivacyPassword) Then
                                        ErrorArrayPoint = iLoop
                                        setErrorItem(Fixed.SNMP.UserList_User_PrivacyPasswordRe)
                                    End If

                                    'パスワードの比較チェックを追加
                                    If Not objCheckObject.UserList(iLoop).PrivacyPassword.Equals(objCheckObject.UserList(iLoop).PrivacyPasswordRe) Then
                                        ErrorArrayPoint = iLoop
                                        ErrorStatus = ERR_STATUS.CheckPassword
                                        setErrorItem(Fixed.SNMP.UserList_User_PrivacyPassword)
                                    End If
                                End If
                        End Select
                        ' AccessType is checked for every user, whichever case ran above.
                        If False = chkDefineItem(objCheckObject.UserList(iLoop).AccessType,
                                                 objDefObject.UserList.User.AccessType) Then
                            ErrorArrayPoint = iLoop
                            setErrorItem(Fixed.SNMP.UserList_User_AccessType)
                        End If
                    Next
                End If
            End If
            ' Every recorded error, from any section, makes the result False. Callers read
            ' ErrorLists for which fields failed.
            If 0 < ErrorLists.Count Then Return False
            Return True
        End Function
    End Class
End Namespace
