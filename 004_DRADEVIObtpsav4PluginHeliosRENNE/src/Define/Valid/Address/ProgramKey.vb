' Checks one device program key against the definition of allowed values for a model, one field at
' a time, and records each field that fails in a list that other code reads afterwards. Valid
' empties Validater.ErrorLists, calls the inherited chkDefineItem for each field with the key's
' value and the matching definition entry, and calls errorItemSetting right after each failure.
' The key's own switch values choose which fields are checked, among them the send mode, the stamp
' Enable flags, the scan and communication enable settings, and the fax capabilities. The Ftp and
' Fax branches write to the definition object, and only the Ftp change is undone before its case
' ends. chkUTF8MaxLength adds a limit in encoded bytes for the job name.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Namespace Define.Valid.Address
	''' <summary>
	''' Validates one program key against the allowed values of one device model. The work is done
	''' by shared methods, and every failure goes into the shared Validater.ErrorLists.
	''' </summary>
	Public Class ProgramKey
		Inherits Check.CommonCheck

#Region "Private Method"
		''' <summary>
		''' Builds an error entry from the status, format pattern and array index currently held in
		''' the shared Validater fields. It reads shared state, so it must be called straight after
		''' the check that failed, before any other check overwrites those fields.
		''' </summary>
		Private Shared Sub errorItemSetting(ByVal enm_PROGRAM_KEY As PROGRAM_KEY)
			' A new entry is created on each call, so two failures under the same key give two
			' separate entries rather than one shared entry.
			Dim objErrorItem As New ErrorListItem
			' The key names the field that failed. It usually mirrors the checked property, but
			' some are recorded under other names, such as PageUnit under
			' ScanConfiguration_PageMode and FaxOriginalWidth1 to 3 under the A4, B4 and A3 keys.
			objErrorItem.ErrorItem_PROGRAM_KEY = enm_PROGRAM_KEY
			objErrorItem.ErrorStatus = Validater.ErrorStatus
			objErrorItem.ErrorFormatPatternValue = Validater.ErrorFormatPatternValue
			' The array index is copied as it stands. In this class, only the BoxJobIDList loop
			' assigns it, just before its own errorItemSetting call.
			objErrorItem.ErrorArrayPoint = Validater.ErrorArrayPoint
			' Entries are appended in call order, so the list follows the order of the checks in
			' Valid: header fields first, then the send-mode fields, stamps, scan, communication
			' and the unconditional groups.
			Validater.ErrorLists.Add(objErrorItem)

		End Sub
#End Region

#Region "Public Method"
		''' <summary>
		''' Checks objCheckObject against the allowed values in objDefObject and returns True only
		''' when no error entry was added. Side effects: the shared error list is cleared first, and
		''' for the Fax send mode the definition's phone number FormatPattern is replaced according
		''' to IsPrefixSuffix. Fields that depend on a switch (Enable, AutoInfo, FCode and so on)
		''' are checked only when the switch has the value that makes them matter.
		''' </summary>
		Public Shared Function Valid(ByVal objCheckObject As DataObjectV719.Device.Address.CProgramKey, ByVal objDefObject As Objects.Address.CProgramKey, ByVal IsPrefixSuffix As Boolean) As Boolean

			' This local holds the definition's own Password.Necessary flag while the Ftp case
			' changes it for one check. It is assigned and read only inside the Ftp case.
			Dim OriginalPasswordNecessary As Boolean

			' error list initial
			Validater.ErrorLists.Clear()

			' Obj Program Key checking 
			If Not (chkDefineItem(objCheckObject.KeyNo, objDefObject.KeyNo)) Then
				' KeyNo, Name and the two enable switches are always checked, because later blocks
				' branch on the switch values.
				errorItemSetting(PROGRAM_KEY.KeyNo)
			End If

			' Name is checked against its definition in every call, whatever the send mode or
			' enable switches are.
			If Not (chkDefineItem(objCheckObject.Name, objDefObject.Name)) Then
				errorItemSetting(PROGRAM_KEY.Name)
			End If

			' The scan block further down is gated by the key's raw EnableScanSetting text, not by
			' the result of this check. A value that fails here but reads "true" in any letter
			' case still opens the scan checks.
			If Not (chkDefineItem(objCheckObject.EnableScanSetting, objDefObject.EnableScanSetting)) Then
				errorItemSetting(PROGRAM_KEY.EnableScanSetting)
			End If

			' The communication block is gated by this field's raw text in the same way. A failure
			' recorded here does not stop the fields under the block from being checked.
			If Not (chkDefineItem(objCheckObject.EnableCommunicationSetting, objDefObject.EnableCommunicationSetting)) Then
				errorItemSetting(PROGRAM_KEY.EnableCommunicationSetting)
			End If

			' SendGroup is checked for every send mode, before the Select below chooses the
			' mode-specific fields.
			If Not (chkDefineItem(objCheckObject.SendConfiguration.SendGroup, objDefObject.SendConfiguration.SendGroup)) Then
				errorItemSetting(PROGRAM_KEY.SendConfiguration_SendGroup)
			End If


			' The Select below branches on this same raw value. A SendMode that fails this
			' definition check can still match one of the Case labels, and that case's fields are
			' then checked as well.
			If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SendMode, objDefObject.SendConfiguration.AddressInfo.SendMode)) Then
				errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_SendMode)
			End If

			' Only the fields of the chosen send mode are checked. "None" and "UniversalSend" have
			' no extra fields. A mode that matches no Case adds nothing here; SendMode itself was
			' already checked above.
			Select Case objCheckObject.SendConfiguration.AddressInfo.SendMode

				' "None" matches this Case, so it skips the other labels, and no address fields
				' are checked for it.
				Case "None"

				' An abbreviated-number destination checks only AbbrNo. The value is tested in two
				' stages: first as a positive integer, then against the definition.
				Case "Abbr"

					' The abbreviation number must parse as an Integer of at least 1. "", "0",
					' "-3" and "abc" all fail here. Integer.TryParse gives False for Nothing, and
					' it accepts surrounding spaces and a sign, so " 12" and "+12" reach the
					' definition check.
					Dim iAbbrNo As Integer = 0
					' OrElse skips the range test when parsing fails. For example, "7" parses to
					' 7, which passes both tests and goes on to the definition check. "0" parses,
					' but 0 < 1 sends it to the Necessary entry.
					If (Not Integer.TryParse(objCheckObject.SendConfiguration.AddressInfo.AbbrNo, iAbbrNo)) OrElse _
						(iAbbrNo < 1) Then
						' This entry is built directly with ERR_STATUS.Necessary instead of going
						' through errorItemSetting. It therefore carries no format pattern or
						' array index, and its status never comes from an earlier check.
						Dim objErrorItem As New ErrorListItem
						' The entry is filled in by hand here. Only the key and the status are
						' set, and it is added to the same shared list that errorItemSetting uses.
						objErrorItem.ErrorItem_PROGRAM_KEY = PROGRAM_KEY.SendConfiguration_AddressInfo_AbbrNo
						objErrorItem.ErrorStatus = ERR_STATUS.Necessary
						Validater.ErrorLists.Add(objErrorItem)
					Else
						' The definition check runs only when the number is a valid positive
						' value, so one bad AbbrNo produces exactly one error entry.
						If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.AbbrNo, objDefObject.SendConfiguration.AddressInfo.AbbrNo)) Then
							' The definition check receives the original string, not the parsed
							' iAbbrNo. A value such as " 12" is therefore compared exactly as the
							' key holds it.
							errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_AbbrNo)
						End If
					End If

				' The FTP destination checks Address, Folder, PortNo, Anonymous and User in turn,
				' then Password under a temporary rule, then Passive and Proxy.
				Case "Ftp"
					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Address, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Address)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Address)
					End If


					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Folder, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Folder)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Folder)
					End If


					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.PortNo, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.PortNo)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_PortNo)
					End If


					' Anonymous is checked here first, and its raw value then decides whether a
					' password is required. That decision is made even when this check has just
					' failed.
					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Anonymous)
					End If


					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.User, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.User)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_User)
					End If

					' The flag is saved before the lines below overwrite it on the shared
					' definition object, so the model's own setting can be put back after the
					' Password check.
					OriginalPasswordNecessary = objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary

					'Password Necessity strings -> bool
					If (objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous <> String.Empty AndAlso objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous.ToUpper() = "true".ToUpper()) Then
						' For example, an Anonymous value of "True" or "TRUE" makes the FTP
						' password optional for this check only.
						objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = False
					Else
						' Any other Anonymous value makes the password required. This includes
						' "false", an empty string and Nothing, because a Nothing string compares
						' equal to String.Empty in VB.
						objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = True
					End If

					' This check runs with the temporary Necessary flag set just above. An
					' anonymous login can therefore pass with no password, while a named login
					' without one fails.
					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Password, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Password)
					End If

					' This restores the model's own Necessary flag. It has to stay after the
					' Password check and inside the Ftp case, next to the line that changed it.
					objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = OriginalPasswordNecessary


					' Passive and Proxy are checked after the flag has been restored, so their
					' checks are not affected by the temporary change.
					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Passive, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Passive)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Passive)
					End If


					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FtpServerMode.Proxy, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Proxy)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Proxy)
					End If


				' The SMB destination checks Host, User, Password and Folder. None of the four
				' depends on another field.
				Case "Smb"


					' Host is checked first, and each SMB field that fails adds its own entry
					' under its own key.
					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SmbMode.Host, objDefObject.SendConfiguration.AddressInfo.SmbMode.Host)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Host)
					End If


					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SmbMode.User, objDefObject.SendConfiguration.AddressInfo.SmbMode.User)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_User)
					End If


					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SmbMode.Password, objDefObject.SendConfiguration.AddressInfo.SmbMode.Password)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Password)
					End If


					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SmbMode.Folder, objDefObject.SendConfiguration.AddressInfo.SmbMode.Folder)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Folder)
					End If


				' The box destination always checks Name and BoxID. Password is checked only under
				' the condition below.
				Case "Box"


					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.BoxMode.Name, objDefObject.SendConfiguration.AddressInfo.BoxMode.Name)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_Name)
					End If

					' A box password is required only when auto format conversion and SMB
					' encryption are both on. A password made only of spaces counts as empty after
					' Trim.
					If objCheckObject.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv AndAlso objCheckObject.SendConfiguration.AddressInfo.BoxMode.IsSmbEncryption Then
						' Password.Trim is called directly, so the box password must not be
						' Nothing when both switches are on. A value of "   " trims to "" and is
						' recorded as an error.
						If (String.Empty.Equals(objCheckObject.SendConfiguration.AddressInfo.BoxMode.Password.Trim()) Or "".Equals(objCheckObject.SendConfiguration.AddressInfo.BoxMode.Password.Trim())) Then
							' This empty-password failure is not a chkDefineItem call. The entry
							' takes whatever status, pattern and index the shared Validater fields
							' hold at this point.
							errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_Password)
						End If
					End If

					' BoxID is checked whether or not the password rule applied above.
					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.BoxMode.BoxID, objDefObject.SendConfiguration.AddressInfo.BoxMode.BoxID)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_BoxID)
					End If


				' For Fax, only PhoneNumber is checked. Its FormatPattern list is rebuilt from
				' IsPrefixSuffix before the check.
				Case "Fax"
					' The fax number pattern is rewritten on objDefObject and is not restored, so
					' the list keeps this pattern after the call. Every Fax check clears the list
					' and adds one pattern first, so the result depends only on IsPrefixSuffix and
					' never on an earlier call.
					Select Case IsPrefixSuffix
						Case True
							' Clear followed by a single Add leaves exactly one pattern in the
							' list, whatever patterns it held before.
							objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Clear()
							' With prefix/suffix in use, the number may hold only digits, '*' and
							' '#', for example "0312*#".
							objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Add("([0-9*#])*")
						Case Else
							' The non-prefix branch also clears first, so a pattern added by an
							' earlier prefix call is not kept.
							objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Clear()
							' Without prefix/suffix, the pattern allows an optional leading "E-",
							' then digits and the characters P * # and -, with at most one T
							' between them. "E-03P1234T#5" is one example.
							objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Add("(E-)?[0-9P*#-]*[T]?[0-9P*#-]*")
					End Select


					' This check uses the pattern installed just above. The same definition object
					' therefore gives different results for the same number when IsPrefixSuffix
					' changes.
					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber, objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_FaxMode_PhoneNumber)
					End If



				' A group abbreviated-number destination checks only GroupAbbrNo.
				Case "GroupAbbr"


					' Follows the same rule as AbbrNo: the value must parse as an Integer of at
					' least 1, or it is recorded as Necessary without a definition check.
					Dim iGroupAbbrNo As Integer = 0
					' For example, "3" parses to 3 and goes on to the definition check. "-1", "x"
					' or Nothing skip that check and produce one Necessary entry instead.
					If (Not Integer.TryParse(objCheckObject.SendConfiguration.AddressInfo.GroupAbbrNo, iGroupAbbrNo)) OrElse _
						(iGroupAbbrNo < 1) Then
						Dim objErrorItem As New ErrorListItem
						objErrorItem.ErrorItem_PROGRAM_KEY = PROGRAM_KEY.SendConfiguration_AddressInfo_GroupAbbrNo
						objErrorItem.ErrorStatus = ERR_STATUS.Necessary
						Validater.ErrorLists.Add(objErrorItem)
					Else
						' As with AbbrNo, the original string is what the definition receives, not
						' the parsed number.
						If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.GroupAbbrNo, objDefObject.SendConfiguration.AddressInfo.GroupAbbrNo)) Then
							errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_GroupAbbrNo)
						End If
					End If


				' IP address fax checks Host and PortNo. Their failures are recorded under the
				' IpAdrfax keys.
				Case "IPAddressFax"


					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPAddressFaxMode.Host, objDefObject.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_IpAdrfax_Host)
					End If

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo, objDefObject.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_IpAdrfax_PortNo)
					End If

				' SIP fax checks only the phone number. A failure is recorded under the
				' Sipfax_TellNo key.
				Case "SipFax"
					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber, objDefObject.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_Sipfax_TellNo)
					End If

				' The WebDAV destination checks User, Password, Folder, Address, PortNo, Proxy and
				' Ssl. None of them is conditional on another, and each failure adds its own
				' entry.
				Case "WebDav"

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.User, objDefObject.SendConfiguration.AddressInfo.WebDavMode.User)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_User)
					End If

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Password, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Password)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Password)
					End If

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Folder, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Folder)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Folder)
					End If

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Address, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Address)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Address)
					End If

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.PortNo, objDefObject.SendConfiguration.AddressInfo.WebDavMode.PortNo)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_PortNo)
					End If

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Proxy, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Proxy)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Proxy)
					End If

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.WebDavMode.Ssl, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Ssl)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Ssl)
					End If

				' Email checks only the destination ToInfo. It is the address block's EmailMode,
				' separate from the notification EmailMode under NotificationMode.
				Case "Email"

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.EmailMode.ToInfo, objDefObject.SendConfiguration.AddressInfo.EmailMode.ToInfo)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_EmailMode_ToInfo)
					End If

				' Internet fax checks only its ToInfo.
				Case "Ifax"

					If Not (chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IfaxMode.ToInfo, objDefObject.SendConfiguration.AddressInfo.IfaxMode.ToInfo)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_IfaxMode_ToInfo)
					End If

				' T.38 IP fax checks either the direct fields or the SIP user name, then two
				' fields shared by both methods.
				Case "IPFaxT38"

					' String.Equals is an ordinal, case-sensitive comparison, so only exactly
					' "DirectMethod" selects the direct fields. Any other value, empty included,
					' is checked as the SIP server method.
					If (objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod.Equals("DirectMethod")) Then

						' Under the direct method, the address or URI and the port are checked
						' separately. Each adds its own entry on failure.
						If (Not chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI)) Then
							errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_IPAddressURI)
						End If

						If (Not chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber)) Then
							errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_PortNumber)
						End If

					Else

						' Under the SIP server method, only the user name is checked. The direct
						' address and port are skipped.
						If (Not chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName)) Then
							errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_SipServerMethod_SipUserName)
						End If

					End If

					' Line setting and connection mode apply to both transmission methods, so they
					' are checked outside the If.
					If (Not chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.LineSetting, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.LineSetting)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_LineSetting)
					End If

					If (Not chkDefineItem(objCheckObject.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode, objDefObject.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_ConnectionMode)
					End If

				' UniversalSend matches a label so that it takes no path through the other cases.
				' No fields are checked for it.
				Case "UniversalSend"

			End Select

			'TextPrintInfo Check - DateStamp
			If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.Enable, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.Enable)) Then
				' The date stamp's Enable is checked for every key. Its raw value then decides
				' below whether the stamp's details are checked at all.
				errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Enable)
			End If

			' Sub-fields are checked only when Enable is "true" in any letter case. An empty or
			' Nothing Enable skips them, because the String.Empty test is false for both. Enable
			' itself is checked against the definition above in every case.
			If (objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.Enable <> String.Empty AndAlso objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.Enable.ToUpper = "true".ToUpper) Then
				' DateType, TimeType, Only1stPage, Color, CharacterSize and Position are checked
				' only inside this enabled branch, and each is checked on its own.
				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.DateType, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.DateType)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_DateType)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.TimeType, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.TimeType)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_TimeType)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.Only1stPage, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.Only1stPage)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Only1stPage)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.Color, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.Color)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Color)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.CharacterSize, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.CharacterSize)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_CharacterSize)
				End If


				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.Position, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.Position)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Position)
				End If

				' Even the horizontal adjustment's Enable is checked only while the date stamp
				' itself is enabled.
				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Enable, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Enable)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Enable)
				End If

				' Direction is checked only when horizontal adjustment is on, and Value only when
				' the direction is "Left" or "Right". Any other direction, including one that
				' failed its own check, leaves Value unchecked.
				If (objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Enable <> String.Empty AndAlso objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Enable.ToUpper = "true".ToUpper) Then
					If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction)) Then
						errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Direction)
					End If

					' VB's = operator on strings treats Nothing as an empty string, so a Nothing
					' Direction matches neither value and Value is skipped, without an exception.
					If (objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction = "Left" OrElse _
					 objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction = "Right") Then

						If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value)) Then
							errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Value)
						End If
					End If
				End If

				' The vertical adjustment's Enable is checked whether or not horizontal adjustment
				' is on. The two axes do not depend on each other.
				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Enable, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Enable)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Enable)
				End If

				' The same rule applies vertically: Value is checked only for "Bottom" or "Top".
				If (objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Enable <> String.Empty AndAlso objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Enable.ToUpper = "true".ToUpper) Then
					If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction)) Then
						errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Direction)
					End If

					' For example, Direction "Top" leads to the Value check, while "Center" or ""
					' skips it. This holds even when Direction failed the definition check just
					' above.
					If (objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction = "Bottom" OrElse _
					 objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction = "Top") Then

						If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value)) Then
							errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Value)
						End If
					End If
				End If
			End If

			'TextPrintInfo Check - PageStamp
			If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.Enable, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.Enable)) Then
				' The page stamp's Enable is checked for every key, like the date stamp's.
				errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Enable)
			End If

			' The page stamp sub-fields follow the date stamp rules: each Enable and Direction
			' decides whether the fields under it are checked at all.
			If (objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.Enable <> String.Empty AndAlso objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.Enable.ToUpper = "true".ToUpper) Then
				' StartPage through Position are checked only while the page stamp is enabled. The
				' list of fields differs from the date stamp's, with StartChapter, StampCover and
				' StampCopyInsert in place of the date and time types.
				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.StartPage, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.StartPage)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StartPage)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.StartChapter, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.StartChapter)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StartChapter)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.Type, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.Type)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Type)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.StampCover, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.StampCover)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StampCover)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.StampCopyInsert, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.StampCopyInsert)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StampCopyInsert)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.Color, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.Color)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Color)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.CharacterPoint, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.CharacterPoint)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_CharacterPoint)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.Position, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.Position)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Position)
				End If

				' Horizontal Enable for the page stamp is itself checked only when the page stamp
				' is enabled.
				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Enable, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Enable)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Enable)
				End If

				If (objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Enable <> String.Empty AndAlso objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Enable.ToUpper = "true".ToUpper) Then
					If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction)) Then
						errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Direction)
					End If

					' Only "Left" or "Right" lead to the horizontal Value check. Any other
					' direction leaves Value unchecked.
					If (objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction = "Left" OrElse _
						 objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction = "Right") Then

						If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value)) Then
							errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Value)
						End If
					End If
				End If

				' The vertical axis of the page stamp is gated independently of the horizontal
				' axis.
				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Enable, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Enable)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Enable)
				End If

				If (objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Enable <> String.Empty AndAlso objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Enable.ToUpper = "true".ToUpper) Then
					If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction)) Then
						errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Direction)
					End If

					' Only "Bottom" or "Top" lead to the vertical Value check.
					If (objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction = "Bottom" OrElse _
						 objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction = "Top") Then

						If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value)) Then
							errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Value)
						End If
					End If
				End If
			End If

			'TextPrintInfo Check - Stamp
			If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.Enable, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Enable)) Then
				' The general stamp's Enable is checked for every key, and its raw value gates the
				' checks below.
				errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Enable)
			End If

			' Stamp sub-fields follow the same Enable, Direction and Value rules as the date and
			' page stamps.
			If (objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.Enable <> String.Empty AndAlso objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.Enable.ToUpper = "true".ToUpper) Then
				' Type, Color, Only1stPage, CharacterSize and Position are checked only while the
				' stamp is enabled.
				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.Type, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Type)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Type)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.Color, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Color)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Color)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.Only1stPage, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Only1stPage)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Only1stPage)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.CharacterSize, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.CharacterSize)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_CharacterSize)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.Position, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Position)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Position)
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Enable, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Enable)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Enable)
				End If

				' The horizontal adjustment rules below repeat those of the date stamp, on the
				' general stamp's own fields.
				If (objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Enable <> String.Empty AndAlso objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Enable.ToUpper = "true".ToUpper) Then
					If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction)) Then
						errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Direction)
					End If

					If (objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction = "Left" OrElse _
						 objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction = "Right") Then

						If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value)) Then
							errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Value)
						End If
					End If
				End If

				If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Enable, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Enable)) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Enable)
				End If

				' The vertical axis is gated on its own Enable, as for the other stamps.
				If (objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Enable <> String.Empty AndAlso objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Enable.ToUpper = "true".ToUpper) Then
					If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction)) Then
						errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Direction)
					End If

					If (objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction = "Bottom" OrElse _
						 objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction = "Top") Then

						If (Not chkDefineItem(objCheckObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value)) Then
							errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Value)
						End If
					End If
				End If
			End If

			' An enabled header/footer stamp needs a non-empty ID. This is only a length test; no
			' definition check applies to the ID.
			If objCheckObject.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.IsEnable Then
				' HeaderFooterID.Length is read directly, so the ID must not be Nothing when the
				' stamp is enabled. "" adds an entry, and any ID of one or more characters passes.
				If (objCheckObject.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.HeaderFooterID.Length = 0) Then
					errorItemSetting(PROGRAM_KEY.PrintConfiguration_TextPrintInfo_HeaderFooterStamp_HeaderFooterID)
				End If
			End If

			'Scan
			If (objCheckObject.EnableScanSetting.ToUpper() = "true".ToUpper) Then
				' The scan fields from here to the end of this block are checked only when
				' EnableScanSetting is "true" in any letter case, for example "True". ToUpper is
				' called on it directly, so it must not be Nothing.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.Resolution.Type, objDefObject.ScanConfiguration.Resolution.Type)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_Resolution_Type)
				End If


				If (Not chkDefineItem(objCheckObject.ScanConfiguration.FileFormat, objDefObject.ScanConfiguration.FileFormat)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_FileFormat)
				End If

				If Not (chkDefineItem(objCheckObject.ScanConfiguration.PdfMergeType, objDefObject.ScanConfiguration.PdfMergeType)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_PdfMergeType)
				End If

				If (Not chkDefineItem(objCheckObject.ScanConfiguration.OutputPageMode, objDefObject.ScanConfiguration.OutputPageMode)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_OutputPageMode)
				End If

				' PageUnit matters only when pages are split, and its failure is recorded under
				' ScanConfiguration_PageMode.
				If objCheckObject.ScanConfiguration.OutputPageMode = "SeparationPage" Then
					' Only the exact text "SeparationPage" brings PageUnit into the check. Every
					' other output mode leaves PageUnit unchecked.
					If Not (chkDefineItem(objCheckObject.ScanConfiguration.PageUnit, objDefObject.ScanConfiguration.PageUnit)) Then
						errorItemSetting(PROGRAM_KEY.ScanConfiguration_PageMode)
					End If
				End If

				If (Not chkDefineItem(objCheckObject.ScanConfiguration.DuplexMode, objDefObject.ScanConfiguration.DuplexMode)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_DuplexMode)
				End If

				If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalImage.Type, objDefObject.ScanConfiguration.OriginalImage.Type)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalImage_Type)
				End If

				' Colour AutoInfo is checked only inside the scan block. Its raw value then
				' decides below whether the colour mode is checked.
				If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ColorInfo.AutoInfo, objDefObject.JobCommonConfiguration.ColorInfo.AutoInfo)) Then
					errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ColorInfo_AutoInfo)
				End If

				' The colour mode is checked only when automatic colour is exactly "false" in any
				' case. Any other value skips it, even one that failed the AutoInfo check.
				If (objCheckObject.JobCommonConfiguration.ColorInfo.AutoInfo.ToUpper() = "false".ToUpper) Then
					' For example, an AutoInfo of "False" leads to the Mode check, while "true" or
					' "" skips it.
					If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ColorInfo.Mode, objDefObject.JobCommonConfiguration.ColorInfo.Mode)) Then
						errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ColorInfo_Mode)
					End If
				End If

				' Automatic exposure is checked here, and its raw value then gates the two density
				' fields below.
				If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.AutoExpo, objDefObject.JobCommonConfiguration.ImageAdjust.AutoExpo)) Then
					errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_AutoExpo)
				End If

				' Manual density values are checked only when automatic exposure is off.
				' Brightness below is checked either way.
				If (objCheckObject.JobCommonConfiguration.ImageAdjust.AutoExpo.ToUpper() = "false".ToUpper) Then
					' MonochromeDensity and BackGroundDensity are checked only when automatic
					' exposure is "false". Each adds its own entry on failure.
					If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.MonochromeDensity, objDefObject.JobCommonConfiguration.ImageAdjust.MonochromeDensity)) Then
						errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_MonochromeDensity)
					End If

					If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.BackGroundDensity, objDefObject.JobCommonConfiguration.ImageAdjust.BackGroundDensity)) Then
						errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_BackGroundDensity)
					End If
				End If

				' Brightness sits outside the AutoExpo branch, so it is checked on every
				' scan-enabled key.
				If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Brightness, objDefObject.JobCommonConfiguration.ImageAdjust.Brightness)) Then
					errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Brightness)
				End If

				' Automatic original size is checked here, and its raw value then gates SizeCode
				' and the fields that depend on it.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalSize.AutoInfo, objDefObject.ScanConfiguration.OriginalSize.AutoInfo)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalSize_AutoInfo)
				End If

				' Size code and its dependent fields are checked only when automatic size
				' detection is off.
				If (objCheckObject.ScanConfiguration.OriginalSize.AutoInfo.ToUpper() = "false".ToUpper) Then
					' SizeCode is checked first. Its raw value then chooses between the custom
					' dimensions and the feed direction.
					If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalSize.SizeCode, objDefObject.ScanConfiguration.OriginalSize.SizeCode)) Then
						errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalSize_SizeCode)
					End If

					' Only the exact text "Custom" selects the dimension checks. Any other code,
					' including one that failed the check above, goes to the feed direction check.
					If (objCheckObject.ScanConfiguration.OriginalSize.SizeCode = "Custom") Then
						' A custom original size checks the key's Dimension against the
						' definition's Dimension2. Standard sizes check the feed direction
						' instead.
						If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalSize.Dimension.X, objDefObject.ScanConfiguration.OriginalSize.Dimension2.X)) Then
							' X and Y are checked separately, each against the matching member of
							' Dimension2. A size with both values out of range adds two entries.
							errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_X)
						End If
						If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalSize.Dimension.Y, objDefObject.ScanConfiguration.OriginalSize.Dimension2.Y)) Then
							errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_Y)
						End If
					Else
						' Standard sizes check FeedDirection instead of the dimensions.
						If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalSize.FeedDirection, objDefObject.ScanConfiguration.OriginalSize.FeedDirection)) Then
							errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalSize_FeedDirection)
						End If
					End If
				End If

				' The orientation direction is checked on every scan-enabled key, with no switch
				' in front of it.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalOrientation.Direction, objDefObject.ScanConfiguration.OriginalOrientation.Direction)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalOrientation_Direction)
				End If


				' Automatic binding is checked here, and its raw value then gates the direction
				' check below.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.Bind.AutoInfo, objDefObject.ScanConfiguration.Bind.AutoInfo)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_Bind_AutoInfo)
				End If

				' The binding direction is checked only when it is set by hand.
				If (objCheckObject.ScanConfiguration.Bind.AutoInfo.ToUpper() = "false".ToUpper) Then
					' For example, a Bind AutoInfo of "FALSE" leads to the direction check.
					' Bind.Value is checked separately further down, on every key.
					If (Not chkDefineItem(objCheckObject.ScanConfiguration.Bind.Direction, objDefObject.ScanConfiguration.Bind.Direction)) Then
						errorItemSetting(PROGRAM_KEY.ScanConfiguration_Bind_Direction)
					End If
				End If


				' SpecialOriginModeType and Thick are checked on every scan-enabled key, with no
				' switch in front of them.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.SpecialOriginModeType, objDefObject.ScanConfiguration.SpecialOriginModeType)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_SpecialOriginModeType)
				End If

				If (Not chkDefineItem(objCheckObject.ScanConfiguration.Thick, objDefObject.ScanConfiguration.Thick)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_Thick)
				End If


				' BookCopy Enable is checked here, and its raw value then gates BookCopyType and
				' Bind below.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.BookCopy.Enable, objDefObject.ScanConfiguration.BookCopy.Enable)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_BookCopy_Enable)
				End If

				' Book copy type and binding are checked only when book copy is enabled.
				If (objCheckObject.ScanConfiguration.BookCopy.Enable.ToUpper() = "true".ToUpper) Then
					' The book copy type and binding are checked only when book copy is "true".
					If (Not chkDefineItem(objCheckObject.ScanConfiguration.BookCopy.BookCopyType, objDefObject.ScanConfiguration.BookCopy.BookCopyType)) Then
						errorItemSetting(PROGRAM_KEY.ScanConfiguration_BookCopy_BookCopyType)
					End If

					If (Not chkDefineItem(objCheckObject.ScanConfiguration.BookCopy.Bind, objDefObject.ScanConfiguration.BookCopy.Bind)) Then
						errorItemSetting(PROGRAM_KEY.ScanConfiguration_BookCopy_Bind)
					End If
				End If


				' The X and Y zoom values are checked separately. Zoom.AutoInfo is checked outside
				' the scan block, further down.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.Zoom.XYZoom.X, objDefObject.ScanConfiguration.Zoom.XYZoom.X)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_Zoom_XYZoom_X)
				End If
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.Zoom.XYZoom.Y, objDefObject.ScanConfiguration.Zoom.XYZoom.Y)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_Zoom_XYZoom_Y)
				End If

				' CoverAndDuplex, DividedReading, NegPosReverse and NoImageAreaErase are each
				' checked on every scan-enabled key.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.CoverAndDuplex, objDefObject.ScanConfiguration.CoverAndDuplex)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_CoverAndDuplex)
				End If

				If (Not chkDefineItem(objCheckObject.ScanConfiguration.DividedReading, objDefObject.ScanConfiguration.DividedReading)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_DividedReading)
				End If

				If (Not chkDefineItem(objCheckObject.ScanConfiguration.NegPosReverse, objDefObject.ScanConfiguration.NegPosReverse)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_NegPosReverse)
				End If

				If (Not chkDefineItem(objCheckObject.ScanConfiguration.NoImageAreaErase, objDefObject.ScanConfiguration.NoImageAreaErase)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_NoImageAreaErase)
				End If

				' FrameErase is checked against its definition, and its raw value then decides
				' below whether the other edges are checked.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalErase.FrameErase, objDefObject.ScanConfiguration.OriginalErase.FrameErase)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalErase_FrameErase)
				End If

				If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalErase.Center, objDefObject.ScanConfiguration.OriginalErase.Center)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalErase_Center)
				End If

				If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalErase.Top, objDefObject.ScanConfiguration.OriginalErase.Top)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalErase_Top)
				End If

				' Top is checked above in every case. Bottom, Left and Right are checked only when
				' frame erase is off.
				If (objCheckObject.ScanConfiguration.OriginalErase.FrameErase.ToUpper() = "false".ToUpper) Then
					' Bottom, Left and Right are checked only when FrameErase is "false". With
					' frame erase on, only Top and Center are checked.
					If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalErase.Bottom, objDefObject.ScanConfiguration.OriginalErase.Bottom)) Then
						errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalErase_Bottom)
					End If

					If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalErase.Left, objDefObject.ScanConfiguration.OriginalErase.Left)) Then
						errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalErase_Left)
					End If

					If (Not chkDefineItem(objCheckObject.ScanConfiguration.OriginalErase.Right, objDefObject.ScanConfiguration.OriginalErase.Right)) Then
						errorItemSetting(PROGRAM_KEY.ScanConfiguration_OriginalErase_Right)
					End If
				End If

				' DoneStamp is the last check inside the scan block.
				If (Not chkDefineItem(objCheckObject.ScanConfiguration.DoneStamp, objDefObject.ScanConfiguration.DoneStamp)) Then
					errorItemSetting(PROGRAM_KEY.ScanConfiguration_DoneStamp)
				End If

			End If

			'Communication
			If (objCheckObject.EnableCommunicationSetting.ToUpper() = "true".ToUpper) Then
				' The communication fields from here are checked only when
				' EnableCommunicationSetting is "true" in any letter case. ToUpper is called on it
				' directly, so it must not be Nothing.
				If (Not chkDefineItem(objCheckObject.SendConfiguration.NotificationMode.Notification, objDefObject.SendConfiguration.NotificationMode.Notification)) Then
					errorItemSetting(PROGRAM_KEY.SendConfiguration_NotificationMode_Notification)
				End If

				' A notification address is checked only when notification is on.
				If (objCheckObject.SendConfiguration.NotificationMode.Notification.ToUpper() = "true".ToUpper) Then
					' The notification address is checked only when Notification is "true". It is
					' the NotificationMode EmailMode, separate from the destination address
					' checked in the Email case.
					If (Not chkDefineItem(objCheckObject.SendConfiguration.NotificationMode.EmailMode.ToInfo, objDefObject.SendConfiguration.NotificationMode.EmailMode.ToInfo)) Then
						errorItemSetting(PROGRAM_KEY.SendConfiguration_NotificationMode_EmailMode_ToInfo)
					End If
				End If


				' The subject and body numbers are checked on every communication-enabled key.
				If (Not chkDefineItem(objCheckObject.SendConfiguration.EmailInfo.SubjectNo, objDefObject.SendConfiguration.EmailInfo.SubjectNo)) Then
					errorItemSetting(PROGRAM_KEY.SendConfiguration_EmailInfo_SubjectNo)
				End If

				If (Not chkDefineItem(objCheckObject.SendConfiguration.EmailInfo.ContentsNo, objDefObject.SendConfiguration.EmailInfo.ContentsNo)) Then
					errorItemSetting(PROGRAM_KEY.SendConfiguration_EmailInfo_ContentsNo)
				End If

				' QuickSend and PollingSend are checked on their own, with no switch in front of
				' them.
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.QuickSend, objDefObject.FaxConfiguration.FaxSendMode.QuickSend)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_QuickSend)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.PollingSend, objDefObject.FaxConfiguration.FaxSendMode.PollingSend)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_PollingSend)
				End If

				' The FCode switch is checked here, and its raw value then gates TxSUB, and in
				' some cases TxPWD, below.
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.FCode, objDefObject.FaxConfiguration.FaxSendMode.FCode)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_FCode)
				End If

				' The F-code subaddress is checked only when F-code sending is on.
				If (objCheckObject.FaxConfiguration.FaxSendMode.FCode.ToUpper() = "true".ToUpper) Then
					' The F-code subaddress is checked only when F-code sending is "true".
					If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.TxSUB, objDefObject.FaxConfiguration.FaxSendMode.TxSUB)) Then
						errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxSUB)
					End If

					' When PasswordSend is "true", TxPWD is checked in the PasswordSend block
					' further down. Leaving it out here means a key with both F-code and password
					' send enabled gets at most one TxPWD error entry.
					If (objCheckObject.FaxConfiguration.FaxSendMode.PasswordSend.ToUpper() <> "true".ToUpper) Then
						' This TxPWD check runs only when F-code is on and PasswordSend is not
						' "true". It applies no non-empty rule.
						If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.TxPWD, objDefObject.FaxConfiguration.FaxSendMode.TxPWD)) Then
							errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxPWD)
						End If
					End If
				End If

				' The PasswordSend switch is checked against its definition whether or not F-code
				' is on.
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.PasswordSend, objDefObject.FaxConfiguration.FaxSendMode.PasswordSend)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_PasswordSend)
				End If

				If (objCheckObject.FaxConfiguration.FaxSendMode.PasswordSend.ToUpper() = "true".ToUpper) Then
					If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.TxPWD, objDefObject.FaxConfiguration.FaxSendMode.TxPWD)) Then
						' ElseIf applies the non-empty rule only after the definition check
						' passes, so TxPWD adds at most one entry here. When password send is on,
						' an empty password fails even if the definition would allow an empty
						' value.
						errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxPWD)
					ElseIf (objCheckObject.FaxConfiguration.FaxSendMode.TxPWD.Length = 0) Then
						' For example, with PasswordSend "true", a TxPWD of "" that the definition
						' accepts still adds an entry here. "1234" passes when the definition
						' accepts it.
						errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxPWD)
					End If
				End If

				' The timer Enable is checked here, and its raw value then gates Hour and Minute
				' below.
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.Timer.Enable, objDefObject.FaxConfiguration.FaxSendMode.Timer.Enable)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_Enable)
				End If

				' Hour and minute are checked only when timed sending is enabled.
				If (objCheckObject.FaxConfiguration.FaxSendMode.Timer.Enable.ToUpper() = "true".ToUpper) Then
					' Hour and Minute are checked separately, so a time with both parts out of
					' range adds two entries.
					If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Hour, objDefObject.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Hour)) Then
						errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Hour)
					End If

					If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Minute, objDefObject.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Minute)) Then
						errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Minute)
					End If
				End If
			End If

			'ScanConfig
			'MFP Spec
			If (Not chkDefineItem(objCheckObject.ScanConfiguration.Mirror, objDefObject.ScanConfiguration.Mirror)) Then
				' The checks from here on run for every key, whatever the scan and communication
				' switches are. Mirror is the first of them.
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_Mirror)
			End If

			'ScanConfig
			'MFP Spec

			If Not (chkDefineItem(objCheckObject.ScanConfiguration.Resolution.Dpi.X, objDefObject.ScanConfiguration.Resolution.Dpi.X)) Then
				' The DPI values are checked outside the scan block, while Resolution.Type is
				' checked only inside it.
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_Resolution_Dpi_X)
			End If

			If Not (chkDefineItem(objCheckObject.ScanConfiguration.Resolution.Dpi.Y, objDefObject.ScanConfiguration.Resolution.Dpi.Y)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_Resolution_Dpi_Y)
			End If

			' The PDF encryption level and passwords are checked for every key. None of these
			' checks depends on EncipherLevel or EnableAuthority in this code.
			If (Not chkDefineItem(objCheckObject.ScanConfiguration.EncipherPdfSetting.EncipherLevel, objDefObject.ScanConfiguration.EncipherPdfSetting.EncipherLevel)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_EncipherLevel)
			End If

			If (Not chkDefineItem(objCheckObject.ScanConfiguration.EncipherPdfSetting.OpenPassword, objDefObject.ScanConfiguration.EncipherPdfSetting.OpenPassword)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_OpenPassword)
			End If

			If (Not chkDefineItem(objCheckObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.EnableAuthority, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.EnableAuthority)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_EnableAuthority)
			End If


			' ChangeAuthorizePassword is checked even when EnableAuthority is off, because nothing
			' here branches on that switch.
			If (Not chkDefineItem(objCheckObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.ChangeAuthorizePassword, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.ChangeAuthorizePassword)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ChangeAuthorizePassword)
			End If

			If (Not chkDefineItem(objCheckObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.PermitPrintLevel, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.PermitPrintLevel)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitPrintLevel)
			End If


			If (Not chkDefineItem(objCheckObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.PermitChangeLevel, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.PermitChangeLevel)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitChangeLevel)
			End If

			If (Not chkDefineItem(objCheckObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.ExtractImage, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.ExtractImage)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ExtractImage)
			End If

			' Zoom.AutoInfo is checked for every key, while the XYZoom X and Y values are checked
			' only inside the scan block.
			If (Not chkDefineItem(objCheckObject.ScanConfiguration.Zoom.AutoInfo, objDefObject.ScanConfiguration.Zoom.AutoInfo)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_Zoom_AutoInfo)
			End If

			' Bind.Value is checked for every key, while Bind.Direction is checked only for
			' scan-enabled keys with manual binding.
			If (Not chkDefineItem(objCheckObject.ScanConfiguration.Bind.Value, objDefObject.ScanConfiguration.Bind.Value)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_Bind_Value)
			End If


			If (Not chkDefineItem(objCheckObject.ScanConfiguration.CatalogShot, objDefObject.ScanConfiguration.CatalogShot)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_CatalogShot)
			End If

			' The S/MIME encryption and signature settings are each checked for every key.
			If (Not chkDefineItem(objCheckObject.ScanConfiguration.Smime.Encryption, objDefObject.ScanConfiguration.Smime.Encryption)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_Smime_Encryption)
			End If

			If (Not chkDefineItem(objCheckObject.ScanConfiguration.Smime.Signature, objDefObject.ScanConfiguration.Smime.Signature)) Then
				errorItemSetting(PROGRAM_KEY.ScanConfiguration_Smime_Signature)
			End If

			' Job Common Configuration Check
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.JobType, objDefObject.JobCommonConfiguration.JobInfo.JobType)) Then
				' The job type is checked with no switch in front of it.
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_JobType)
			End If

			' JobName is tested in turn against the definition, at most 30 characters, and at most
			' 45 bytes in UTF-8. Only the first failing test adds an entry. Twenty characters of 3
			' UTF-8 bytes each pass the 30-character limit, but they take 60 bytes and fail the
			' byte limit. Fifteen such characters take exactly 45 bytes and pass.
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.JobName, objDefObject.JobCommonConfiguration.JobInfo.JobName)) Then
				' The length and byte tests below run only when the definition check passes, so a
				' failing name adds one entry at most.
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_JobName)
			ElseIf objCheckObject.JobCommonConfiguration.JobInfo.JobName.Length > 30 Then
				' For example, a name of 31 characters that the definition accepts fails here,
				' while one of 30 characters goes on to the byte test.
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_JobName)
			ElseIf Not chkUTF8MaxLength(objCheckObject.JobCommonConfiguration.JobInfo.JobName, 45) Then
				' chkUTF8MaxLength sets ErrorStatus to MaxLength before it returns False, so the
				' entry built here records MaxLength.
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_JobName)
			End If

			' BoxID and the three BoxAttribute fields are checked on their own, each under its own
			' key.
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.BoxID, objDefObject.JobCommonConfiguration.JobInfo.BoxID)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxID)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.BoxAttribute.Category, objDefObject.JobCommonConfiguration.JobInfo.BoxAttribute.Category)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxAttribute_Category)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.BoxAttribute.Type, objDefObject.JobCommonConfiguration.JobInfo.BoxAttribute.Type)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxAttribute_Type)
			End If


			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.BoxAttribute.Attribute, objDefObject.JobCommonConfiguration.JobInfo.BoxAttribute.Attribute)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxAttribute_Attribute)
			End If

			' The job password is checked against its definition only. No non-empty rule is
			' applied here.
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.Password, objDefObject.JobCommonConfiguration.JobInfo.Password)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_Password)
			End If

			' A missing list counts as an empty one, so "0" is checked against the allowed
			' ArraySize. Each element present is also checked against the single BoxJobID
			' definition, and every failing element adds its own entry.
			If (objCheckObject.JobCommonConfiguration.JobInfo.BoxJobIDList Is Nothing) Then
				' For example, a key with no BoxJobIDList is checked as a list of size "0". It
				' passes only if the definition's ArraySize allows zero.
				If (Not chkDefineItem("0", objDefObject.JobCommonConfiguration.JobInfo.BoxJobIDList.ArraySize)) Then
					errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxJobIDList_ArraySize)
				End If
			Else
				' The element count is passed as a string because chkDefineItem takes the item
				' value as text, the same form used in the Nothing branch.
				If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.BoxJobIDList.Count.ToString(), objDefObject.JobCommonConfiguration.JobInfo.BoxJobIDList.ArraySize)) Then
					' The size check and the element checks are independent. A list that is too
					' long still has each of its elements checked.
					errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxJobIDList_ArraySize)
				End If
				' An empty list gives the range 0 To -1, so the loop runs no iterations and only
				' the size is checked.
				For i As Integer = 0 To objCheckObject.JobCommonConfiguration.JobInfo.BoxJobIDList.Count - 1
					' Every element is compared with the same BoxJobID definition. For example, a
					' list of three IDs in which the second fails adds one entry with index 1.
					If Not (chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.BoxJobIDList(i), objDefObject.JobCommonConfiguration.JobInfo.BoxJobIDList.BoxJobID)) Then
						' The index is stored in the shared field before errorItemSetting runs, so
						' the entry records which element failed.
						Validater.ErrorArrayPoint = i
						errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxJobIDList_BoxJobID)
					End If
				Next
			End If

			' ProofPrint and the track and lock settings that follow are each checked for every
			' key.
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.ProofPrint, objDefObject.JobCommonConfiguration.JobInfo.ProofPrint)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_ProofPrint)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.TrackInfo.TrackName, objDefObject.JobCommonConfiguration.JobInfo.TrackInfo.TrackName)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_TrackInfo_TrackName)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.TrackInfo.TrackPassword, objDefObject.JobCommonConfiguration.JobInfo.TrackInfo.TrackPassword)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_TrackInfo_TrackPassword)
			End If

			' The lock job ID and lock password are checked separately, each against its own
			' definition.
			If Not (chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.LockJobInfo.LockJobID, objDefObject.JobCommonConfiguration.JobInfo.LockJobInfo.LockJobID)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_LockJobInfo_LockJobID)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.JobInfo.LockJobInfo.LockPassword, objDefObject.JobCommonConfiguration.JobInfo.LockJobInfo.LockPassword)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_JobInfo_LockJobInfo_LockPassword)
			End If

			' The colour fields below are checked for every key. Colour AutoInfo and Mode were
			' checked only for scan-enabled keys.
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ColorInfo.BiColor, objDefObject.JobCommonConfiguration.ColorInfo.BiColor)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ColorInfo_BiColor)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ColorInfo.GlossMode, objDefObject.JobCommonConfiguration.ColorInfo.GlossMode)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ColorInfo_GlossMode)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ColorInfo.TextLevel, objDefObject.JobCommonConfiguration.ColorInfo.TextLevel)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ColorInfo_TextLevel)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ColorInfo.MonoColor.Mode, objDefObject.JobCommonConfiguration.ColorInfo.MonoColor.Mode)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ColorInfo_MonoColor_Mode)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ColorInfo.MonoColor.Color, objDefObject.JobCommonConfiguration.ColorInfo.MonoColor.Color)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ColorInfo_MonoColor_Color)
			End If

			' The BaseColor Color is checked even when BaseColor Enable is off, because nothing
			' here branches on Enable.
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ColorInfo.BaseColor.Enable, objDefObject.JobCommonConfiguration.ColorInfo.BaseColor.Enable)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ColorInfo_BaseColor_Enable)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ColorInfo.BaseColor.Color, objDefObject.JobCommonConfiguration.ColorInfo.BaseColor.Color)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ColorInfo_BaseColor_Color)
			End If

			' Contrast through Sharpness and the four balance values are each checked for every
			' key, with no switch in front of them.
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Contrast, objDefObject.JobCommonConfiguration.ImageAdjust.Contrast)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Contrast)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Saturation, objDefObject.JobCommonConfiguration.ImageAdjust.Saturation)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Saturation)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Red, objDefObject.JobCommonConfiguration.ImageAdjust.Red)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Red)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Green, objDefObject.JobCommonConfiguration.ImageAdjust.Green)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Green)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Blue, objDefObject.JobCommonConfiguration.ImageAdjust.Blue)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Blue)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Hue, objDefObject.JobCommonConfiguration.ImageAdjust.Hue)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Hue)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Density, objDefObject.JobCommonConfiguration.ImageAdjust.Density)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Density)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Sharpness, objDefObject.JobCommonConfiguration.ImageAdjust.Sharpness)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Sharpness)
			End If

			' The yellow, magenta, cyan and black balance values are checked separately, so each
			' one out of range adds its own entry.
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Balance.Yellow, objDefObject.JobCommonConfiguration.ImageAdjust.Balance.Yellow)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Yellow)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Balance.Magenta, objDefObject.JobCommonConfiguration.ImageAdjust.Balance.Magenta)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Magenta)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Balance.Cyan, objDefObject.JobCommonConfiguration.ImageAdjust.Balance.Cyan)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Cyan)
			End If

			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.Balance.Black, objDefObject.JobCommonConfiguration.ImageAdjust.Balance.Black)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Black)
			End If

			' CreateMode is the last of the image adjustment checks.
			If (Not chkDefineItem(objCheckObject.JobCommonConfiguration.ImageAdjust.CreateMode, objDefObject.JobCommonConfiguration.ImageAdjust.CreateMode)) Then
				errorItemSetting(PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_CreateMode)
			End If

			' FaxCapability is checked here, and its raw value then gates the fax line and option
			' checks below. ToUpper is called on it directly, so it must not be Nothing.
			If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.FaxCapability, objDefObject.FaxConfiguration.FaxCommonMode.FaxCapability)) Then
				errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_FaxCapability)
			End If

			' Line, overseas, ECM, modem and original options are checked only when the fax
			' capability is "true".
			If (objCheckObject.FaxConfiguration.FaxCommonMode.FaxCapability.ToUpper() = "true".ToUpper) Then
				' The line AutoInfo is checked only when the fax capability is "true".
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.CommLine.AutoInfo, objDefObject.FaxConfiguration.FaxCommonMode.CommLine.AutoInfo)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_CommLine_AutoInfo)
				End If
				' A line of "None" is not checked. Any other line must be allowed by the
				' definition's Line entry.
				If (objCheckObject.FaxConfiguration.FaxCommonMode.CommLine.CommLine <> "None" AndAlso _
					Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.CommLine.CommLine, objDefObject.FaxConfiguration.FaxCommonMode.CommLine.Line)) Then
					' The key's CommLine value is checked against the definition's Line entry, and
					' a failure is recorded under the CommLine_Line key.
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_CommLine_Line)
				End If
				' Overseas, Ecm and V34Modem are each checked only while the fax capability is on.
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.Overseas, objDefObject.FaxConfiguration.FaxCommonMode.Overseas)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Overseas)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.Ecm, objDefObject.FaxConfiguration.FaxCommonMode.Ecm)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Ecm)
				End If


				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.V34Modem, objDefObject.FaxConfiguration.FaxCommonMode.V34Modem)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_V34Modem)
				End If

				' The InOutSide Enable and Side fields are checked independently. Side is checked
				' even when Enable is off.
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.InOutSide.Enable, objDefObject.FaxConfiguration.FaxCommonMode.InOutSide.Enable)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_InOutSide_Enable)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.InOutSide.Side, objDefObject.FaxConfiguration.FaxCommonMode.InOutSide.Side)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_InOutSide_Side)
				End If


				' NumberOfOriginal and Check are the last fields inside the fax capability block.
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.NumberOfOriginal, objDefObject.FaxConfiguration.FaxCommonMode.NumberOfOriginal)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_NumberOfOriginal)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.FaxCommonMode.Check, objDefObject.FaxConfiguration.FaxCommonMode.Check)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Check)
				End If

			End If

			' IfaxMode
			If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.IfaxCapability, objDefObject.FaxConfiguration.IfaxMode.Capability.IfaxCapability)) Then
				' IfaxCapability is checked for every key. Its raw value then gates the capability
				' details below.
				errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_IfaxCapability)
			End If

			' Resolution, paper width and compression capabilities are checked only when Internet
			' fax capability is on. An empty or Nothing value skips them.
			If (objCheckObject.FaxConfiguration.IfaxMode.Capability.IfaxCapability <> String.Empty AndAlso _
				objCheckObject.FaxConfiguration.IfaxMode.Capability.IfaxCapability.ToUpper() = "true".ToUpper) Then
				' The five resolution capabilities are checked separately, each under its own key.
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_100, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_100)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_100)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_200, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_200)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_200)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol300_300, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol300_300)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol300_300)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol400_400, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol400_400)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol400_400)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol600_600)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth1, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth1)) Then
					' The three width capabilities are numbered 1 to 3 on the objects and recorded
					' under the A4, B4 and A3 keys, in that order.
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth2, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth2)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthB4)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth3, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth3)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA3)
				End If

				' The four compression capabilities are checked separately, so each failing one
				' adds its own entry.
				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.Compression.Mh, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mh)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_Compression_Mh)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.Compression.Mr, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mr)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_Compression_Mr)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.Compression.Mmr, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mmr)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_Compression_Mmr)
				End If

				If (Not chkDefineItem(objCheckObject.FaxConfiguration.IfaxMode.Capability.Compression.Jbig, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Jbig)) Then
					errorItemSetting(PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_Compression_Jbig)
				End If
			End If

			' Entries added directly, without errorItemSetting, also count here, so any recorded
			' problem makes the result False.
			If Validater.ErrorLists.Count > 0 Then
				' The list still holds these entries after the return. Callers that need them must
				' read them before the next Valid call clears the list.
				Return False
			End If
			' True is returned only when the list is empty, that is, when no check in this call
			' added an entry.
			Return True
		End Function


		''' <summary>
		''' Every member is Shared, so an instance holds no state of its own.
		''' </summary>
		Public Sub New()
		End Sub

		''' <summary>
		''' Checks to see if the string will exceed the maximum length allowed in UTF8
		''' </summary>
		''' <param name="strValue">Input String</param>
		''' <param name="intCapacity">Max size of Rom in Bytes</param>
		Private Shared Function chkUTF8MaxLength(ByVal strValue As String, ByVal intCapacity As Integer) As Boolean
			' The result starts as True, so Nothing and "" pass without being encoded.
			Dim boolReturn As Boolean = True
			If strValue IsNot Nothing AndAlso strValue.Length > 0 Then
				If strValue IsNot Nothing AndAlso strValue.Length > 0 Then
					' The limit is in encoded bytes, not characters, so multibyte text reaches the
					' limit with fewer characters than String.Length would suggest.
					Dim strB As Byte() = System.Text.Encoding.GetEncoding("utf-8").GetBytes(strValue)
					' For example, with a limit of 45, text that encodes to 45 bytes passes and
					' text that encodes to 46 bytes fails. "abc" takes 3 bytes.
					If strB IsNot Nothing AndAlso strB.Length > intCapacity Then
						' The status is written to the shared field before returning, so the
						' caller's errorItemSetting records MaxLength for this failure.
						Validater.ErrorStatus = ERR_STATUS.MaxLength
						boolReturn = False
					End If
				End If
			End If

			' True means the text fits within intCapacity bytes, or that it was Nothing or empty.
			Return boolReturn
		End Function

#End Region

	End Class
End Namespace
