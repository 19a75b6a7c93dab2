' Turns device setting values, mostly fixed strings, booleans and small codes, into display text
' read from the class's my* fields for the settings views. Most methods are standalone lookups
' that return an empty string or "-" for anything they don't recognise, so a caller can put the
' result straight into a cell. A few build composite text: GetAddressPhone summarises an address
' per send mode, GetUserPrintEnabled and GetTrackPrintEnabled reduce a permission set to an all,
' none or partial label, and GetLimitManage and GetCounterLimit join limits and counters into one
' string. The shared ChangeListViewSize and the column lookups both walk a CListColumnCollection,
' and its visible entries must line up, in order, with the list view's columns.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device

Namespace GUI

    Partial Public Class CParameterInfo


#Region "Class Variables"


#End Region

        ''' <summary>
        ''' Maps an edit mode to its status text, which is taken by position from myEditModeString.
        ''' Addition, Edit and NoEdit use slots 0 to 2, and Delete, MoveUp, MoveDown and Copy use
        ''' slots 4 to 7.
        ''' </summary>
        Public Function GetStatusMessage(ByVal objEditFlag As EEditFlag) As String

            Select Case objEditFlag
                Case EEditFlag.Addition
                    Return myEditModeString(0)
                Case EEditFlag.Edit
                    Return myEditModeString(1)
                Case EEditFlag.NoEdit
                    Return myEditModeString(2)
                ' Reference returns an empty string rather than an array entry, so slot 3 of
                ' myEditModeString is never read by this method.
                Case EEditFlag.Reference
                    Return ""
                Case EEditFlag.Delete
                    Return myEditModeString(4)
                Case EEditFlag.MoveUp
                    Return myEditModeString(5)
                Case EEditFlag.MoveDown
                    Return myEditModeString(6)
                Case EEditFlag.Copy
                    Return myEditModeString(7)
                ' Any other flag value also gives an empty string, so the caller can show a blank
                ' status without checking first.
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' Matching is exact and case-sensitive on the stored type names, so "book" or "Book "
        ''' falls through to the empty string.
        ''' </summary>
        Public Function GetBookCopyTypeName(ByVal strType As String) As String

            Select Case strType
                Case "Book"
                    Return myBookCopyTypeNameBook
                Case "Divide"
                    Return myBookCopyTypeNameDivide
                Case "FrontCover"
                    Return myBookCopyTypeNameFront
                Case "FrontRearCover"
                    Return myBookCopyTypeNameFrontRear
                Case Else
                    Return ""
            End Select

        End Function
        ''' <summary>
        ''' Only the two stored bind values are recognised. Anything else, including Nothing, gives
        ''' an empty string.
        ''' </summary>
        Public Function GetBookCopyBindName(ByVal strBind As String) As String

            Select Case strBind
                Case "RightBind"
                    Return myBookCopyBindNameRight
                Case "LeftBind"
                    Return myBookCopyBindNameLeft
                Case Else
                    Return ""
            End Select

        End Function
        Public Function GetPageCopyBindName(ByVal strBind As String) As String

            Select Case strBind
                Case "LeftBind"
                    Return myPageCopyBindNameRight
                Case "RightBind"
                    Return myPageCopyBindNameLeft
                Case Else
                    Return ""
            End Select

        End Function
        ''' <summary>
        ''' Only "Left" and "Top" are recognised. Any other direction gives an empty string.
        ''' </summary>
        Public Function GetBindDirectionName(ByVal strBindDirection As String, _
                                             ByVal enmSendGroupType As SendGroupType) As String

            Select Case strBindDirection
                Case "Left"
                    Return myBindDirectionNameLeft
                Case "Top"
                    Return myBindDirectionNameTop
                Case Else
                    Return ""
            End Select

        End Function
        ''' <summary>
        ''' Covers all four edges. The match is case-sensitive, and any other value gives an empty
        ''' string.
        ''' </summary>
        Public Function GetOrientationName(ByVal strBindDirection As String) As String

            Select Case strBindDirection
                Case "Top"
                    Return myDirectionNameTop
                Case "Bottom"
                    Return myDirectionNameBottom
                Case "Left"
                    Return myDirectionNameLeft
                Case "Right"
                    Return myDirectionNameRight
                Case Else
                    Return ""
            End Select

        End Function
        ''' <summary>
        ''' Converts the stored page format setting into its label. Anything outside the three known
        ''' values gives an empty string.
        ''' </summary>
        Public Function GetPageFormatSettingName(ByVal strPageFormat As String) As String

            Select Case strPageFormat
                Case "PerPage"
                    Return myPerPage
                Case "AllPage"
                    Return myAllPage
                Case "SeparationPage"
                    Return mySeparationPage
                Case Else
                    Return ""
            End Select

        End Function
        ''' <summary>
        ''' Cover duplex is checked first, so it wins over plain duplex. For example, blnDuplex True
        ''' with blnCoverDuplex True gives myCoverDuplex, not myBothSide.
        ''' </summary>
        Public Function GetDuplexName(ByVal blnDuplex As Boolean, ByVal blnCoverDuplex As Boolean) As String

            If blnCoverDuplex = True Then
                Return myCoverDuplex
            End If
            ' Convert.ToBoolean(True) is simply True, so this is a plain test of blnDuplex. When
            ' neither flag is set, the result is myOneSide.
            If blnDuplex = System.Convert.ToBoolean(True) Then
                Return myBothSide
            End If
            Return myOneSide

        End Function
        ''' <summary>
        ''' Takes a numeric code rather than a string. 0 gives myAttachAll, 1 gives
        ''' myAttachOnebyOne, and any other number gives an empty string.
        ''' </summary>
        Public Function GetAttachmentOption(ByVal nType As Integer) As String

            Select Case nType
                Case 0
                    Return myAttachAll
                Case 1
                    Return myAttachOnebyOne
                Case Else
                    Return ""
            End Select

        End Function

        ''' <summary>
        ''' Only "None" and "MixedOrigin" have labels. Any other value gives an empty string.
        ''' </summary>
        Public Function GetSpecialOriginName(ByVal strSpecialOrigin As String) As String
            Select Case strSpecialOrigin
                Case "None"
                    Return mySpecialOriginNone
                Case "MixedOrigin"
                    Return mySpecialOriginMixed
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' Maps a stored search key name to its label in mySearchKey. The first ten keys use the
        ''' fixed slots 0 to 9.
        ''' </summary>
        Public Function GetSearchKey(ByVal strSearchKey As String) As String
            Select Case strSearchKey
                Case "Aa"
                    Return mySearchKey(0)
                Case "Ka"
                    Return mySearchKey(1)
                Case "Sa"
                    Return mySearchKey(2)
                Case "Ta"
                    Return mySearchKey(3)
                Case "Na"
                    Return mySearchKey(4)
                Case "Ha"
                    Return mySearchKey(5)
                Case "Ma"
                    Return mySearchKey(6)
                Case "Ya"
                    Return mySearchKey(7)
                Case "RaWa"
                    Return mySearchKey(8)
                Case "Ascii"
                    Return mySearchKey(9)
                ' From here on, the slot is given by shared TreeItem_* constants and NO_SETTING,
                ' not by literals. mySearchKey must be long enough for whatever those constants
                ' hold, or the lookup throws IndexOutOfRangeException.
                Case "Abc"
                    Return mySearchKey(TreeItem_ProgramKeySetting)
                Case "Def"
                    Return mySearchKey(TreeItem_TitleSetting)
                Case "Ghi"
                    Return mySearchKey(TreeItem_TextSetting)
                Case "Jkl"
                    Return mySearchKey(TreeItem_PrefixSetting)
                Case "Mno"
                    Return mySearchKey(TreeItem_BoxInfo)
                Case "Pqrs"
                    Return mySearchKey(TreeItem_AdminSetting)
                Case "Tuv"
                    Return mySearchKey(TreeItem_OnLineSupport)
                Case "Wxyz"
                    Return mySearchKey(TreeItem_Scan)
                Case "Other"
                    Return mySearchKey(TreeItem_FaxRoot)
                Case NO_SETTING
                    Return mySearchKey(TreeItem_SecurityRoot)
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' For speed dial entries, blnEntry is always passed as True, but GetSendModeName reads
        ''' blnEntry only for ProgramKey, so the value has no effect here.
        ''' </summary>
        Public Function GetSendModeNameSpeedDial(ByVal strSendMode As String) As String
            Return GetSendModeName(strSendMode, AbbrType.SpeedDial, True)
        End Function

        ''' <summary>
        ''' For program keys, blnEntry decides how the "None" send mode is labelled; see
        ''' GetSendModeName.
        ''' </summary>
        Public Function GetSendModeNameProgramKey(ByVal strSendMode As String, ByVal blnEntry As Boolean) As String
            Return GetSendModeName(strSendMode, AbbrType.ProgramKey, blnEntry)
        End Function

        ''' <summary>
        ''' Maps a send mode string to its label in mySendModeString. Only "None" depends on the
        ''' abbreviation type, and only for ProgramKey does it also depend on blnEntry. All other
        ''' modes use one fixed slot each.
        ''' </summary>
        Public Function GetSendModeName(ByVal strSendMode As String, _
                                     ByVal enmAbbrType As AbbrType, _
                                     ByVal blnEntry As Boolean) As String

            Select Case strSendMode
                ' For "None", SpeedDial, and ProgramKey without an entry, share the slot at
                ' TreeItem_ProgramKeySetting. A ProgramKey with an entry uses slot 0 instead.
                Case "None"
                    Select Case enmAbbrType
                        Case AbbrType.SpeedDial
                            Return mySendModeString(TreeItem_ProgramKeySetting)
                        Case AbbrType.ProgramKey
                            If blnEntry = True Then
                                Return mySendModeString(0)
                            Else
                                Return mySendModeString(TreeItem_ProgramKeySetting)
                            End If
                    End Select
                Case "Email"
                    Return mySendModeString(1)
                Case "Smb"
                    Return mySendModeString(2)
                Case "Box"
                    Return mySendModeString(3)
                Case "Ifax"
                    Return mySendModeString(4)
                Case "Fax"
                    Return mySendModeString(5)
                Case "Abbr"
                    Return mySendModeString(6)
                Case "GroupAbbr"
                    Return mySendModeString(7)
                Case "UniversalSend"
                    Return mySendModeString(8)
                Case "Ftp"
                    Return mySendModeString(9)
                ' These later modes index mySendModeString with shared TreeItem_* constants, so
                ' the array must reach those indexes.
                Case "SipFax"
                    Return mySendModeString(TreeItem_TitleSetting)
                Case "IPAddressFax"
                    Return mySendModeString(TreeItem_TextSetting)
                Case "WebDav"
                    Return mySendModeString(TreeItem_PrefixSetting)
                Case "IPFaxT38"
                    Return mySendModeString(TreeItem_BoxInfo)
                Case Else
                    Return ""
            End Select
            ' Reached only when the "None" branch has no case for the given AbbrType, because
            ' every other branch returns directly.
            Return ""
        End Function

        ''' <summary>
        ''' Gives the same result as GetTargetModelName: "Monochrome" maps to slot 0 of
        ''' myTargetModelString, "Color" to slot 1, and anything else to an empty string.
        ''' </summary>
        Public Function GetTargetModelNameGroup(ByVal strDeviceType As String) As String
            Select Case strDeviceType
                Case "Monochrome"
                    Return myTargetModelString(0)
                Case "Color"
                    Return myTargetModelString(1)
                Case Else
                    Return ""
            End Select
        End Function


        Public Function GetTargetModelName(ByVal strDeviceType As String) As String

            Select Case strDeviceType
                Case "Monochrome"
                    Return myTargetModelString(0)
                Case "Color"
                    Return myTargetModelString(1)
                Case Else
                    Return ""
            End Select

        End Function

        ''' <summary>
        ''' Maps the send group to slot 0, 1 or 2 of mySendGroupString. Unknown groups give an empty
        ''' string.
        ''' </summary>
        Public Function GetSendGroupName(ByVal strSendGroup As String) As String

            Select Case strSendGroup
                Case "Scan"
                    Return mySendGroupString(0)
                Case "Fax"
                    Return mySendGroupString(1)
                Case "DoNotCare"
                    Return mySendGroupString(2)
                Case Else
                    Return ""
            End Select

        End Function

        ''' <summary>
        ''' Builds the one-line destination text shown for an address, picking the field that
        ''' matters for its SendMode. objAddressInfo must not be Nothing. The two optional
        ''' collections are used only to add a name after an abbreviation number.
        ''' </summary>
        Public Function GetAddressPhone(ByVal objAddressInfo As Address.Parameter.CAddressInfo, Optional ByVal objAbbrCollection As Address.CAbbrCollection = Nothing, Optional ByVal objGroupAbbrCollection As Address.CGroupAbbrCollection = Nothing) As String

            Select Case objAddressInfo.SendMode
                Case "Email"
                    Return objAddressInfo.EmailMode.ToInfo
                Case "Smb"
                    Return objAddressInfo.SmbMode.Host
                ' A box with no ID shows only its name. Otherwise the text is "ID:Name"; for
                ' example, BoxID "12" and Name "Scans" give "12:Scans".
                Case "Box"
                    If objAddressInfo.BoxMode.BoxID = "" Then
                        Return objAddressInfo.BoxMode.Name
                    Else
                        Dim BoxTo As New System.Text.StringBuilder
                        BoxTo.Append(objAddressInfo.BoxMode.BoxID)
                        BoxTo.Append(":")
                        BoxTo.Append(objAddressInfo.BoxMode.Name)
                        Return BoxTo.ToString
                    End If

                Case "Ifax"
                    Return objAddressInfo.IfaxMode.ToInfo
                Case "Fax"
                    Return objAddressInfo.FaxMode.PhoneNumber
                ' The number is shown only if Me.IsNumeric accepts AbbrNo, and otherwise the text
                ' is empty. The displayed number comes from DispAbbrNo, not AbbrNo.
                Case "Abbr"
                    If Me.IsNumeric(objAddressInfo.AbbrNo) = True Then
                        Dim AbbrGroupTo As New System.Text.StringBuilder
                        AbbrGroupTo.Append(objAddressInfo.DispAbbrNo)
                        ' The name is appended only when a collection is passed and one of its
                        ' entries has the same DispAbbrNo. For example, "005" with a matching
                        ' entry named "Sales" gives "005:Sales", and with no match it stays "005".
                        If objAbbrCollection IsNot Nothing Then
                            Dim i As Integer = 0
                            For i = 0 To objAbbrCollection.Count - 1
                                ' The comparison uses the builder's current text, which at this
                                ' point is exactly DispAbbrNo. Exit For stops at the first match,
                                ' so a duplicate display number later in the collection is
                                ' ignored.
                                If objAbbrCollection.Item(i).DispAbbrNo = AbbrGroupTo.ToString Then
                                    AbbrGroupTo.Append(":")
                                    AbbrGroupTo.Append(objAbbrCollection.Item(i).Name)
                                    Exit For
                                End If
                            Next
                        End If
                        Return AbbrGroupTo.ToString
                    Else
                        Return ""
                    End If
                ' Same pattern as Abbr but for group abbreviations: it checks GroupAbbrNo,
                ' displays DispGroupAbbrNo, and appends ":Name" from the first matching group
                ' entry.
                Case "GroupAbbr"
                    If Me.IsNumeric(objAddressInfo.GroupAbbrNo) = True Then
                        Dim AbbrGroupTo As New System.Text.StringBuilder
                        AbbrGroupTo.Append(objAddressInfo.DispGroupAbbrNo)
                        If objGroupAbbrCollection IsNot Nothing Then
                            Dim i As Integer = 0
                            For i = 0 To objGroupAbbrCollection.Count - 1
                                If objGroupAbbrCollection.Item(i).DispGroupAbbrNo = AbbrGroupTo.ToString Then
                                    AbbrGroupTo.Append(":")
                                    AbbrGroupTo.Append(objGroupAbbrCollection.Item(i).Name)
                                    Exit For
                                End If
                            Next
                        End If
                        Return AbbrGroupTo.ToString
                    Else
                        Return ""
                    End If
                ' Universal send, "None" and an empty mode have no single destination, so they
                ' show an empty string.
                Case "UniversalSend"
                    Return ""
                Case "Ftp"
                    Return objAddressInfo.FtpServerMode.Address
                Case "None"
                    Return ""
                Case ""
                    Return ""
                Case "SipFax"
                    Return objAddressInfo.SipFaxMode.PhoneNumber
                Case "IPAddressFax"
                    Return objAddressInfo.IPAddressFaxMode.Host
                Case "WebDav"
                    Return objAddressInfo.WebDavMode.Address
                ' For IP fax over T.38, the text depends on the transmission method. Only the
                ' exact string "DirectMethod" shows the direct IP address or URI; any other
                ' method, including an empty one, shows the SIP user name.
                Case "IPFaxT38"
                    If objAddressInfo.IPFaxT38.TransmissionMethod.Equals("DirectMethod") Then
                        Return objAddressInfo.IPFaxT38.DirectMethod.IPAddressURI
                    Else
                        Return objAddressInfo.IPFaxT38.SipServerMethod.SipUserName
                    End If
                Case Else
                    Return ""
            End Select

        End Function

        ''' <summary>
        ''' Returns myWellUse for True and an empty string for False, so only frequently used
        ''' entries are marked.
        ''' </summary>
        Public Function GetWellUse(ByVal bolWellUse As Boolean) As String

            If bolWellUse = True Then
                Return myWellUse
            End If
            Return ""

        End Function
        Public Function GetAllEnabledMessage() As String

            Return myAllEnabled

        End Function
        Public Function GetAllDisabledMessage() As String

            Return myAllDisabled

        End Function
        Public Function GetPartEnabledMessage() As String

            Return myPartEnabled

        End Function
        ''' <summary>
        ''' Reduces a track's five function limits (print, print-send, scan, copy, fax send) to one
        ''' label. All "All" gives all-enabled, all "Off" gives all-disabled, and any mix or other
        ''' value gives partly-enabled.
        ''' </summary>
        Public Function GetTrackPrintEnabled(ByVal objTrackSetting As CTrackSetting) As String

            ' The builder only ever receives one label, so the result equals that label.
            Dim strMessage As New Text.StringBuilder

            If (objTrackSetting.FunctionLimit.EnablePrint2 = "All") AndAlso _
               (objTrackSetting.FunctionLimit.EnablePrintSend2 = "All") AndAlso _
               (objTrackSetting.FunctionLimit.EnableScan2 = "All") AndAlso _
               (objTrackSetting.FunctionLimit.EnableCopy2 = "All") AndAlso _
               (objTrackSetting.FunctionLimit.EnableFaxSend2 = "All") Then
                strMessage.Append(myAllEnabled)
            ElseIf (objTrackSetting.FunctionLimit.EnablePrint2 = "Off") AndAlso _
               (objTrackSetting.FunctionLimit.EnablePrintSend2 = "Off") AndAlso _
               (objTrackSetting.FunctionLimit.EnableScan2 = "Off") AndAlso _
               (objTrackSetting.FunctionLimit.EnableCopy2 = "Off") AndAlso _
               (objTrackSetting.FunctionLimit.EnableFaxSend2 = "Off") Then
                strMessage.Append(myAllDisabled)
            Else
                strMessage.Append(myPartEnabled)
            End If

            Return strMessage.ToString

        End Function


        ''' <summary>
        ''' Gives the all, none or partial label for a user. The all-enabled check runs first and
        ''' the all-disabled check second. The two can't both be true, because one needs
        ''' EnablePrint2 "All" and the other needs it "Off".
        ''' </summary>
        Public Function GetUserPrintEnabled(ByVal objAuthUserSetting As UserAuth.Parameter.CAuthUserSetting, ByVal bIsHDDInstalled As Boolean, ByVal bIsFAXSupported As Boolean, ByVal bIsSparrowAIO As Boolean) As String
            Dim strMessage As New System.Text.StringBuilder

            If Me.IsAllFunctionPermissionEnabled(objAuthUserSetting, bIsHDDInstalled, bIsFAXSupported, bIsSparrowAIO) = True Then
                strMessage.Append(myAllEnabled)
            ElseIf Me.IsAllFunctionPermissionDisabled(objAuthUserSetting, bIsHDDInstalled, bIsFAXSupported, bIsSparrowAIO) = True Then
                strMessage.Append(myAllDisabled)
            Else
                strMessage.Append(myPartEnabled)
            End If

            Return strMessage.ToString
        End Function

        ''' <summary>
        ''' True only when every listed function permission is in its fully allowed state and the
        ''' box and fax rules for this hardware also pass. Each failed check clears the flag, and
        ''' nothing sets it back, so one failure is enough to return False.
        ''' </summary>
        Public Function IsAllFunctionPermissionEnabled(ByVal objAuthUserSetting As UserAuth.Parameter.CAuthUserSetting, _
                                                       ByVal isHddInstalled As Boolean, _
                                                       ByVal isFaxSupported As Boolean, _
                                                       ByVal bIsSparrowAIO As Boolean) As Boolean

            Dim isAllUsePermission As Boolean = True

            ' Print, print-send, scan and copy must be "All", address manual input must be "On",
            ' and the six boolean permissions must be True. A value such as "BlackOnly" or
            ' "FaxOnly" therefore counts as not fully enabled.
            If (objAuthUserSetting.FunctionLimit.EnablePrint2 = "All") _
                AndAlso (objAuthUserSetting.FunctionLimit.EnablePrintSend2 = "All") _
                AndAlso (objAuthUserSetting.FunctionLimit.EnableScan2 = "All") _
                AndAlso (objAuthUserSetting.FunctionLimit.EnableCopy2 = "All") _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableScanToUsb = True) _
                AndAlso (objAuthUserSetting.FunctionLimit.EnableAddressManualInput = "On") _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableWebBrowser = True) _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableAuthDevice = True) _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableFileUpload = True) _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableFileDownload = True) _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableUsbRead = True) Then
                ' don nothing 
            Else
                isAllUsePermission = False
            End If

            ' Box and fax permissions count only when the device has a disk or bIsSparrowAIO is
            ' set. Or is used here, not OrElse, so both flags are evaluated, which makes no
            ' difference for plain booleans.
            If isHddInstalled = True _
                Or bIsSparrowAIO = True Then

                If isFaxSupported = True Then

                    ' With fax supported, box must be enabled and fax send may hold any value
                    ' except "Off"; for example, "All" passes and "Off" fails.
                    If (objAuthUserSetting.FunctionLimit.IsEnableBox = True) _
                        AndAlso (objAuthUserSetting.FunctionLimit.EnableFaxSend2 <> "Off") Then
                        ' don nothing 
                    Else
                        isAllUsePermission = False
                    End If
                Else

                    ' Without fax support, EnableFaxSend2 is not looked at, and only the box
                    ' permission must be enabled.
                    If (objAuthUserSetting.FunctionLimit.IsEnableBox = True) Then
                        ' don nothing 
                    Else
                        isAllUsePermission = False
                    End If
                End If
            Else

                ' Without a disk and without bIsSparrowAIO, box must be disabled for the user to
                ' count as fully enabled, because the box function isn't available on that device.
                If (objAuthUserSetting.FunctionLimit.IsEnableBox = False) Then
                    ' don nothing 
                Else
                    isAllUsePermission = False
                End If
            End If

            Return isAllUsePermission

        End Function

        ''' <summary>
        ''' Mirror of IsAllFunctionPermissionEnabled. Every listed permission must be "Off" or
        ''' False, and the box and fax permissions must be off in every hardware case. It is private
        ''' because only GetUserPrintEnabled uses it.
        ''' </summary>
        Private Function IsAllFunctionPermissionDisabled(ByVal objAuthUserSetting As UserAuth.Parameter.CAuthUserSetting, _
                                                         ByVal isHddInstalled As Boolean, _
                                                         ByVal isFaxSupported As Boolean, _
                                                         ByVal bIsSparrowAIO As Boolean) As Boolean

            Dim isAllUsePermission As Boolean = True

            ' Here address manual input must be exactly "Off", so "FaxOnly" makes the result
            ' False.
            If (objAuthUserSetting.FunctionLimit.EnablePrint2 = "Off") _
                AndAlso (objAuthUserSetting.FunctionLimit.EnablePrintSend2 = "Off") _
                AndAlso (objAuthUserSetting.FunctionLimit.EnableScan2 = "Off") _
                AndAlso (objAuthUserSetting.FunctionLimit.EnableCopy2 = "Off") _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableScanToUsb = False) _
                AndAlso (objAuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off") _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableWebBrowser = False) _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableAuthDevice = False) _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableFileUpload = False) _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableFileDownload = False) _
                AndAlso (objAuthUserSetting.FunctionLimit.IsEnableUsbRead = False) Then
                ' don nothing 
            Else
                isAllUsePermission = False
            End If

            If isHddInstalled = True _
                Or bIsSparrowAIO = True _
                Then

                ' With a disk or bIsSparrowAIO and with fax support, both the box permission and
                ' fax send must be off.
                If isFaxSupported = True Then

                    If (objAuthUserSetting.FunctionLimit.IsEnableBox = False) _
                        AndAlso (objAuthUserSetting.FunctionLimit.EnableFaxSend2 = "Off") Then
                        ' don nothing 
                    Else
                        isAllUsePermission = False
                    End If
                Else

                    If (objAuthUserSetting.FunctionLimit.IsEnableBox = False) Then
                        ' don nothing 
                    Else
                        isAllUsePermission = False
                    End If
                End If
            Else

                ' Every hardware branch needs box disabled here. The three branches differ only in
                ' whether fax send is also checked.
                If (objAuthUserSetting.FunctionLimit.IsEnableBox = False) Then
                    ' don nothing 
                Else
                    isAllUsePermission = False
                End If
            End If

            Return isAllUsePermission

        End Function

        ''' <summary>
        ''' Gives the print limit text. The total limit, when on, replaces the colour and
        ''' black-and-white limits entirely.
        ''' </summary>
        Public Function GetLimitManage(ByVal objTotalPrint As UserAuth.Parameter.CTotalPrint, ByVal objColorPrint As UserAuth.Parameter.CColorPrint, ByVal objBwPrint As UserAuth.Parameter.CBwPrint) As String

            Dim strMessage As New System.Text.StringBuilder
            If objTotalPrint.IsLimitOn Then
                strMessage.Append(myTotalLimit)
                strMessage.Append(":")
                strMessage.Append(objTotalPrint.Limit.ToString)
            Else
                ' Colour and black-and-white limits are shown together when both are on. For
                ' example, colour 500 and black-and-white 1000 give "<colour label>:500, <bw
                ' label>:1000". If neither limit is on, the result is an empty string.
                If objColorPrint.IsLimitOn Then
                    strMessage.Append(myColorLimit)
                    strMessage.Append(":")
                    strMessage.Append(objColorPrint.Limit.ToString)
                End If
                If objBwPrint.IsLimitOn Then
                    ' The separator is added only if the colour part was written first, so a
                    ' black-and-white limit alone has no leading comma.
                    If strMessage.ToString <> "" Then
                        strMessage.Append(", ")
                    End If
                    strMessage.Append(myBwLimit)
                    strMessage.Append(":")
                    strMessage.Append(objBwPrint.Limit.ToString)
                End If
            End If
            Return strMessage.ToString

        End Function

        ''' <summary>
        ''' Formats "counter / limit"; for example, counter "120" with limit "500" on gives "120 /
        ''' 500". With the limit off, the limit text is replaced by myNoLimitSetting, and strLimit
        ''' is ignored.
        ''' </summary>
        Public Function GetCounterLimit(ByVal blnLimitOn As Boolean, ByVal strLimit As String, ByVal strCounter As String) As String

            Dim strMessage As New System.Text.StringBuilder
            strMessage.Append(strCounter)
            'Dec. 7 2006 
            strMessage.Append(" / ")
            If blnLimitOn Then
                strMessage.Append(strLimit)
            Else
                strMessage.Append(myNoLimitSetting)
            End If
            Return strMessage.ToString

        End Function
        ''' <summary>
        ''' Same rule as GetCounterLimit but with no counter part: the limit text when on,
        ''' myNoLimitSetting when off.
        ''' </summary>
        Public Function GetBoxLimit(ByVal blnLimitOn As Boolean, ByVal strLimit As String) As String

            Dim strMessage As New System.Text.StringBuilder
            If blnLimitOn Then
                strMessage.Append(strLimit)
            Else
                strMessage.Append(myNoLimitSetting)
            End If
            Return strMessage.ToString

        End Function
        Public Function GetNoSettingMessage() As String

            Return myNoSetting

        End Function
        Public Function GetStartRunningMessage() As String

            Return myStartRunning

        End Function
        ''' <summary>
        ''' Uses "-" rather than an empty string for a disabled function, so the cell isn't left
        ''' blank.
        ''' </summary>
        Public Function GetFunctionEnabled(ByVal blnFunctionEnabled As Boolean) As String

            If blnFunctionEnabled Then
                Return myFunctionEnabled
            End If
            Return "-"

        End Function

        ''' <summary>
        ''' Accepts boolean text or the device's On, All, BlackOnly and Off values. Nothing or an
        ''' empty string gives "-".
        ''' </summary>
        Public Function GetFunctionEnabled3way(ByVal strFunctionEnabled As String) As String
            If String.IsNullOrEmpty(strFunctionEnabled) Then
                Return "-"
            End If
            Dim value As Boolean
            ' Boolean.TryParse accepts "True" or "False" in any case, so "true" gives the enabled
            ' label and "FALSE" gives "-".
            If Boolean.TryParse(strFunctionEnabled, value) Then
                If value Then
                    Return myFunctionEnabled
                End If
                Return "-"
            ElseIf strFunctionEnabled.ToUpper.Equals("On".ToUpper) Then
                Return myFunctionEnabled
            ElseIf strFunctionEnabled.ToUpper.Equals("All".ToUpper) Then
                Return myFunctionEnabled
            ElseIf strFunctionEnabled.ToUpper.Equals("BlackOnly".ToUpper) Then
                Return myFunctionBlackOnly
            ElseIf strFunctionEnabled.ToUpper.Equals("Off".ToUpper) Then
                Return "-"
            End If
            Return "-"
        End Function

        ''' <summary>
        ''' Unlike GetFunctionEnabled3way, this compare is case-sensitive. Only "On" and "FaxOnly"
        ''' have labels, and everything else gives "-".
        ''' </summary>
        Public Function GetAddressManualInputFunctionEnabled(ByVal strAddressManualInputFunctionEnabled As String) As String
            If strAddressManualInputFunctionEnabled = "On" Then
                Return myFunctionEnabled
            ElseIf strAddressManualInputFunctionEnabled = "FaxOnly" Then
                Return myFunctionFaxOnly
            Else
                Return "-"
            End If
        End Function

        ''' <summary>
        ''' Maps each of the seven box attribute values to its label. Any other value gives an empty
        ''' string.
        ''' </summary>
        Public Function GetBoxAttribute(ByVal strAttribute As String) As String

            Select Case strAttribute
                Case "Public"
                    Return myBoxAttributePublic
                Case "Private"
                    Return myBoxAttributePrivate
                Case "PrivateAndPublic"
                    Return myBoxAttributePrivateAndPublic
                Case "AllAttribute"
                    Return myBoxAttributeAllAttribute
                Case "Group"
                    Return myBoxAttributeGroup
                Case "GroupAndPublic"
                    Return myBoxAttributeGroupAndPublic
                Case "GroupAndPrivate"
                    Return myBoxAttributeGroupAndPrivate
                Case Else
                    Return ""
            End Select

        End Function
        ''' <summary>
        ''' Packet rule values cover allow or deny, enabled or disabled, and receive or send, each
        ''' mapped to its own label. Unknown values give an empty string.
        ''' </summary>
        Public Function GetPacketAttribute(ByVal strAttribute As String) As String

            Select Case strAttribute
                Case "Allow"
                    Return myPacketAttributePermit
                Case "Deny"
                    Return myPacketAttributeDeny
                Case "Enabled"
                    Return myPacketAttributeEnable
                Case "Disabled"
                    Return myPacketAttributeDisable
                Case "Receive"
                    Return myPacketAttributeReceive
                Case "Send"
                    Return myPacketAttributeSend
                Case Else
                    Return ""
            End Select

        End Function
        ''' <summary>
        ''' Only the user, relay and bulletin board box types are recognised. Anything else gives an
        ''' empty string.
        ''' </summary>
        Public Function GetBoxType(ByVal strBoxType As String) As String

            Select Case strBoxType
                Case "User"
                    Return myBoxTypeUser
                Case "Relay"
                    Return myBoxTypeRelay
                Case "BulletinBoard"
                    Return myBoxTypeBulletinBoard
                Case Else
                    Return ""
            End Select

        End Function


        ''' <summary>
        ''' The read-only properties from here down expose fixed labels straight from their fields,
        ''' with no formatting, so callers can use the same text these methods use.
        ''' </summary>
        Public ReadOnly Property MsgFuncON() As String
            Get
                Return myFunctionOn
            End Get
        End Property
        Public ReadOnly Property MsgFuncOFF() As String
            Get
                Return myFunctionOff
            End Get
        End Property
        Public ReadOnly Property MsgFuncAUTO() As String
            Get
                Return myFunctionAuto
            End Get
        End Property
        Public ReadOnly Property MsgFuncNoSetting() As String
            Get
                Return myFunctionNoSetting
            End Get
        End Property
        Public ReadOnly Property MsgFuncSetting() As String
            Get
                Return myFunctionSetting
            End Get
        End Property


        ''' <summary>
        ''' These on/off, allowed/denied and changed/unchanged labels are returned as they are held,
        ''' with no dependence on any setting value.
        ''' </summary>
        Public ReadOnly Property EnabledMessage() As String
            Get
                Return myEnabledMessage
            End Get
        End Property
        Public ReadOnly Property DisabledMessage() As String
            Get
                Return myDisabledMessage
            End Get
        End Property
        Public ReadOnly Property OnMessage() As String
            Get
                Return myOnMessage
            End Get
        End Property
        Public ReadOnly Property TrueMessage() As String
            Get
                Return myTrueMessage
            End Get
        End Property
        Public ReadOnly Property FalseMessage() As String
            Get
                Return myFalseMessage
            End Get
        End Property
        Public ReadOnly Property OffMessage() As String
            Get
                Return myOffMessage
            End Get
        End Property
        Public ReadOnly Property ConnectEnabledMessage() As String
            Get
                Return myConnectEnabled
            End Get
        End Property
        Public ReadOnly Property ConnectDisabledMessage() As String
            Get
                Return myConnectDisabled
            End Get
        End Property
        Public ReadOnly Property ManageOnMessage() As String
            Get
                Return myManageOn
            End Get
        End Property
        Public ReadOnly Property ManageOffMessage() As String
            Get
                Return myManageOff
            End Get
        End Property
        Public ReadOnly Property PriorityOffMessage() As String
            Get
                Return myPriorityOff
            End Get
        End Property
        Public ReadOnly Property PriorityOnMessage() As String
            Get
                Return myPriorityOn
            End Get
        End Property
        Public ReadOnly Property DoUseMessage() As String
            Get
                Return myDoUseMessage
            End Get
        End Property
        Public ReadOnly Property DoUse2Message() As String
            Get
                Return myDoUse2Message
            End Get
        End Property
        Public ReadOnly Property DoNotUse2Message() As String
            Get
                Return myDoNotUse2Message
            End Get
        End Property
        Public ReadOnly Property AddInitial() As String
            Get
                Return myAddInitial
            End Get
        End Property
        Public ReadOnly Property QuoteMessage() As String
            Get
                Return myQuoteMessage
            End Get
        End Property
        Public ReadOnly Property UnquoteMessage() As String
            Get
                Return myUnquoteMessage
            End Get
        End Property
        Public ReadOnly Property CanRegistMessage() As String
            Get
                Return myCanRegistMessage
            End Get
        End Property
        Public ReadOnly Property CanNotRegistMessage() As String
            Get
                Return myCanNotRegistMessage
            End Get
        End Property
        Public ReadOnly Property DoNotUseMessage() As String
            Get
                Return myDoNotUseMessage
            End Get
        End Property
        Public ReadOnly Property PasswordEnableMessage() As String
            Get
                Return myEnablePassword
            End Get
        End Property

        ''' <summary>
        ''' Account stop and non-stop labels, kept next to the password labels and returned
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property AccountStop() As String
            Get
                Return myStop
            End Get
        End Property
        Public ReadOnly Property AccountNonStop() As String
            Get
                Return myNonStop
            End Get
        End Property

        Public ReadOnly Property PasswordDisableMessage() As String
            Get
                Return myDisablePassword
            End Get
        End Property
        Public ReadOnly Property Disapproval() As String
            Get
                Return myDisapproval
            End Get
        End Property
        Public ReadOnly Property Permission() As String
            Get
                Return myPermission
            End Get
        End Property
        Public ReadOnly Property WebBrowserPermission() As String
            Get
                Return myWebBrowserPermission
            End Get
        End Property
        Public ReadOnly Property EncodeMessage() As String
            Get
                Return myEncodeMessage
            End Get
        End Property
        Public ReadOnly Property NotEncodeMessage() As String
            Get
                Return myNotEncodeMessage
            End Get
        End Property
        Public ReadOnly Property NonIntervalMessage() As String
            Get
                Return myNonIntervalMessage
            End Get
        End Property
        Public ReadOnly Property IntervalMessage() As String
            Get
                Return myIntervalMessage
            End Get
        End Property
        Public ReadOnly Property ControlsMessage() As String
            Get
                Return myControlsMessage
            End Get
        End Property
        Public ReadOnly Property NotControlsMessage() As String
            Get
                Return myNotControlsMessage
            End Get
        End Property
        Public ReadOnly Property ChangedMessage() As String
            Get
                Return myChangedMessage
            End Get
        End Property
        Public ReadOnly Property NotChangedMessage() As String
            Get
                Return myNotChangedMessage
            End Get
        End Property
        Public ReadOnly Property InitMessage() As String
            Get
                Return myInitMessage
            End Get
        End Property

        ''' <summary>
        ''' The two server reconnect labels, one for the login condition and one for the time
        ''' condition, come from separate fields.
        ''' </summary>
        Public ReadOnly Property DoServerReConnectMessageLogin() As String
            Get
                Return myAuthServerReConnectLogin
            End Get
        End Property

        Public ReadOnly Property DoServerReConnectMessageTime() As String
            Get
                Return myAuthServerReConnectTime
            End Get
        End Property
        Public ReadOnly Property OverwriteMessage() As String
            Get
                Return myOverwriteMessage
            End Get
        End Property
        Public ReadOnly Property NoOverwriteMessage() As String
            Get
                Return myNoOverwriteMessage
            End Get
        End Property
        ''' <summary>
        ''' Sets each list view column's width from the collection. The visible entries, in order,
        ''' line up with the view's columns, and an entry with a negative width receives the space
        ''' left over. This method is Shared, so it uses no instance state.
        ''' </summary>
        Public Shared Sub ChangeListViewSize(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstListView As System.Windows.Forms.ListView)
            ' The usable width is the control width less a fixed 22. For example, a 400 wide view
            ' gives 378.
            Dim iExWidth As Double = System.Convert.ToDouble(lstListView.Size.Width) - 22
            Dim iTmpWidth As Integer = 0      '累積幅
            ' Only the position of the last visible negative-width entry is kept. Any earlier one
            ' is left at width 0 in arList.
            Dim iAutoCol As Integer = -1      '幅が-1の場合の場所

            Dim arList() As Integer
            '2006.9 ClearとAddを行ったので変更が必要
            If lstListView.Columns.Count > 0 Then
                ' The array is sized by the view's real column count, while j counts only visible
                ' entries. So the number of visible entries must not exceed Columns.Count, and any
                ' columns beyond them are set to width 0.
                ReDim arList(lstListView.Columns.Count - 1)
                '2006.6 ここから
                Dim j As Integer = 0
                Dim i As Integer
                For i = 0 To objListColumnCollection.Count - 1
                    If objListColumnCollection(i).ColumnVisible Then
                        If objListColumnCollection(i).ColumnWidth < 0 Then
                            '幅が-1なら場所をとっておく
                            iAutoCol = j
                        Else
                            arList(j) = objListColumnCollection(i).ColumnWidth
                            iTmpWidth = iTmpWidth + objListColumnCollection(i).ColumnWidth
                        End If
                        j = j + 1
                    End If
                Next

                '幅が-1の部分に残った幅を設定する
                If iAutoCol <> -1 Then
                    ' The remaining width goes to the auto column. For example, visible widths
                    ' 100, -1 and 80 in a 400 wide view give 378 - 180 = 198 for the middle
                    ' column.
                    arList(iAutoCol) = System.Convert.ToInt32(iExWidth) - iTmpWidth
                    ' When little or no space is left, the auto column is raised to the value of
                    ' TreeItem_AuthLdapServerSetting instead, so it never drops below that width
                    ' even when the columns overflow the view.
                    If arList(iAutoCol) <= TreeItem_AuthLdapServerSetting Then
                        arList(iAutoCol) = TreeItem_AuthLdapServerSetting
                    End If
                End If

                ' Widths are applied by index to the view's own columns, using the aligned array
                ' built above.
                For i = 0 To arList.GetUpperBound(0)
                    lstListView.Columns(i).Width = arList(i)
                Next
                arList = Nothing
            End If
        End Sub

        '2006.6
        Public Function GetFindColumn(ByVal iPos As Integer, ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection) As Integer
            ' Public entry point for GetColumn, so callers outside the class can find a column by
            ' its item number.
            Return GetColumn(iPos, objListColumnCollection)
        End Function

        ''' <summary>
        ''' Returns the collection index, not the visible position, of the first visible entry whose
        ''' ItemNo equals iPos. It returns -1 when there is no such entry or the only match is
        ''' hidden.
        ''' </summary>
        Private Function GetColumn(ByVal iPos As Integer, ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection) As Integer
            '2006.6 itemnoで判定する
            Dim i As Integer
            Dim iCol As Integer = -1
            For i = 0 To objListColumnCollection.Count - 1
                If objListColumnCollection(i).ColumnVisible Then
                    If objListColumnCollection(i).ItemNo = iPos Then
                        iCol = i
                        Exit For
                    End If
                End If
            Next
            Return iCol
        End Function
        ''' <summary>
        ''' Resets the per-node error and edited flags. The loop is bounded by myIsErrorNode, so
        ''' myIsEditedNode must be at least as long.
        ''' </summary>
        Private Sub ClearUpdateCounter()
            Dim i As Integer

            For i = 0 To myIsErrorNode.GetUpperBound(0)
                myIsErrorNode(i) = False
                myIsEditedNode(i) = False
            Next

        End Sub


#Region "MFP_NODE Setting View off refrash 2006.11.13"

        'Add Start 2006.11.7 for auth ldap server select
        ''' <summary>
        ''' Card Information Writeシート更新
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub updateMfpAuthLdapCardInformationWriteSetting()
            'บัตรライターシート更新
            If myAbstractMfpView(TreeItem_AuthLdapCardInformationWriteSetting) IsNot Nothing Then
                ' A view that hasn't been created yet is skipped by the Nothing check. When the
                ' view exists, DirectCast requires that the slot holds a
                ' MfpAuthLdapCardInformationWriteSetting, or it throws InvalidCastException.
                DirectCast(myAbstractMfpView(TreeItem_AuthLdapCardInformationWriteSetting), MdiChild.AuthSetting.MfpAuthLdapCardInformationWriteSetting).Refrash()
            End If
        End Sub
        'Add Start 2006.11.7 for auth ldap server select
#End Region

    End Class


End Namespace
