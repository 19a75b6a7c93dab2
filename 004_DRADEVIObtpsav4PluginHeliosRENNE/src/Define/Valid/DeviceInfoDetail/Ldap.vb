' Checks an LDAP configuration from the device data model against a definition object that holds
' the expected rule for each field. Failures are recorded and checking continues, so one call can
' report many errors. The checks run in this order: the top-level flags, then each server's
' fields, then its nested verification and search-condition settings, then its authentication
' users. The server list and each user list are first compared by count with the defined array
' size. Results go into the shared Validater state: ErrorLists is cleared on entry and its count
' decides the result, and ErrorArrayPoint and ErrorStatus are set just before each setErrorItem
' call that depends on them.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' Stateless holder for one shared entry point; the per-field comparison and error recording
    ''' come from the inherited CommonCheck helpers chkDefineItem and setErrorItem.
    ''' </summary>
    Public Class Ldap
        Inherits Valid.Check.CommonCheck
        ''' <summary>
        ''' objCheckObject carries the values to check and objDefObject the matching rules; returns
        ''' True only when ErrorLists is empty after every applicable check has run.
        ''' </summary>
        Public Shared Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CLdap, ByVal objDefObject As Objects.DeviceInfoDetail.CLdap) As Boolean
            ' Validater is reached through its type name, so its error list outlives a call;
            ' clearing it first keeps errors from an earlier validation from turning this result
            ' False.
            Validater.ErrorLists.Clear()
            '00.LDAP
            'Enableのチェック
            If Not chkDefineItem(objCheckObject.Enable, objDefObject.Enable) Then
                setErrorItem(Fixed.LDAP.Enable)
            End If

            'DefaultServerのチェック
            If Not chkDefineItem(objCheckObject.DefaultServer, objDefObject.DefaultServer) Then
                setErrorItem(Fixed.LDAP.DefaultServer)
            End If

            '01.ServerListのチェック
            If objCheckObject.ServerList Is Nothing Then
                ' A missing server list is compared as the string "0", so a definition whose
                ' ArraySize allows zero passes, and any other size is flagged once with no
                ' per-server checks.
                If Not chkDefineItem("0", objDefObject.ServerList.ArraySize) Then
                    setErrorItem(Fixed.LDAP.ServerList_ArraySize)
                End If
            Else
                ' The count is turned into a string for the same comparison; on a mismatch only
                ' the size error is recorded and no server entry is examined, e.g. three servers
                ' against a defined size of two gives exactly one error.
                If Not chkDefineItem(objCheckObject.ServerList.Count.ToString, objDefObject.ServerList.ArraySize) Then
                    setErrorItem(Fixed.LDAP.ServerList_ArraySize)
                Else
                    ' Every server entry is compared with the same single template,
                    ' objDefObject.ServerList.Server, so all entries share one rule set whatever
                    ' their position.
                    For i As Integer = 0 To objCheckObject.ServerList.Count - 1
                        If Not chkDefineItem(objCheckObject.ServerList(i).Index, objDefObject.ServerList.Server.Index) Then
                            ' ErrorArrayPoint is set right before each setErrorItem call so the
                            ' recorded item is tied to server i; the same pairing repeats for
                            ' every field below.
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_Index)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).ServerName, objDefObject.ServerList.Server.ServerName) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_ServerName)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).ServerAddress, objDefObject.ServerList.Server.ServerAddress) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_ServerAddress)
                        ElseIf (Not String.IsNullOrEmpty(objCheckObject.ServerList(i).ServerAddress) AndAlso
                                (objCheckObject.ServerList(i).ServerAddress.StartsWith("-") OrElse
                                 objCheckObject.ServerList(i).ServerAddress.StartsWith("_") OrElse
                                 objCheckObject.ServerList(i).ServerAddress.EndsWith("-") OrElse
                                 objCheckObject.ServerList(i).ServerAddress.EndsWith("_"))) Then
                            ' Reached only when the definition check on the address passed and the
                            ' address is non-empty; an address such as "-srv" or "srv_" is
                            ' rejected, and the status is switched to FormatPattern before
                            ' recording so the item is reported as a format failure.
                            Validater.ErrorStatus = Fixed.ERR_STATUS.FormatPattern
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_ServerAddress)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).SslOn, objDefObject.ServerList.Server.SslOn) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_SslOn)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).PortNo, objDefObject.ServerList.Server.PortNo) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_PortNo)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).SslPortNo, objDefObject.ServerList.Server.SslPortNo) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_SslPortNo)
                        End If
                        ' The nested VerificationStrength settings are compared field by field
                        ' against the template's own VerificationStrength, each failure recorded
                        ' under its own Fixed.LDAP code.
                        If Not chkDefineItem(objCheckObject.ServerList(i).VerificationStrength.ExpirationDate, objDefObject.ServerList.Server.VerificationStrength.ExpirationDate) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_ExpirationDate)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).VerificationStrength.CN, objDefObject.ServerList.Server.VerificationStrength.CN) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_CN)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).VerificationStrength.KeyDirections, objDefObject.ServerList.Server.VerificationStrength.KeyDirections) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_KeyDirections)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).VerificationStrength.Chain, objDefObject.ServerList.Server.VerificationStrength.Chain) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_Chain)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).VerificationStrength.LapseConfirmation, objDefObject.ServerList.Server.VerificationStrength.LapseConfirmation) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_LapseConfirmation)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).AuthenticationMethod, objDefObject.ServerList.Server.AuthenticationMethod) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_AuthenticationMethod)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).ServerAuthenticationMethod, objDefObject.ServerList.Server.ServerAuthenticationMethod) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_ServerAuthenticationMethod)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).Referral, objDefObject.ServerList.Server.Referral) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_Referral)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).LdapSearch, objDefObject.ServerList.Server.LdapSearch) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_LdapSearch)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).TimeOut, objDefObject.ServerList.Server.TimeOut) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_TimeOut)
                        End If
                        ' The default search-condition fields follow, again one independent
                        ' comparison per field, so several of them can fail for the same server in
                        ' one pass.
                        If Not chkDefineItem(objCheckObject.ServerList(i).DefaultSearchCondition.Name, objDefObject.ServerList.Server.DefaultSearchCondition.Name) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_DefaultSearchCondition_Name)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).DefaultSearchCondition.MailAddress, objDefObject.ServerList.Server.DefaultSearchCondition.MailAddress) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_DefaultSearchCondition_MailAddress)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).DefaultSearchCondition.FaxNo, objDefObject.ServerList.Server.DefaultSearchCondition.FaxNo) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_DefaultSearchCondition_FaxNo)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).DefaultSearchCondition.LastName, objDefObject.ServerList.Server.DefaultSearchCondition.LastName) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_DefaultSearchCondition_LastName)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).DefaultSearchCondition.FirstName, objDefObject.ServerList.Server.DefaultSearchCondition.FirstName) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_DefaultSearchCondition_FirstName)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).DefaultSearchCondition.CityName, objDefObject.ServerList.Server.DefaultSearchCondition.CityName) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_DefaultSearchCondition_CityName)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).DefaultSearchCondition.Organization, objDefObject.ServerList.Server.DefaultSearchCondition.Organization) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_DefaultSearchCondition_Organization)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).DefaultSearchCondition.OrganizationUnit, objDefObject.ServerList.Server.DefaultSearchCondition.OrganizationUnit) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_DefaultSearchCondition_OrganizationUnit)
                        End If

                        '02.AuthenticationUserList のチェック
                        If objCheckObject.ServerList(i).AuthenticationUserList Is Nothing Then
                            ' Per server, a missing user list is treated like the server list
                            ' above: compared as "0" against the defined size, with server i
                            ' recorded as the error position.
                            If Not chkDefineItem("0", objDefObject.ServerList.Server.AuthenticationUserList.ArraySize) Then
                                Validater.ErrorArrayPoint = i
                                setErrorItem(Fixed.LDAP.ServerList_Server_AuthenticationUserList_ArraySize)
                            End If
                        Else
                            ' A user count that differs from the defined size records one size
                            ' error and skips all user entries for this server; the later
                            ' SearchBase, MaxResult and search-attribute checks still run.
                            If Not chkDefineItem(objCheckObject.ServerList(i).AuthenticationUserList.Count.ToString, objDefObject.ServerList.Server.AuthenticationUserList.ArraySize) Then
                                Validater.ErrorArrayPoint = i
                                setErrorItem(Fixed.LDAP.ServerList_Server_AuthenticationUserList_ArraySize)
                            Else
                                For j As Integer = 0 To objCheckObject.ServerList(i).AuthenticationUserList.Count - 1
                                    ' The user Index is checked for every entry regardless of
                                    ' authentication method; failures inside this loop record the
                                    ' server position i, not the user position.
                                    If Not chkDefineItem(objCheckObject.ServerList(i).AuthenticationUserList(j).Index, objDefObject.ServerList.Server.AuthenticationUserList.AuthenticationUser.Index) Then
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Fixed.LDAP.ServerList_Server_AuthenticationUserList_AuthenticationUser_Index)
                                    End If

                                    '03.AuthenticationUserのチェック
                                    If objCheckObject.ServerList(i).AuthenticationMethod <> "Anonymous" Then
                                        ' User and password are skipped only when
                                        ' AuthenticationMethod is exactly "Anonymous"; any other
                                        ' value, including an empty one, runs these checks for
                                        ' every user entry.
                                        If Not chkDefineItem(objCheckObject.ServerList(i).AuthenticationUserList(j).User, objDefObject.ServerList.Server.AuthenticationUserList.AuthenticationUser.User) Then
                                            Validater.ErrorArrayPoint = i
                                            setErrorItem(Fixed.LDAP.ServerList_Server_AuthenticationUserList_AuthenticationUser_User)
                                        End If
                                        ' AndAlso short-circuits, so the password is compared only
                                        ' when IsPasswordEnable is True; a disabled password never
                                        ' produces an error whatever its value.
                                        If objCheckObject.ServerList(i).AuthenticationUserList(j).IsPasswordEnable AndAlso
                                            Not chkDefineItem(objCheckObject.ServerList(i).AuthenticationUserList(j).Password, objDefObject.ServerList.Server.AuthenticationUserList.AuthenticationUser.Password) Then
                                            Validater.ErrorArrayPoint = i
                                            setErrorItem(Fixed.LDAP.ServerList_Server_AuthenticationUserList_AuthenticationUser_Password)
                                        End If
                                    End If
                                    ' Independent of the Anonymous test above; the domain name is
                                    ' compared only when the method is exactly "ActiveDirectory",
                                    ' so other non-anonymous methods check user and password but
                                    ' not domain.
                                    If objCheckObject.ServerList(i).AuthenticationMethod = "ActiveDirectory" Then
                                        If Not chkDefineItem(objCheckObject.ServerList(i).AuthenticationUserList(j).DomainName, objDefObject.ServerList.Server.AuthenticationUserList.AuthenticationUser.DomainName) Then
                                            Validater.ErrorArrayPoint = i
                                            setErrorItem(Fixed.LDAP.ServerList_Server_AuthenticationUserList_AuthenticationUser_DomainName)
                                        End If
                                    End If
                                Next
                            End If
                        End If
                        ' SearchBase and MaxResult are checked after the user list for every
                        ' server, whether or not the user list size matched.
                        If Not chkDefineItem(objCheckObject.ServerList(i).SearchBase, objDefObject.ServerList.Server.SearchBase) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_SearchBase)
                        End If
                        If Not chkDefineItem(objCheckObject.ServerList(i).MaxResult, objDefObject.ServerList.Server.MaxResult) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Fixed.LDAP.ServerList_Server_MaxResult)
                        End If
                        ' The search attribute is compared only when SearchAttributeAuth.IsEnable
                        ' is True; otherwise this block records nothing for the server.
                        If objCheckObject.ServerList(i).SearchAttributeAuth.IsEnable AndAlso
                            Not chkDefineItem(objCheckObject.ServerList(i).SearchAttributeAuth.SearchAttribute, objDefObject.ServerList.Server.SearchAttributeAuth.SearchAttribute) Then
                            Validater.ErrorArrayPoint = i
                            ' If ErrorStatus reads FormatPattern at this point,
                            ' ErrorFormatPatternValue is blanked before the item is recorded.
                            If Validater.ErrorStatus = Fixed.ERR_STATUS.FormatPattern Then
                                Validater.ErrorFormatPatternValue = ""
                            End If
                            setErrorItem(Fixed.LDAP.ServerList_Server_SearchAttributeAuth)
                        End If
                    Next
                End If
            End If

            ' The result depends only on whether any error item reached ErrorLists during this
            ' call, which holds only this call's errors after the clear at entry.
            If 0 < Validater.ErrorLists.Count Then
                Return False
            End If
            Return True
        End Function
    End Class
End Namespace
