' Validates a device's Mail Receive SMTP admin settings against a definition object that gives the
' allowed values for each field, and reports failures through the shared Validater state. Valids
' walks the whole setting in a fixed order: the top-level fields, the SMTP authentication settings
' list, the four authentication method flags, the admission and rejection domain lists, and
' finally the DSN result and the maximum connection count. It collects every failure in
' Validater.ErrorLists and returns whether that list ended up empty. The two Valid overloads each
' check one authentication setting or one domain entry on its own, stop at the first failing
' field, and name that field in Validater.ErrorItem_MAIL_RECEIVE_SMTP instead of the error list.
' Every field comparison goes through CommonCheck.chkDefineItem.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' All members are Shared and call the CommonCheck helpers by qualified name, so the class
    ''' keeps no instance state and its results travel only through Validater.
    ''' </summary>
    Public Class MailReceiveSmtp
        Inherits Check.CommonCheck

#Region "[validate the Mail Receive SMTP common]"
        ''' <summary>
        ''' [validate the Mail Receive SMTP (AdminSetting) common(OpeCommon)]
        ''' </summary>
        ''' <param name="objCheckObject">[check object]</param>
        ''' <returns>[validate result]</returns>
        ''' <remarks>[validate the Mail Receive SMTP (AdminSetting)]</remarks>
        Public Shared Function Valids(ByVal objCheckObject As AdminSetting.Network.CMailReceiveSmtp, ByVal objDefObject As CMailReceiveSmtp) As Boolean
            ' Valids takes its result from the count of Validater.ErrorLists at the end, so the
            ' list is emptied first. Without this, failures left by an earlier call would make
            ' this call return False. It also discards those earlier errors, so a caller must read
            ' them before calling again.
            Validater.ErrorLists.Clear()

            ' Check "Receive mail - SMTP - SMTP(enable is check and don't input data)"
            If CommonCheck.chkDefineItem(objCheckObject.Enable, objDefObject.Enable) = False Then
                ' A failing check records its item and carries on, so one call can report many bad
                ' fields rather than only the first.
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Enable)
            End If

            If CommonCheck.chkDefineItem(objCheckObject.SslType, objDefObject.SslType) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.SslType)
            End If

            ' Check Port number
            If CommonCheck.chkDefineItem(objCheckObject.PortNo, objDefObject.PortNo) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.PortNo)
            End If

            ' Check Ssl Port number
            If CommonCheck.chkDefineItem(objCheckObject.SslPortNo, objDefObject.SslPortNo) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.SslPortNo)
            End If

            ' Check Time out
            If CommonCheck.chkDefineItem(objCheckObject.TimeOut, objDefObject.TimeOut) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.TimeOut)
            End If

            ' Check Authentication type
            If CommonCheck.chkDefineItem(objCheckObject.MailReceiveSmtpAuthentication.AuthenticationType, objDefObject.Authentication.Type) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_Type)
            End If

            ' Check Auth Setting List ArraySize
            If objCheckObject.MailReceiveSmtpAuthentication.SmtpAuthSettingList Is Nothing Then
                ' A missing list counts as zero elements: the string "0" is compared with the
                ' defined ArraySize, so a definition that does not allow zero flags a missing
                ' list. No element checks run in this branch.
                If CommonCheck.chkDefineItem("0", objDefObject.Authentication.SmtpAuthSettingList.ArraySize) = False Then
                    CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_ArraySize)
                End If
            Else
                ' The count goes through CStr so it takes the same string form as the "0" used for
                ' a missing list. For example, a list of 3 entries compares "3" with ArraySize. If
                ' that fails, only the size error is recorded and none of the 3 elements are
                ' examined.
                If CommonCheck.chkDefineItem(CStr(objCheckObject.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Count), objDefObject.Authentication.SmtpAuthSettingList.ArraySize) = False Then
                    CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_ArraySize)
                Else
                    ' Every element is measured against the single SmtpAuthSetting definition, so
                    ' all entries share the same rules. An empty list makes this loop run zero
                    ' times.
                    For iLoopCount As Integer = 0 To objCheckObject.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Count - 1
                        ' Check Auth Setting List Index
                        If CommonCheck.chkDefineItem(objCheckObject.MailReceiveSmtpAuthentication.SmtpAuthSettingList(iLoopCount).Index, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Index) = False Then
                            ' The element position is stored just before the error is recorded.
                            ' This method never resets it, so failures recorded after a loop, such
                            ' as the method flags or DSN result, run with whatever position the
                            ' last failing element left.
                            Validater.ErrorArrayPoint = iLoopCount
                            CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Index)
                        End If
                        ' Check Auth Setting List Entry
                        If CommonCheck.chkDefineItem(objCheckObject.MailReceiveSmtpAuthentication.SmtpAuthSettingList(iLoopCount).Entry, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Entry) = False Then
                            Validater.ErrorArrayPoint = iLoopCount
                            CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Entry)
                        ElseIf objCheckObject.MailReceiveSmtpAuthentication.SmtpAuthSettingList(iLoopCount).IsEntry Then
                            ' Check Auth Setting List User
                            If CommonCheck.chkDefineItem(objCheckObject.MailReceiveSmtpAuthentication.SmtpAuthSettingList(iLoopCount).User, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.User) = False Then
                                ' This point is reached only when the Entry check passed and
                                ' IsEntry is True. An element that fails Entry, or is not marked
                                ' as an entry, is never checked for user or password.
                                Validater.ErrorArrayPoint = iLoopCount
                                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_User)
                            End If ' Check Password
                            ' Password is checked even when User has just failed, so one element
                            ' can record both errors under the same position.
                            If CommonCheck.chkDefineItem(objCheckObject.MailReceiveSmtpAuthentication.SmtpAuthSettingList(iLoopCount).Password, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Password) = False Then
                                Validater.ErrorArrayPoint = iLoopCount
                                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Password)
                            End If
                        End If
                    Next iLoopCount
                End If
            End If

            ' Check Login chooise value
            If CommonCheck.chkDefineItem(objCheckObject.MailReceiveSmtpAuthentication.AuthenticationMethod.LoginUse, objDefObject.Authentication.AuthenticationMethod.Login) = False Then
                ' The LOGIN, PLAIN, CRAM-MD5 and DIGEST-MD5 flags are checked one by one against
                ' their own definitions. They run after the authentication list whatever its
                ' outcome, because nothing in Valids returns early.
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_Login)
            End If

            ' Check Plain chooise value
            If CommonCheck.chkDefineItem(objCheckObject.MailReceiveSmtpAuthentication.AuthenticationMethod.PlainUse, objDefObject.Authentication.AuthenticationMethod.Plain) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_Plain)
            End If

            ' Check CRAM-MD5 chooise value
            If CommonCheck.chkDefineItem(objCheckObject.MailReceiveSmtpAuthentication.AuthenticationMethod.CramMd5Use, objDefObject.Authentication.AuthenticationMethod.CramMd5) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_CramMd5)
            End If

            ' Check DIGEST-MD5 chooise value
            If CommonCheck.chkDefineItem(objCheckObject.MailReceiveSmtpAuthentication.AuthenticationMethod.DigestMd5Use, objDefObject.Authentication.AuthenticationMethod.DigestMd5) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_DigestMd5)
            End If

            ' Check Admission Domain Enable 
            If CommonCheck.chkDefineItem(objCheckObject.DomainFilter.AdmissionDomain.Enable, objDefObject.DomainFilter.AdmissionDomain.Enable) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_Enable)
            End If

            ' Check Admission Domain ArraySize
            If objCheckObject.DomainFilter.AdmissionDomain.DomainInfoList Is Nothing Then
                ' This follows the same missing-list rule as the authentication list: a Nothing
                ' admission list is checked as size "0", and its elements are skipped.
                If CommonCheck.chkDefineItem("0", objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.ArraySize) = False Then
                    CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_ArraySize)
                End If
            Else
                If CommonCheck.chkDefineItem(CStr(objCheckObject.DomainFilter.AdmissionDomain.DomainInfoList.Count), objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.ArraySize) = False Then
                    CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_ArraySize)
                Else
                    ' Unlike authentication entries, domain elements are not gated by Entry.
                    ' Index, Entry and Domain are all checked for every element, so a failing
                    ' Entry still leaves the domain name checked. The check object's Domain is
                    ' compared with the definition's DomainName.
                    For iLoopCount As Integer = 0 To objCheckObject.DomainFilter.AdmissionDomain.DomainInfoList.Count - 1
                        ' Check Admission Domain List Index
                        If CommonCheck.chkDefineItem(objCheckObject.DomainFilter.AdmissionDomain.DomainInfoList(iLoopCount).Index, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.Index) = False Then
                            Validater.ErrorArrayPoint = iLoopCount
                            CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Index)
                        End If
                        ' Check Admission Domain List Entry
                        If CommonCheck.chkDefineItem(objCheckObject.DomainFilter.AdmissionDomain.DomainInfoList(iLoopCount).Entry, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.Entry) = False Then
                            Validater.ErrorArrayPoint = iLoopCount
                            CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Entry)
                        End If
                        ' Check Admission Domain List Domain
                        If CommonCheck.chkDefineItem(objCheckObject.DomainFilter.AdmissionDomain.DomainInfoList(iLoopCount).Domain, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.DomainName) = False Then
                            Validater.ErrorArrayPoint = iLoopCount
                            CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain)
                        End If
                    Next iLoopCount
                End If
            End If

            ' Check Rejection Domain Enable 
            If CommonCheck.chkDefineItem(objCheckObject.DomainFilter.RejectionDomain.Enable, objDefObject.DomainFilter.RejectionDomain.Enable) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_Enable)
            End If

            ' Check Rejection Domain ArraySize
            If objCheckObject.DomainFilter.RejectionDomain.DomainInfoList Is Nothing Then
                ' The rejection list repeats the admission-list logic with its own RejectionDomain
                ' definitions and error items, so a change to how one list is checked needs the
                ' matching edit in the other block.
                If CommonCheck.chkDefineItem("0", objDefObject.DomainFilter.RejectionDomain.DomainInfoList.ArraySize) = False Then
                    CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_ArraySize)
                End If
            Else
                If CommonCheck.chkDefineItem(CStr(objCheckObject.DomainFilter.RejectionDomain.DomainInfoList.Count), objDefObject.DomainFilter.RejectionDomain.DomainInfoList.ArraySize) = False Then
                    CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_ArraySize)
                Else
                    For iLoopCount As Integer = 0 To objCheckObject.DomainFilter.RejectionDomain.DomainInfoList.Count - 1
                        ' Check Rejection Domain List Index
                        If CommonCheck.chkDefineItem(objCheckObject.DomainFilter.RejectionDomain.DomainInfoList(iLoopCount).Index, objDefObject.DomainFilter.RejectionDomain.DomainInfoList.DomainInfo.Index) = False Then
                            Validater.ErrorArrayPoint = iLoopCount
                            CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Index)
                        End If
                        ' Check Rejection Domain List Entry
                        If CommonCheck.chkDefineItem(objCheckObject.DomainFilter.RejectionDomain.DomainInfoList(iLoopCount).Entry, objDefObject.DomainFilter.RejectionDomain.DomainInfoList.DomainInfo.Entry) = False Then
                            Validater.ErrorArrayPoint = iLoopCount
                            CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Entry)
                        End If
                        ' Check Rejection Domain List Domain
                        If CommonCheck.chkDefineItem(objCheckObject.DomainFilter.RejectionDomain.DomainInfoList(iLoopCount).Domain, objDefObject.DomainFilter.RejectionDomain.DomainInfoList.DomainInfo.DomainName) = False Then
                            Validater.ErrorArrayPoint = iLoopCount
                            CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Domain)
                        End If
                    Next iLoopCount
                End If
            End If

            ' The DSN result and the maximum connection count are checked last and independently,
            ' so a failure in any earlier list does not prevent these two errors from being
            ' recorded as well.
            If CommonCheck.chkDefineItem(objCheckObject.DsnResult, objDefObject.DsnResult) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DsnResult)
            End If

            If CommonCheck.chkDefineItem(objCheckObject.MaxConnectCount, objDefObject.MaxConnectCount) = False Then
                CommonCheck.setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE_SMTP.MaxConnectCount)
            End If

            ' Only the count decides the result. The individual failures stay in
            ' Validater.ErrorLists for the caller to read after this returns.
            If Validater.ErrorLists.Count > 0 Then
                Return (False)
            Else
                Return (True)
            End If
        End Function


        'V2.0.5 from All Check Limit Revise 2015.04.16 --->>>
        Public Shared Function Valid(ByVal objCheckObject As AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting, ByVal objDefObject As Define.Objects.DeviceInfoDetail.CMailReceiveSmtp) As Boolean

            ' Check Auth Setting List Index
            If CommonCheck.chkDefineItem(objCheckObject.Index, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Index) = False Then
                ' This overload validates a single authentication element and stops at the first
                ' failure, storing only that item in ErrorItem_MAIL_RECEIVE_SMTP. It neither
                ' clears nor adds to ErrorLists and sets no ErrorArrayPoint, so the caller must
                ' track which element it passed. The order Index, Entry, User, Password decides
                ' which single error is reported when several fields are bad.
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Index
                Return False
            End If
            ' Check Auth Setting List Entry
            If CommonCheck.chkDefineItem(objCheckObject.Entry, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Entry) = False Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Entry
                Return False
            End If
            ' Check Auth Setting List User
            If CommonCheck.chkDefineItem(objCheckObject.User, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.User) = False Then
                ' Unlike the loop in Valids, User and Password here are checked whatever IsEntry
                ' holds. An element whose user or password would be skipped inside Valids can
                ' therefore fail here.
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_User
                Return False
            End If
            ' Check Password
            If CommonCheck.chkDefineItem(objCheckObject.Password, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Password) = False Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = Define.Constant.Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Password
                Return False
            End If
            ' True means all four fields passed. ErrorItem_MAIL_RECEIVE_SMTP is only assigned on
            ' failure, so after a True result it may still hold an item from an earlier call.
            Return True
        End Function

        ''' <summary>
        ''' This overload checks one domain entry alone, in the order Index, Entry, Domain, and
        ''' returns False at the first failure with that item in ErrorItem_MAIL_RECEIVE_SMTP. The
        ''' rules and error items it uses are those of the admission domain list. As with the
        ''' authentication overload, ErrorLists and ErrorArrayPoint are left untouched.
        ''' </summary>
        Public Shared Function Valid(ByVal objCheckObject As AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo, ByVal objDefObject As Define.Objects.DeviceInfoDetail.CMailReceiveSmtp) As Boolean

            ' Check Admission Domain List Index
            If CommonCheck.chkDefineItem(objCheckObject.Index, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.Index) = False Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Index
                Return False
            End If
            ' Check Admission Domain List Entry
            If CommonCheck.chkDefineItem(objCheckObject.Entry, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.Entry) = False Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Entry
                Return False
            End If
            ' Check Admission Domain List Domain
            If CommonCheck.chkDefineItem(objCheckObject.Domain, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.DomainName) = False Then
                ' The entry's Domain is matched against the definition's DomainName, the same
                ' pairing the admission loop in Valids uses.
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain
                Return False
            End If
            ' Reached only when Index, Entry and Domain all passed. No error item is written on
            ' this path.
            Return True
        End Function
        'V2.0.5 from All Check Limit Revise 2015.04.16 <<<---

#End Region

    End Class
End Namespace
