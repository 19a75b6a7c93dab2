' Validates one abbreviated-address entry against a definition object that describes each of its
' fields, and returns True only when every field that applies to the entry passes. The single
' shared function checks the common fields first. It then checks the fields of whichever send
' method SendMode names, and finally the fax or internet fax capability settings. Each value is
' handed, together with the definition item at the same path, to the inherited chkDefineItem. The
' first failing field ends the call, and its obj_ABBR identifier is left in the shared
' Validater.ErrorItem_ABBR for the caller to read. The call also writes to the definition object:
' it sets the FTP password's Necessary flag and replaces the fax phone number pattern, so callers
' that share one definition object across entries see those changes.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports obj_ABBR = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ABBR
Imports obj_FTP = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FTP
Imports obj_SMB = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.SMB
Imports obj_BOX = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.BOX
Imports obj_FAX = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX
Imports obj_SipFAX = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.SIPFAX
Imports obj_IPAddressFAX = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.IPADDRESSFAX
Imports defObj_FaxConfiguration = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Configuration
Imports obj_IFAX = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.IFAX
Imports obj_Address_WebDav = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.WEBDAV

Namespace Define.Valid.Address
    ''' <summary>
    ''' Abbr
    ''' </summary>
    ''' <remarks>Address</remarks>
    Public Class Abbr

        Inherits CommonCheck


        ''' <summary>
        ''' Abbr 
        ''' </summary>
        ''' <param name="objCheckObject">check object</param>
        ''' <param name="objDefObject">define object</param>
        ''' <returns>check result</returns>
        Overloads Public Shared Function Valid(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.CAbbr, ByVal IsPrefixSuffix As Boolean) As Boolean
            ' Fields are checked in a fixed order, and the method stops at the first failure. On
            ' failure it stores that field's identifier in Validater.ErrorItem_ABBR and returns
            ' False. ErrorItem_ABBR is written only on failure, so after a True result it still
            ' holds whatever it held before. Besides checking, this method changes objDefObject
            ' for FTP and fax entries, as noted at those steps. IsPrefixSuffix matters only for
            ' fax entries, where it selects the phone number pattern.
            Dim Ret As Boolean

            ' The common fields from AbbrNo through SendMode are checked for every entry, before
            ' any send method is looked at.
            Ret = chkDefineItem(objCheckObject.AbbrNo, objDefObject.AbbrNo)
            ' Every "If Not Ret" block has the same shape. It stores the identifier of the field
            ' just checked and returns at once, so no later field is looked at. An entry with both
            ' a bad AbbrNo and a bad Name therefore reports AbbrNo alone.
            If Not Ret Then
                ' The value stored is the obj_ABBR constant for this field. After a False result,
                ' ErrorItem_ABBR names the first field in this order that failed, not every field
                ' that would fail.
                Validater.ErrorItem_ABBR = obj_ABBR.AbbrNo
                Return Ret
            End If

            ' Name is reached only after AbbrNo passed. Each call pairs a value from the checked
            ' object with the definition item at the same property path on the define object.
            Ret = chkDefineItem(objCheckObject.Name, objDefObject.Name)
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.Name
                Return Ret
            End If

            ' Furigana is checked with the same pairing as Name, and a failure is reported under
            ' its own identifier.
            Ret = chkDefineItem(objCheckObject.Furigana, objDefObject.Furigana)
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.Furigana
                Return Ret
            End If

            ' SearchKey comes after Furigana, so an entry failing both reports Furigana.
            Ret = chkDefineItem(objCheckObject.SearchKey, objDefObject.SearchKey)
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.SearchKey
                Return Ret
            End If

            ' WellUse is the last top-level field of the entry. Every later check reaches into
            ' SendConfiguration or FaxConfiguration.
            Ret = chkDefineItem(objCheckObject.WellUse, objDefObject.WellUse)
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.WellUse
                Return Ret
            End If

            ' Both objects must have a SendConfiguration here, because both property paths are
            ' read before chkDefineItem runs and a Nothing along either path raises an exception
            ' instead of returning False.
            Ret = chkDefineItem(objCheckObject.SendConfiguration.SendGroup, objDefObject.SendConfiguration.SendGroup)
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_SendGroup
                Return Ret
            End If

            ' Notification and its e-mail address are each checked on their own; the address is
            ' checked whether or not Notification is on.
            Ret = chkDefineItem(objCheckObject.SendConfiguration.NotificationMode.Notification, objDefObject.SendConfiguration.NotificationMode.Notification)
            ' Each identifier spells the property path with underscores, so
            ' SendConfiguration.NotificationMode.Notification is reported as
            ' SendConfiguration_NotificationMode_Notification.
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_NotificationMode_Notification
                Return Ret
            End If

            ' This ToInfo sits under NotificationMode.EmailMode. It is a different item from
            ' AddressInfo.EmailMode.ToInfo in the Email branch, and each one has its own
            ' identifier.
            Ret = chkDefineItem(objCheckObject.SendConfiguration.NotificationMode.EmailMode.ToInfo, objDefObject.SendConfiguration.NotificationMode.EmailMode.ToInfo)
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_NotificationMode_EmailMode_ToInfo
                Return Ret
            End If

            ' SubjectNo and ContentsNo under EmailInfo are checked for every send method, not only
            ' for Email, because they come before the SendMode branches.
            Ret = chkDefineItem(objCheckObject.SendConfiguration.EmailInfo.SubjectNo, objDefObject.SendConfiguration.EmailInfo.SubjectNo)
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_EmailInfo_SubjectNo
                Return Ret
            End If

            ' ContentsNo is the last e-mail field checked ahead of SendMode.
            Ret = chkDefineItem(objCheckObject.SendConfiguration.EmailInfo.ContentsNo, objDefObject.SendConfiguration.EmailInfo.ContentsNo)
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_EmailInfo_ContentsNo
                ' Returns False directly. Ret is False at this point, so the result is the same as
                ' in the other blocks.
                Return False
            End If

            ' SendMode must pass its definition check before either Select below uses it to pick
            ' the method-specific checks.
            Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SendMode, objDefObject.SendConfiguration.AddressInfo.SendMode)
            ' An entry whose SendMode fails here stops before either Select. No method-specific
            ' field and no fax setting is checked for it.
            If Not Ret Then
                Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_SendMode
                Return Ret
            End If

            ' SendMode has already passed its own definition check above, so only the branch
            ' matching its exact text runs. Each branch checks the fields of that send method
            ' alone, and fields of other methods are not looked at.
            Select Case objCheckObject.SendConfiguration.AddressInfo.SendMode

                ' An Email entry has one method-specific check: the destination ToInfo under
                ' AddressInfo.EmailMode.
                Case "Email"
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.EmailMode.ToInfo, objDefObject.SendConfiguration.AddressInfo.EmailMode.ToInfo)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_EmailMode_ToInfo
                        Return Ret
                    End If

                ' The Ftp branch runs eight checks in the order Address, Folder, PortNo,
                ' Anonymous, User, Password, Proxy and Passive. That is the longest list of any
                ' branch.
                Case "Ftp"
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Address, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Address)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_FtpServerMode_Address
                        Return Ret
                    End If

                    ' Folder is checked after Address, so a bad FTP address hides any folder
                    ' problem.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Folder, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Folder)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_FtpServerMode_Folder
                        Return Ret
                    End If

                    ' PortNo is checked against its own definition item. Which port values are
                    ' accepted depends entirely on that item.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.PortNo, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.PortNo)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                        Return Ret
                    End If

                    ' Anonymous passes its own definition check before the code below reads it to
                    ' decide whether a password is required. That decision therefore always uses a
                    ' value that already passed.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_FtpServerMode_Anonymous
                        Return Ret
                    End If

                    ' User is checked the same way whether Anonymous is on or off. Only the
                    ' Password check depends on Anonymous.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.User, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.User)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_FtpServerMode_User
                        Return Ret
                    End If

                    ' The definition object is an input, but its Password.Necessary flag is
                    ' changed here for this one check. The definition's own setting is kept in
                    ' this local so it can be written back once the password check passes.
                    Dim passwordNessorsy As Boolean = objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary
                    ' Anonymous counts as on only when it reads "true" in any letter case, such as
                    ' "TRUE" or "True". An empty value, Nothing (which Visual Basic string
                    ' comparison treats as empty) or any other text makes the FTP password
                    ' required.
                    If objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous <> String.Empty _
                    AndAlso objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous.ToUpper = "true".ToUpper Then
                        ' With Anonymous on, the definition item is told that the password is not
                        ' necessary for the check that follows, whatever the definition itself
                        ' says.
                        objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = False
                    Else
                        ' This branch is taken for every other Anonymous value, for example
                        ' "false", "yes" or an empty string. The password is then marked necessary
                        ' even if the definition says otherwise.
                        objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = True
                    End If

                    ' The password is checked against the definition item whose Necessary flag was
                    ' just set from Anonymous.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Password, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_FtpServerMode_Password
                        Return Ret
                    End If
                    ' Writes the saved setting back, so a later call that reuses this definition
                    ' object starts from the definition's own Necessary value, not the one forced
                    ' above.
                    objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = passwordNessorsy

                    ' Proxy and Passive run after the Necessary flag has been written back, so the
                    ' change made for the password does not reach them.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Proxy, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Proxy)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_FtpServerMode_Proxy
                        Return Ret
                    End If

                    ' Passive is the last FTP-specific check. Passing it ends the Ftp branch.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Passive, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Passive)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_FtpServerMode_Passive
                        Return Ret
                    End If

                ' The Smb branch checks Host, User, Password and Folder in that order. Unlike FTP,
                ' the SMB password is checked with whatever Necessary setting the definition
                ' holds, because nothing here changes it.
                Case "Smb"
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SmbMode.Host, objDefObject.SendConfiguration.AddressInfo.SmbMode.Host)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_SmbMode_Host
                        Return Ret
                    End If

                    ' User follows Host, so a bad host is reported first.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SmbMode.User, objDefObject.SendConfiguration.AddressInfo.SmbMode.User)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_SmbMode_User
                        Return Ret
                    End If

                    ' The SMB password is checked unconditionally. No flag on the entry switches
                    ' it on or off.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SmbMode.Password, objDefObject.SendConfiguration.AddressInfo.SmbMode.Password)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_SmbMode_Password
                        Return Ret
                    End If

                    ' Folder is the last SMB check. Passing it ends the Smb branch.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SmbMode.Folder, objDefObject.SendConfiguration.AddressInfo.SmbMode.Folder)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_SmbMode_Folder
                        Return Ret
                    End If

                ' The Box branch checks the box name, then possibly a password, then the box ID.
                Case "Box"
                    ' The lower-case "ret" here names the same local as "Ret", because Visual
                    ' Basic identifiers ignore letter case.
                    ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.BoxMode.Name, objDefObject.SendConfiguration.AddressInfo.BoxMode.Name)
                    If Not ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_BoxMode_Name
                        Return ret
                    End If
                    ' A box password is demanded only when both automatic format conversion and
                    ' SMB encryption are on. It is checked here directly rather than through
                    ' chkDefineItem, and Trim makes a password of spaces only count as empty. This
                    ' step sits between the box name and box ID checks, so a bad name is reported
                    ' before a missing password, and a missing password before a bad box ID.
                    If objCheckObject.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv Then
                        ' The encryption flag is read only when IsGenFormatAutoCnv is True. If
                        ' either flag is False, the password is not looked at at all.
                        If objCheckObject.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption Then
                            ' Both comparisons test for the empty string, because String.Empty and
                            ' "" are equal. For example, a password of "   " trims to "" and
                            ' fails, while " a " trims to "a" and passes.
                            If String.Empty.Equals(objCheckObject.SendConfiguration.AddressInfo.BoxMode.Password.Trim) _
                            Or "".Equals(objCheckObject.SendConfiguration.AddressInfo.BoxMode.Password.Trim) Then
                                ' The BoxMode_Password identifier is stored even though
                                ' chkDefineItem was never called for this field.
                                Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_BoxMode_Password
                                Return False
                            End If
                        End If
                    End If
                    ' BoxID is checked for every Box entry that reaches this point, whether or not
                    ' the password step ran.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.BoxMode.BoxID, objDefObject.SendConfiguration.AddressInfo.BoxMode.BoxID)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_BoxMode_BoxID
                        Return Ret
                    End If

                ' In this branch only the phone number is checked. The remaining fax settings are
                ' checked in the second Select further down.
                Case "Fax"
                    ' The phone number pattern list on the definition object is cleared and
                    ' refilled on every fax check. The new pattern stays in place after this call
                    ' returns, so a reused definition keeps whichever pattern the last fax check
                    ' chose. With prefix and suffix in use, only digits, "*" and "#" are allowed,
                    ' for example "0312#".
                    If IsPrefixSuffix Then
                        ' The list is cleared before the Add so that it holds exactly one pattern.
                        ' Without the Clear, each fax check would append another pattern and the
                        ' list would grow across calls that share the definition.
                        objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Clear()
                        objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Add("([0-9*#])*")
                    Else
                        ' Without prefix and suffix, the number may start with "E-" and may
                        ' contain digits, "P", "*", "#" and "-". It may also carry a single "T"
                        ' between two such runs. For example, "E-03P1234T56#" is built from the
                        ' parts "E-", "03P1234", "T" and "56#".
                        objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Clear()
                        ' This pattern admits "E-" and "T", which the prefix-suffix pattern above
                        ' does not. For example, "E-0312" fits only this one, while "0312#" fits
                        ' both.
                        objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Add("(E-)?[0-9P*#-]*[T]?[0-9P*#-]*")
                    End If
                    ' The phone number is checked against the definition item that now carries the
                    ' pattern chosen above, so the same number can pass or fail depending on
                    ' IsPrefixSuffix.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber, objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_FaxMode_PhoneNumber
                        Return Ret
                    End If

                ' An Ifax entry checks only ToInfo here. Its capability settings are checked in
                ' the separate Ifax block after the second Select.
                Case "Ifax"
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IfaxMode.ToInfo, objDefObject.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_IfaxMode_ToInfo
                        Return Ret
                    End If

                ' AddressInfo.AbbrNo is a separate item from the entry's own AbbrNo checked at the
                ' start, and a failure is reported under a different identifier.
                Case "Abbr"
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.AbbrNo, objDefObject.SendConfiguration.AddressInfo.AbbrNo)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_AbbrNo
                        Return Ret
                    End If

                ' A GroupAbbr entry has a single check, GroupAbbrNo, under its own identifier.
                Case "GroupAbbr"
                    ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.GroupAbbrNo, objDefObject.SendConfiguration.AddressInfo.GroupAbbrNo)
                    If Not ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_GroupAbbrNo
                        Return ret
                    End If

                ' The SipFax phone number is checked against its definition's own pattern list.
                ' The pattern replacement done for "Fax" touches only FaxMode, not SipFaxMode.
                Case "SipFax"
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber, objDefObject.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_SipFaxMode_PhoneNumber
                        Return Ret
                    End If

                ' A failed Host check here stores the IPAddressFaxMode_Address identifier.
                Case "IPAddressFax"
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPAddressFaxMode.Host, objDefObject.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_IPAddressFaxMode_Address
                        Return Ret
                    End If

                    ' PortNo is checked only after Host passed, and a failure is reported under
                    ' IPAddressFaxMode_PortNo.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo, objDefObject.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_IPAddressFaxMode_PortNo
                        Return Ret
                    End If

                ' The WebDav branch runs seven checks: User, Password, Folder, Address, PortNo,
                ' Proxy and Ssl. Unlike FTP, the credentials come before the address.
                Case "WebDav"
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.User, objDefObject.SendConfiguration.AddressInfo.WebDavMode.User)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_WebDavMode_User
                        Return Ret
                    End If

                    ' The WebDav password is checked with the definition's own Necessary setting,
                    ' because nothing in this branch changes it.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Password, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Password)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_WebDavMode_Password
                        Return Ret
                    End If

                    ' Folder comes after the credentials, so a bad user or password is reported
                    ' before a bad folder.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Folder, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Folder)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_WebDavMode_Folder
                        Return Ret
                    End If

                    ' Address is checked fourth here, after User, Password and Folder.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Address, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Address)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_WebDavMode_Address
                        Return Ret
                    End If

                    ' PortNo follows Address, matching the order used in the IPAddressFax branch.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.PortNo, objDefObject.SendConfiguration.AddressInfo.WebDavMode.PortNo)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_WebDavMode_PortNo
                        Return Ret
                    End If

                    ' Proxy is checked against the WebDav definition item, which is separate from
                    ' the FTP Proxy item.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Proxy, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Proxy)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_WebDavMode_Proxy
                        Return Ret
                    End If

                    ' Ssl is the last WebDav check. Passing it ends the branch.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Ssl, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Ssl)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_WebDavMode_Ssl
                        Return Ret
                    End If

                ' IPFaxT38 checks either the direct-method fields or the SIP user name, then two
                ' settings shared by both methods.
                Case "IPFaxT38"
                    ' Only the exact text "DirectMethod" selects the IP address and port checks.
                    ' Every other transmission method value falls to the SIP user name check
                    ' instead.
                    If objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod.Equals("DirectMethod") Then
                        ' The IP address or URI is checked first in the direct method. A failure
                        ' is reported under DirectMethod_IPAddressURI.
                        Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI)
                        If Not Ret Then
                            Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_IPAddressURI
                            Return Ret
                        End If

                        ' PortNumber is checked only after IPAddressURI passed.
                        Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber)
                        If Not Ret Then
                            Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_PortNumber
                            Return Ret
                        End If
                    Else
                        ' On this path no DirectMethod field is checked, and SipUserName is the
                        ' only SipServerMethod field checked.
                        Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName)
                        If Not Ret Then
                            Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_IPFaxT38_SipServerMethod_SipUserName
                            Return Ret
                        End If
                    End If

                    ' Connection mode and line setting are checked whichever transmission method
                    ' was chosen.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)
                    ' ConnectionMode is checked after whichever transmission-method fields
                    ' applied, so a failure there is reported first.
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_IPFaxT38_ConnectionMode
                        Return Ret
                    End If

                    ' LineSetting is the last check for IPFaxT38 entries.
                    Ret = chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.LineSetting, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.LineSetting)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.SendConfiguration_AddressInfo_IPFaxT38_LineSetting
                        Return Ret
                    End If

                ' Any SendMode without a branch here passes with no method-specific checks.
                Case Else

            End Select


            ' The fax configuration block applies to "Fax" only. SipFax, IPAddressFax and IPFaxT38
            ' entries are not checked against these fax settings here.
            Select Case objCheckObject.SendConfiguration.AddressInfo.SendMode

                ' Reaching this block for "Fax" means the phone number already passed, because a
                ' failure there returned before the first Select ended.
                Case "Fax"
                    ' FaxCapability is the first fax setting checked, and it comes before any line
                    ' setting.
                    Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.FaxCapability, objDefObject.FaxConfiguration.FaxCommonMode.FaxCapability)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_FaxCapability
                        Return Ret
                    End If

                    ' AutoInfo is checked on its own, before the line value below and whatever
                    ' that value is.
                    Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.CommLine.AutoInfo, objDefObject.FaxConfiguration.FaxCommonMode.CommLine.AutoInfo)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_CommLine_AutoInfo
                        Return Ret
                    End If

                    ' A communication line of "None" skips the line check entirely. Any other
                    ' value is checked against the definition's Line item, not an item named
                    ' CommLine.
                    If objCheckObject.FaxConfiguration.FaxCommonMode.CommLine.CommLine <> "None" Then
                        ' For example, a CommLine of "None" goes straight on to Overseas. Any
                        ' other value is checked, and a failure stores the CommLine_Line
                        ' identifier.
                        Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.CommLine.CommLine, objDefObject.FaxConfiguration.FaxCommonMode.CommLine.Line)
                        If Not Ret Then
                            Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_CommLine_Line
                            Return Ret
                        End If
                    End If

                    ' Overseas, Ecm and V34Modem follow in that order, each under its own
                    ' identifier.
                    Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.Overseas, objDefObject.FaxConfiguration.FaxCommonMode.Overseas)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_Overseas
                        Return Ret
                    End If

                    ' Ecm is checked only after Overseas passed.
                    Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.Ecm, objDefObject.FaxConfiguration.FaxCommonMode.Ecm)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_Ecm
                        Return Ret
                    End If

                    ' V34Modem is the last of the three single-value fax settings.
                    Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.V34Modem, objDefObject.FaxConfiguration.FaxCommonMode.V34Modem)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_V34Modem
                        Return Ret
                    End If

                    ' Enable and Side are checked on their own. Side is still checked when Enable
                    ' is off.
                    Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.InOutSide.Enable, objDefObject.FaxConfiguration.FaxCommonMode.InOutSide.Enable)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_InOutSide_Enable
                        Return Ret
                    End If

                    ' Side follows Enable, so an entry failing both reports Enable.
                    Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.InOutSide.Side, objDefObject.FaxConfiguration.FaxCommonMode.InOutSide.Side)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_InOutSide_Side
                        Return Ret
                    End If

                    ' NumberOfOriginal is checked against its definition item. Which counts pass
                    ' depends on that item.
                    Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.NumberOfOriginal, objDefObject.FaxConfiguration.FaxCommonMode.NumberOfOriginal)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_NumberOfOriginal
                        Return Ret
                    End If

                    ' Check is the last fax setting. Passing it ends the "Fax" path and leads to
                    ' the final Return True.
                    Ret = chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.Check, objDefObject.FaxConfiguration.FaxCommonMode.Check)
                    If Not Ret Then
                        Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_FaxCommonMode_Check
                        Return Ret
                    End If
            End Select

            ' Internet fax capability, resolution, paper width and compression settings are
            ' checked only for "Ifax". The ordinary fax block above does not run for it.
            If objCheckObject.SendConfiguration.AddressInfo.SendMode = "Ifax" Then
                ' This block uses an If rather than a Select, with the same effect: only "Ifax"
                ' entries, whose ToInfo already passed, reach these capability checks.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.IfaxCapability, objDefObject.FaxConfiguration.IfaxMode.Capability.IfaxCapability)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_IfaxCapability
                    Return Ret
                End If

                ' The five resolution flags are checked in ascending order, from 200_100 to
                ' 600_600, and each failure stores its own identifier.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_100, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_100)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_100
                    Return Ret
                End If

                ' Resol200_200 is reached only after Resol200_100 passed.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_200, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_200)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_200
                    Return Ret
                End If

                ' Resol300_300 is the third resolution flag in the sequence.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol300_300, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol300_300)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol300_300
                    Return Ret
                End If

                ' Resol400_400 comes before Resol600_600, so an entry failing both reports
                ' 400_400.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol400_400, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol400_400)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol400_400
                    Return Ret
                End If

                ' Resol600_600 is the last resolution flag and is followed by the paper width
                ' checks.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol600_600
                    Return Ret
                End If

                ' The three width checks all store the same identifier, FaxOriginalWidthA4,
                ' whichever of them fails.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth1, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth1)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
                    Return Ret
                End If

                ' FaxOriginalWidth2 is compared with its own definition item but stores the same
                ' FaxOriginalWidthA4 identifier as Width1.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth2, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth2)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
                    Return Ret
                End If

                ' FaxOriginalWidth3 is the last width check, and it also stores FaxOriginalWidthA4
                ' on failure.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth3, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth3)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
                    Return Ret
                End If

                ' The four compression flags follow in the order Mh, Mr, Mmr and Jbig, each under
                ' its own identifier.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.Compression.Mh, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mh)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_Compression_Mh
                    Return Ret
                End If

                ' Mr is reached only after Mh passed.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.Compression.Mr, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mr)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_Compression_Mr
                    Return Ret
                End If

                ' Mmr is the third compression flag.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.Compression.Mmr, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mmr)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_Compression_Mmr
                    Return Ret
                End If

                ' Jbig is the last check of the whole method for "Ifax" entries. Passing it leads
                ' straight to Return True.
                Ret = chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.Compression.Jbig, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Jbig)
                If Not Ret Then
                    Validater.ErrorItem_ABBR = obj_ABBR.FaxConfiguration_IfaxMode_Capability_Compression_Jbig
                    Return Ret
                End If

            End If

            ' Reached only when every check that applies to this send method passed;
            ' ErrorItem_ABBR is left unchanged.
            Return True
        End Function


    End Class
End Namespace
