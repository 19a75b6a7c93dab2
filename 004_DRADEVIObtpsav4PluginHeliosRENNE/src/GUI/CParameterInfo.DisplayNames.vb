' Translates internal setting codes, flags and objects into the text shown in trees, list views,
' the toolbar and the status bar, using the display strings kept in the class's my-prefixed fields
' and arrays. Most methods are lookups that match one string, integer or Boolean against
' CEnumDefine or CAuthUserSetting constants and fall back to an empty string or "-" when nothing
' matches. Others build a summary from an object: a destination for an address entry, an
' all/partial/none permission label for a user or track setting, and text for print limits and
' counters. GetUserPrintEnabled relies on IsAllFunctionPermissionEnabled and
' IsAllFunctionPermissionDisabled and changes the setting it is given before they run. The rest of
' the file sizes list view columns to fit their control, finds import columns by item number,
' clears the per-node error and edit flags, and refreshes the LDAP card-writing view.
Imports System.Text
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

Namespace GUI
    Partial Public Class CParameterInfo

#Region "Declaration"
        ''' <summary>
        ''' Public tree item numbers for the fax and security root nodes, so other classes can refer
        ''' to these tree positions by name rather than by literal value.
        ''' </summary>
        Public Const TreeItem_FaxRoot As Integer = 18
        Public Const TreeItem_SecurityRoot As Integer = 20

#End Region

#Region "GetName"

#Region "ToolBar,StatusBar用"
        '
        '  外部からのトレースメッセージの取得用
        Public Function GetStatusMessage(ByVal objEditFlag As CEnumDefine.EEditFlag) As String
            ' Each recognised edit flag selects a fixed slot of myEditModeString, so that array
            ' must hold at least eight entries for the write-confirm case to work.
            Select Case objEditFlag
                Case CEnumDefine.EEditFlag.ReadOk
                    '読込成功
                    Return myEditModeString(0)
                Case CEnumDefine.EEditFlag.ReadNg
                    '読込失敗
                    Return myEditModeString(1)
                Case CEnumDefine.EEditFlag.ReadInit
                    '初期表示
                    Return myEditModeString(2)
                ' While a read is still running the status text is blank rather than taken from
                ' the table, so the bar shows nothing until the read ends.
                Case CEnumDefine.EEditFlag.ReadProcessing
                    '読込中
                    Return ""
                Case CEnumDefine.EEditFlag.WriteOk
                    '書込成功
                    Return myEditModeString(4)
                Case CEnumDefine.EEditFlag.WriteNg
                    '書込失敗
                    Return myEditModeString(5)
                Case CEnumDefine.EEditFlag.WriteCancel
                    '書込中断【追加】
                    Return myEditModeString(6)
                Case CEnumDefine.EEditFlag.WriteConfirm
                    '書込確認【追加】
                    Return myEditModeString(7)
                ' Any flag added to EEditFlag later gives a blank status until it gets its own
                ' case here.
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "PresetBookCopyTypeName"
        Public Function GetBookCopyTypeName(ByVal strType As String) As String
            ' The type code is matched against the four book-copy constants in order; a code that
            ' matches none gives an empty string, which callers can show as a blank cell.
            Select Case strType
                Case CEnumDefine.BooKCopyType.Book
                    Return myBookCopyTypeNameBook
                Case CEnumDefine.BooKCopyType.Divide
                    Return myBookCopyTypeNameDivide
                Case CEnumDefine.BooKCopyType.FrontCover
                    Return myBookCopyTypeNameFront
                Case CEnumDefine.BooKCopyType.FrontRearCover
                    Return myBookCopyTypeNameFrontRear
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "PresetBookCopyBindName"
        Public Function GetBookCopyBindName(ByVal strBind As String) As String
            ' Only the right and left bind codes are recognised; any other value, including an
            ' empty string, gives an empty result.
            Select Case strBind
                Case CEnumDefine.BooKCopyBind.RightBind
                    Return myBookCopyBindNameRight
                Case CEnumDefine.BooKCopyBind.LeftBind
                    Return myBookCopyBindNameLeft
                Case Else
                    Return ""
            End Select
        End Function
#End Region

        Public Function GetPageCopyBindName(ByVal strBind As String) As String
            ' Only the two page-copy bind codes are recognised here; any other value gives an
            ' empty string.
            Select Case strBind
                Case CEnumDefine.PageCopyBindName.LeftBind
                    Return myPageCopyBindNameRight
                Case CEnumDefine.PageCopyBindName.RightBind
                    Return myPageCopyBindNameLeft
                Case Else
                    Return ""
            End Select
        End Function

#Region "BindDirectionName"
        Public Function GetBindDirectionName(ByVal strBindDirection As String, ByVal enmSendGroupType As CEnumDefine.SendGroupType) As String
            ' The result depends only on strBindDirection; enmSendGroupType is accepted but no
            ' branch reads it, so callers get the same text for every send group.
            Select Case strBindDirection
                Case CEnumDefine.BindDirectionName.Left
                    Return myBindDirectionNameLeft
                Case CEnumDefine.BindDirectionName.Top
                    Return myBindDirectionNameTop
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "OrientationName"
        Public Function GetOrientationName(ByVal strBindDirection As String) As String
            ' Four directions are recognised; anything else yields an empty string rather than a
            ' default direction.
            Select Case strBindDirection
                Case CEnumDefine.DirectionName.Top
                    Return myDirectionNameTop
                Case CEnumDefine.DirectionName.Bottom
                    Return myDirectionNameBottom
                Case CEnumDefine.DirectionName.Left
                    Return myDirectionNameLeft
                Case CEnumDefine.DirectionName.Right
                    Return myDirectionNameRight
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "PageFormatName"
        Public Function GetPageFormatSettingName(ByVal strPageFormat As String) As String
            ' Maps per-page, all-pages and separation settings to their labels; an unknown format
            ' gives an empty string.
            Select Case strPageFormat
                Case CEnumDefine.PageFormatName.PerPage
                    Return myPerPage
                Case CEnumDefine.PageFormatName.AllPage
                    Return myAllPage
                Case CEnumDefine.PageFormatName.SeparationPage
                    Return mySeparationPage
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "DuplexName"
        Public Function GetDuplexName(ByVal blnDuplex As Boolean, ByVal blnCoverDuplex As Boolean) As String
            ' The cover flag wins over the duplex flag: for example (blnDuplex False,
            ' blnCoverDuplex True) still returns the cover duplex text, and only when the cover
            ' flag is False does blnDuplex choose between both-sided and one-sided.
            If blnCoverDuplex Then
                Return myCoverDuplex
            Else
                ' Convert.ToBoolean(True) is simply True, so this line is a plain test of
                ' blnDuplex.
                If blnDuplex = Convert.ToBoolean(True) Then
                    Return myBothSide
                Else
                    Return myOneSide
                End If
            End If
        End Function
#End Region

#Region "AttachmentOption"
        Public Function GetAttachmentOption(ByVal nType As Integer) As String
            ' The option is an Integer compared with the AttachmentOption values; numbers other
            ' than those two give an empty string.
            Select Case nType
                Case CEnumDefine.AttachmentOption.allSame
                    Return myAttachAll
                Case CEnumDefine.AttachmentOption.onebyOne
                    Return myAttachOnebyOne
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "SpecialOriginName"
        Public Function GetSpecialOriginName(ByVal strSpecialOrigin As String) As String
            ' Only the no-special-origin and mixed-origin codes have labels; other codes give an
            ' empty string.
            Select Case strSpecialOrigin
                Case CEnumDefine.SpecialOriginName.None
                    Return mySpecialOriginNone
                Case CEnumDefine.SpecialOriginName.MixedOrigin
                    Return mySpecialOriginMixed
                Case Else
                    Return ""
            End Select
        End Function
#End Region

        Public Function GetSearchKey(ByVal strSearchKey As String) As String
            ' Each search key code reads a fixed slot of mySearchKey: the nine kana rows use 0 to
            ' 8, ASCII 9, the eight Latin letter groups 10 to 17, Other 18 and NoSetting 20, so
            ' the array must have at least 21 entries.
            Select Case strSearchKey
                Case CEnumDefine.SearchKey.Aa
                    Return mySearchKey(0)
                Case CEnumDefine.SearchKey.Ka
                    Return mySearchKey(1)
                Case CEnumDefine.SearchKey.Sa
                    Return mySearchKey(2)
                Case CEnumDefine.SearchKey.Ta
                    Return mySearchKey(3)
                Case CEnumDefine.SearchKey.Na
                    Return mySearchKey(4)
                Case CEnumDefine.SearchKey.Ha
                    Return mySearchKey(5)
                Case CEnumDefine.SearchKey.Ma
                    Return mySearchKey(6)
                Case CEnumDefine.SearchKey.Ya
                    Return mySearchKey(7)
                Case CEnumDefine.SearchKey.RaWa
                    Return mySearchKey(8)
                Case CEnumDefine.SearchKey.Ascii
                    Return mySearchKey(9)
                Case CEnumDefine.SearchKey.Abc
                    Return mySearchKey(10)
                Case CEnumDefine.SearchKey.Def
                    Return mySearchKey(11)
                Case CEnumDefine.SearchKey.Ghi
                    Return mySearchKey(12)
                Case CEnumDefine.SearchKey.Jkl
                    Return mySearchKey(13)
                Case CEnumDefine.SearchKey.Mno
                    Return mySearchKey(14)
                Case CEnumDefine.SearchKey.Pqrs
                    Return mySearchKey(15)
                Case CEnumDefine.SearchKey.Tuv
                    Return mySearchKey(16)
                Case CEnumDefine.SearchKey.Wxyz
                    Return mySearchKey(17)
                Case CEnumDefine.SearchKey.Other
                    Return mySearchKey(18)
                Case CEnumDefine.SearchKey.NoSetting
                    ' NoSetting reads slot 20, not 19, so keep this index in step with how
                    ' mySearchKey is filled.
                    Return mySearchKey(20)
                Case Else
                    Return ""
            End Select
        End Function

#Region "SendModeName"
        '
        '  外部からのトレースメッセージの取得用
        Public Function GetSendModeNameSpeedDial(ByVal strSendMode As String) As String
            ' The speed-dial wrapper always passes True for the entry flag, but GetSendModeName
            ' only looks at that flag for program keys, so the value has no effect here.
            Return GetSendModeName(strSendMode, AbbrType.SpeedDial, True)
        End Function

        Public Function GetSendModeNameProgramKey(ByVal strSendMode As String, ByVal blnEntry As Boolean) As String
            ' Program-key callers pass blnEntry through, which decides how an unset send mode is
            ' labelled.
            Return GetSendModeName(strSendMode, AbbrType.ProgramKey, blnEntry)
        End Function

        Public Function GetSendModeName(ByVal strSendMode As String, ByVal enmAbbrType As AbbrType, ByVal blnEntry As Boolean) As String
            ' Each send mode code maps to a fixed slot of mySendModeString; slot 10 is shared by
            ' the unset mode for speed dial and for program keys that are not entries.
            Select Case strSendMode
                Case CEnumDefine.SendMode.None
                    ' Only the unset mode depends on the abbreviation type; all other modes give
                    ' the same label for every caller.
                    Select Case enmAbbrType
                        Case AbbrType.SpeedDial
                            Return mySendModeString(10)

                        Case AbbrType.ProgramKey
                            ' For a program key, an entry with no send mode shows slot 0, while a
                            ' non-entry shows the same text as an empty speed dial (slot 10).
                            If (blnEntry) Then
                                Return mySendModeString(0)
                            Else
                                Return mySendModeString(10)
                            End If
                    End Select

                Case CEnumDefine.SendMode.Email
                    Return mySendModeString(1)

                Case CEnumDefine.SendMode.Smb
                    Return mySendModeString(2)

                Case CEnumDefine.SendMode.Box
                    Return mySendModeString(3)

                Case CEnumDefine.SendMode.Ifax
                    Return mySendModeString(4)


                Case CEnumDefine.SendMode.Fax
                    Return mySendModeString(5)

                Case CEnumDefine.SendMode.Abbr
                    Return mySendModeString(6)

                Case CEnumDefine.SendMode.GroupAbbr
                    Return mySendModeString(7)


                Case CEnumDefine.SendMode.UniversalSend
                    Return mySendModeString(8)

                Case CEnumDefine.SendMode.Ftp
                    Return mySendModeString(9)

                ' The later modes skip slot 10 and continue from 11, so mySendModeString needs at
                ' least 15 entries.
                Case CEnumDefine.SendMode.SipFax
                    Return mySendModeString(11)
                Case CEnumDefine.SendMode.IPAddressFax
                    Return mySendModeString(12)
                Case CEnumDefine.SendMode.WebDav
                    Return mySendModeString(13)
                Case CEnumDefine.SendMode.IPFaxT38
                    Return mySendModeString(14)
                Case Else
                    Return ""
            End Select
            ' Reached only when the mode is unset and the abbreviation type is neither SpeedDial
            ' nor ProgramKey, because the inner Select has no Case Else; the caller then gets an
            ' empty string.
            Return ""
        End Function
#End Region

#Region "TargetModelName"
        '
        '  設定項目、状態メッセージの作成用
        Public Function GetTargetModelNameGroup(ByVal strDeviceType As String) As String
            ' Gives the same result as GetTargetModelName for every input: monochrome reads slot
            ' 0, colour slot 1, anything else an empty string.
            Select Case strDeviceType
                Case CEnumDefine.DeviceType.Monochrome
                    Return myTargetModelString(0)
                Case CEnumDefine.DeviceType.Color
                    Return myTargetModelString(1)
                Case Else
                    Return ""
            End Select
        End Function

        '
        '  外部からのトレースメッセージの取得用
        Public Function GetTargetModelName(ByVal strDeviceType As String) As String
            ' Model names come from myTargetModelString by device type; unknown types give an
            ' empty string.
            Select Case strDeviceType
                Case CEnumDefine.DeviceType.Monochrome
                    Return myTargetModelString(0)
                Case CEnumDefine.DeviceType.Color
                    Return myTargetModelString(1)
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "SendGroupName"
        '
        '  設定項目、状態メッセージの作成用
        Public Function GetSendGroupName(ByVal strSendGroup As String) As String
            ' Scan, fax and don't-care groups use slots 0, 1 and 2 of mySendGroupString; other
            ' codes give an empty string.
            Select Case strSendGroup
                Case CEnumDefine.SendGroup.Scan
                    Return mySendGroupString(0)

                Case CEnumDefine.SendGroup.Fax
                    Return mySendGroupString(1)

                Case CEnumDefine.SendGroup.DoNotCare
                    Return mySendGroupString(2)

                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "PhoneNumber"
        Public Function GetAddressPhone(ByVal objAddressInfo As CAddressInfo, Optional ByVal objAbbrCollection As CAbbrCollection = Nothing, Optional ByVal objGroupAbbrCollection As CGroupAbbrCollection = Nothing) As String
            ' Builds the destination text for one address entry from the sub-object that matches
            ' its send mode, so objAddressInfo must not be Nothing and the chosen sub-object must
            ' be filled; the two collections are only needed to add names to speed-dial and group
            ' numbers.
            Select Case objAddressInfo.SendMode
                Case CEnumDefine.SendMode.Email
                    Return objAddressInfo.EmailMode.ToInfo
                Case CEnumDefine.SendMode.Smb
                    Return objAddressInfo.SmbMode.Host
                Case CEnumDefine.SendMode.Box
                    ' A box with no ID shows just its name; otherwise the result is "ID:Name", for
                    ' example BoxID "05" and Name "Sales" give "05:Sales".
                    If objAddressInfo.BoxMode.BoxID = "" Then
                        Return objAddressInfo.BoxMode.Name
                    End If
                    Dim sbBoxName As New StringBuilder

                    sbBoxName.Append(objAddressInfo.BoxMode.BoxID)
                    sbBoxName.Append(":")
                    sbBoxName.Append(objAddressInfo.BoxMode.Name)

                    Return sbBoxName.ToString()
                Case CEnumDefine.SendMode.Ifax
                    Return objAddressInfo.IfaxMode.ToInfo
                Case CEnumDefine.SendMode.Fax
                    Return objAddressInfo.FaxMode.PhoneNumber
                Case CEnumDefine.SendMode.Abbr
                    ' The numeric test is made on AbbrNo, but the text and the lookup both use
                    ' DispAbbrNo; a blank or non-numeric AbbrNo gives an empty string.
                    If IsNumeric(objAddressInfo.AbbrNo) Then
                        Dim sbAbbr As New StringBuilder
                        sbAbbr.Append(objAddressInfo.DispAbbrNo)
                        If objAbbrCollection IsNot Nothing Then
                            For i As Integer = 0 To objAbbrCollection.Count - 1
                                ' The builder still holds only the display number while searching,
                                ' because text is appended only on a match followed by Exit For;
                                ' so DispAbbrNo "012" with a matching entry named "Office" gives
                                ' "012:Office", and no collection or no match gives just "012".
                                If objAbbrCollection(i).DispAbbrNo = sbAbbr.ToString() Then
                                    sbAbbr.Append(":")
                                    sbAbbr.Append(objAbbrCollection(i).Name)
                                    Exit For
                                End If
                            Next
                        End If
                        Return sbAbbr.ToString()
                    Else
                        Return ""
                    End If
                Case CEnumDefine.SendMode.GroupAbbr
                    ' Group numbers follow the same rule as single speed dials: numeric check on
                    ' GroupAbbrNo, display and match on DispGroupAbbrNo, the first matching
                    ' group's name appended after a colon.
                    If (IsNumeric(objAddressInfo.GroupAbbrNo)) Then
                        Dim sbGroupAbbr As New StringBuilder
                        sbGroupAbbr.Append(objAddressInfo.DispGroupAbbrNo)
                        If objGroupAbbrCollection IsNot Nothing Then
                            For i As Integer = 0 To objGroupAbbrCollection.Count - 1
                                If objGroupAbbrCollection(i).DispGroupAbbrNo = sbGroupAbbr.ToString() Then
                                    sbGroupAbbr.Append(":")
                                    sbGroupAbbr.Append(objGroupAbbrCollection(i).Name)
                                    Exit For
                                End If
                            Next
                        End If
                        Return sbGroupAbbr.ToString()
                    Else
                        Return ""
                    End If
                ' A universal-send entry has no single destination to show, so its cell stays
                ' empty.
                Case CEnumDefine.SendMode.UniversalSend
                    Return ""
                Case CEnumDefine.SendMode.Ftp
                    Return objAddressInfo.FtpServerMode.Address
                ' The literal "None" and empty codes are listed explicitly; they give the same
                ' empty result as Case Else.
                Case "None"
                    Return ""
                Case ""
                    Return ""
                Case CEnumDefine.SendMode.SipFax
                    Return objAddressInfo.SipFaxMode.PhoneNumber
                Case CEnumDefine.SendMode.IPAddressFax
                    Return objAddressInfo.IPAddressFaxMode.Host
                Case CEnumDefine.SendMode.WebDav
                    Return objAddressInfo.WebDavMode.Address
                Case CEnumDefine.SendMode.IPFaxT38
                    ' Equals is an exact, case-sensitive comparison, so any method text other than
                    ' "DirectMethod", including an empty one, shows the SIP user name.
                    If objAddressInfo.IPFaxT38.TransmissionMethod.Equals("DirectMethod") Then
                        Return objAddressInfo.IPFaxT38.DirectMethod.IPAddressURI
                    Else
                        Return objAddressInfo.IPFaxT38.SipServerMethod.SipUserName
                    End If
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "WellUse"
        '
        '  設定項目、状態メッセージの作成用
        Public Function GetWellUse(ByVal bolWellUse As Boolean) As String
            ' Only True has a label; False gives an empty string, so the column stays blank for
            ' easy-use entries.
            Select Case bolWellUse
                Case True
                    'ウェルユース
                    Return myWellUse
                Case False
                    'イージーユース【追加】
                    Return ""
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "AllEnabled,AllDisaled,PartEnabled"
        '
        '  設定項目、状態メッセージの作成用
        Public Function GetAllEnabledMessage() As String
            ' These three getters return the shared all-enabled, all-disabled and partly-enabled
            ' labels that the permission summaries below also use.
            Return myAllEnabled
        End Function

        Public Function GetAllDisabledMessage() As String
            Return myAllDisabled
        End Function

        Public Function GetPartEnabledMessage() As String
            Return myPartEnabled
        End Function

        Public Function GetTrackPrintEnabled(ByVal objTrackSetting As CTrackSetting) As String
            ' Reduces the five track functions (print, print-send, scan, copy, fax send) to one
            ' label: all five at All gives all-enabled, all five at Off gives all-disabled.
            Dim sbString As New StringBuilder()
            If _
                objTrackSetting.FunctionLimit.EnablePrint2 = CEnumDefine.Status.All AndAlso
                objTrackSetting.FunctionLimit.EnablePrintSend2 = CEnumDefine.Status.All AndAlso
                objTrackSetting.FunctionLimit.EnableScan2 = CEnumDefine.Status.All AndAlso
                objTrackSetting.FunctionLimit.EnableCopy2 = CEnumDefine.Status.All AndAlso
                objTrackSetting.FunctionLimit.EnableFaxSend2 = CEnumDefine.Status.All Then
                sbString.Append(myAllEnabled)
            ElseIf _
               objTrackSetting.FunctionLimit.EnablePrint2 = CEnumDefine.Status.Off AndAlso
                objTrackSetting.FunctionLimit.EnablePrintSend2 = CEnumDefine.Status.Off AndAlso
                objTrackSetting.FunctionLimit.EnableScan2 = CEnumDefine.Status.Off AndAlso
                objTrackSetting.FunctionLimit.EnableCopy2 = CEnumDefine.Status.Off AndAlso
                objTrackSetting.FunctionLimit.EnableFaxSend2 = CEnumDefine.Status.Off Then
                sbString.Append(myAllDisabled)
            Else
                ' Any mix, such as print at All and scan at Off, or any status value that is
                ' neither All nor Off, is shown as partly enabled.
                sbString.Append(myPartEnabled)
            End If
            Return sbString.ToString()
        End Function

        Public Function GetUserPrintEnabled(ByVal objAuthUserSetting As CAuthUserSetting, ByVal bIsHDDInstalled As Boolean, ByVal bIsFAXSupported As Boolean, ByVal bIsSparrowAIO As Boolean) As String
            ' Unlike the track version, this summary depends on the device hardware flags as well
            ' as on the user's function limits.
            Dim sbString As New StringBuilder()
            ' The passed-in setting is changed before it is checked, so the caller's object keeps
            ' these changes: with an HDD or an AIO model but no fax support, fax send is forced
            ' Off; with neither, the box function is forced off.
            If (bIsHDDInstalled Or bIsSparrowAIO) Then
                If Not bIsFAXSupported Then
                    objAuthUserSetting.FunctionLimit.EnableFaxSend2 = CEnumDefine.Status.Off
                End If
            Else
                objAuthUserSetting.FunctionLimit.IsEnableBox = False
            End If
            ' The enabled test runs first; the disabled test runs only if not every function is
            ' enabled, and anything else is reported as partly enabled.
            If IsAllFunctionPermissionEnabled(objAuthUserSetting, bIsHDDInstalled, bIsFAXSupported, bIsSparrowAIO) Then
                sbString.Append(myAllEnabled)
            ElseIf IsAllFunctionPermissionDisabled(objAuthUserSetting, bIsHDDInstalled, bIsFAXSupported, bIsSparrowAIO) Then
                sbString.Append(myAllDisabled)
            Else
                sbString.Append(myPartEnabled)
            End If
            Return sbString.ToString()
        End Function

        Public Function IsAllFunctionPermissionEnabled(ByVal objAuthUserSetting As CAuthUserSetting, ByVal isHddInstalled As Boolean, ByVal isFaxSupported As Boolean, ByVal bIsSparrowAIO As Boolean) As Boolean
            ' Starts from True and clears the flag when a required function is not fully on; the
            ' first group needs print, print-send, scan and copy at All, manual address input at
            ' On (FaxOnly does not count), and every listed Boolean permission set.
            Dim bIsAllEnabled As Boolean = True
            If _
               objAuthUserSetting.FunctionLimit.EnablePrint2 = CEnumDefine.Status.All AndAlso
                objAuthUserSetting.FunctionLimit.EnablePrintSend2 = CEnumDefine.Status.All AndAlso
                objAuthUserSetting.FunctionLimit.EnableScan2 = CEnumDefine.Status.All AndAlso
                objAuthUserSetting.FunctionLimit.EnableCopy2 = CEnumDefine.Status.All AndAlso
                objAuthUserSetting.FunctionLimit.IsEnableScanToUsb AndAlso
                objAuthUserSetting.FunctionLimit.EnableAddressManualInput = CAuthUserSetting.Status.On AndAlso
                objAuthUserSetting.FunctionLimit.IsEnableWebBrowser AndAlso
                objAuthUserSetting.FunctionLimit.IsEnableAuthDevice AndAlso
                objAuthUserSetting.FunctionLimit.IsEnableFileUpload AndAlso
                objAuthUserSetting.FunctionLimit.IsEnableFileDownload AndAlso
                objAuthUserSetting.FunctionLimit.IsEnableUsbRead Then
                ' Self-assignment keeps the result of the earlier checks; only the Else branches
                ' can turn it False.
                bIsAllEnabled = bIsAllEnabled
            Else
                bIsAllEnabled = False
            End If
            ' Which box and fax rules apply depends on the hardware: an HDD or an AIO model allows
            ' a box, and fax support adds the fax-send check.
            If (isHddInstalled Or bIsSparrowAIO) Then
                If isFaxSupported Then
                    ' Fax send counts as enabled for any status other than Off, unlike the other
                    ' functions above, which must be exactly All.
                    If objAuthUserSetting.FunctionLimit.IsEnableBox AndAlso objAuthUserSetting.FunctionLimit.EnableFaxSend2 <> CEnumDefine.Status.Off Then
                        bIsAllEnabled = bIsAllEnabled
                    Else
                        bIsAllEnabled = False
                    End If
                Else
                    ' Without fax support fax send is not looked at; only the box permission has
                    ' to be on.
                    If objAuthUserSetting.FunctionLimit.IsEnableBox Then
                        bIsAllEnabled = bIsAllEnabled
                    Else
                        bIsAllEnabled = False
                    End If
                End If
            Else
                ' With no HDD and no AIO the box cannot be used, so all-enabled requires the box
                ' permission to be off; GetUserPrintEnabled forces it off before calling.
                If Not objAuthUserSetting.FunctionLimit.IsEnableBox Then
                    bIsAllEnabled = bIsAllEnabled
                Else
                    bIsAllEnabled = False
                End If
            End If

            Return bIsAllEnabled
        End Function

        Private Function IsAllFunctionPermissionDisabled(ByVal objAuthUserSetting As CAuthUserSetting, ByVal isHddInstalled As Boolean, ByVal isFaxSupported As Boolean, ByVal bIsSparrowAIO As Boolean) As Boolean
            ' Mirror of the enabled check: starts True and stays True only if every function is
            ' Off or not permitted, including manual address input at Off.
            Dim bIsAllDisabled As Boolean = True
            If _
               objAuthUserSetting.FunctionLimit.EnablePrint2 = CEnumDefine.Status.Off AndAlso
                objAuthUserSetting.FunctionLimit.EnablePrintSend2 = CEnumDefine.Status.Off AndAlso
                objAuthUserSetting.FunctionLimit.EnableScan2 = CEnumDefine.Status.Off AndAlso
                objAuthUserSetting.FunctionLimit.EnableCopy2 = CEnumDefine.Status.Off AndAlso
                Not objAuthUserSetting.FunctionLimit.IsEnableScanToUsb AndAlso
                objAuthUserSetting.FunctionLimit.EnableAddressManualInput = CAuthUserSetting.Status.Off AndAlso
                Not objAuthUserSetting.FunctionLimit.IsEnableWebBrowser AndAlso
                Not objAuthUserSetting.FunctionLimit.IsEnableAuthDevice AndAlso
                Not objAuthUserSetting.FunctionLimit.IsEnableFileUpload AndAlso
                Not objAuthUserSetting.FunctionLimit.IsEnableFileDownload AndAlso
                Not objAuthUserSetting.FunctionLimit.IsEnableUsbRead Then
                bIsAllDisabled = bIsAllDisabled
            Else
                bIsAllDisabled = False
            End If
            If (isHddInstalled Or bIsSparrowAIO) Then
                If isFaxSupported Then
                    ' With fax support, all-disabled needs both the box off and fax send exactly
                    ' Off.
                    If Not objAuthUserSetting.FunctionLimit.IsEnableBox AndAlso objAuthUserSetting.FunctionLimit.EnableFaxSend2 = CEnumDefine.Status.Off Then
                        bIsAllDisabled = bIsAllDisabled
                    Else
                        bIsAllDisabled = False
                    End If
                Else
                    ' Without fax support only the box is checked, so a leftover fax-send status
                    ' does not stop the all-disabled result.
                    If Not objAuthUserSetting.FunctionLimit.IsEnableBox Then
                        bIsAllDisabled = bIsAllDisabled
                    Else
                        bIsAllDisabled = False
                    End If
                End If
            Else
                ' Without an HDD or AIO model the box must also be off here, so the box rule is
                ' the same in the last two branches.
                If Not objAuthUserSetting.FunctionLimit.IsEnableBox Then
                    bIsAllDisabled = bIsAllDisabled
                Else
                    bIsAllDisabled = False
                End If
            End If

            Return bIsAllDisabled
        End Function

        Public Function GetLimitManage(ByVal objTotalPrint As CTotalPrint, ByVal objColorPrint As CColorPrint, ByVal objBwPrint As CBwPrint) As String
            ' A total page limit, when switched on, is the only thing shown; otherwise the colour
            ' and black-and-white limits are listed in that order.
            Dim sbString As New StringBuilder()

            If objTotalPrint.IsLimitOn Then
                sbString.Append(myTotalLimit)
                sbString.Append(":")
                sbString.Append(objTotalPrint.Limit.ToString())
            Else
                If objColorPrint.IsLimitOn Then
                    sbString.Append(myColorLimit)
                    sbString.Append(":")
                    sbString.Append(objColorPrint.Limit.ToString())
                End If
                If objBwPrint.IsLimitOn Then
                    ' The separator is added only when a colour part already exists; for example
                    ' colour limit 100 and black-and-white limit 200 give "<colour label>:100,
                    ' <mono label>:200", and with both off the result is an empty string.
                    If sbString.ToString() <> "" Then
                        sbString.Append(", ")
                    End If
                    sbString.Append(myBwLimit)
                    sbString.Append(":")
                    sbString.Append(objBwPrint.Limit.ToString())
                End If
            End If
            Return sbString.ToString()
        End Function

        Public Function GetCounterLimit(ByVal blnLimitOn As Boolean, ByVal strLimit As String, ByVal strCounter As String) As String
            ' The counter always comes first, then " / " and then the limit or the no-limit text,
            ' for example counter "12" with limit "50" gives "12 / 50".
            Dim sbString As New StringBuilder()
            sbString.Append(strCounter)
            sbString.Append(" / ")

            If blnLimitOn Then
                sbString.Append(strLimit)
            Else
                sbString.Append(myNoLimitSetting)
            End If

            Return sbString.ToString()
        End Function

        Public Function GetBoxLimit(ByVal blnLimitOn As Boolean, ByVal strLimit As String) As String
            ' Shows the limit as given when it is switched on, otherwise the no-limit text; no
            ' counter is included.
            Dim sbString As New StringBuilder()
            If blnLimitOn Then
                sbString.Append(strLimit)
            Else
                sbString.Append(myNoLimitSetting)
            End If
            Return sbString.ToString()
        End Function

        Public Function GetNoSettingMessage() As String
            Return myNoSetting
        End Function

        Public Function GetStartRunningMessage() As String
            Return myStartRunning
        End Function
#End Region

#Region "FunctionEnabled"
        '
        '  設定項目、状態メッセージの作成用
        Public Function GetFunctionEnabled(ByVal blnFunctionEnabled As Boolean) As String
            ' True shows the enabled label and False shows "-"; the Case Else branch returns the
            ' same "-".
            Select Case blnFunctionEnabled
                Case True
                    '有効
                    Return myFunctionEnabled
                Case False
                    '無効
                    Return "-"
                Case Else
                    '無効
                    Return "-"
            End Select
        End Function

        Public Function GetFunctionEnabled3way(ByVal strFunctionEnabled As String) As String
            ' Accepts Boolean text as well as status codes; a null or empty value is treated as
            ' disabled and shows "-".
            Dim blnRet As Boolean
            '文字列なのでTryParseしてから、文字比較する。
            If String.IsNullOrEmpty(strFunctionEnabled) Then
                Return "-"
            ElseIf Boolean.TryParse(strFunctionEnabled, blnRet) Then
                If blnRet Then
                    Return myFunctionEnabled
                Else
                    '無効
                    Return "-"
                End If
            Else
                ' Other text is compared after ToUpper on both sides, so "on", "On" and "ON" all
                ' match the On status.
                If strFunctionEnabled.ToUpper().Equals(CEnumDefine.Status.On.ToUpper()) Then
                    Return myFunctionEnabled
                ElseIf strFunctionEnabled.ToUpper().Equals(CEnumDefine.Status.All.ToUpper()) Then
                    Return myFunctionEnabled
                ElseIf strFunctionEnabled.ToUpper().Equals(CEnumDefine.Status.BlackOnly.ToUpper()) Then
                    ' Black-only is the only partial state with its own label; Off and any
                    ' unrecognised text both fall to "-".
                    Return myFunctionBlackOnly
                ElseIf strFunctionEnabled.ToUpper().Equals(CEnumDefine.Status.Off.ToUpper()) Then
                    '無効
                    Return "-"
                Else
                    '無効
                    Return "-"
                End If
            End If
        End Function

        Public Function GetAddressManualInputFunctionEnabled(ByVal strAddressManualInputFunctionEnabled As String) As String
            ' Only the On and FaxOnly codes get labels; every other value, including Off and
            ' empty, shows "-".
            Select Case strAddressManualInputFunctionEnabled
                Case CAuthUserSetting.Status.On
                    '有効
                    Return myFunctionEnabled
                Case CAuthUserSetting.Status.FaxOnly
                    Return myFunctionFaxOnly
                Case Else
                    '無効
                    Return "-"
            End Select
        End Function
#End Region

#Region "BoxAttribute"
        Public Function GetBoxAttribute(ByVal strAttribute As String) As String
            ' Covers the seven box attribute codes, including the combined public, private and
            ' group forms; unknown codes give an empty string.
            Select Case strAttribute
                Case CEnumDefine.BoxAttribute.Public
                    Return myBoxAttributePublic
                Case CEnumDefine.BoxAttribute.Private
                    Return myBoxAttributePrivate
                Case CEnumDefine.BoxAttribute.PrivateAndPublic
                    Return myBoxAttributePrivateAndPublic
                Case CEnumDefine.BoxAttribute.AllAttribute
                    Return myBoxAttributeAllAttribute
                Case CEnumDefine.BoxAttribute.Group
                    Return myBoxAttributeGroup
                Case CEnumDefine.BoxAttribute.GroupAndPublic
                    Return myBoxAttributeGroupAndPublic
                Case CEnumDefine.BoxAttribute.GroupAndPrivate
                    Return myBoxAttributeGroupAndPrivate
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "PacketAttribute"
        Public Function GetPacketAttribute(ByVal strAttribute As String) As String
            ' The packet codes cover allow/deny, enabled/disabled and receive/send pairs; anything
            ' else gives an empty string.
            Select Case strAttribute
                Case CEnumDefine.PacketType.Allow
                    Return myPacketAttributePermit
                Case CEnumDefine.PacketType.Deny
                    Return myPacketAttributeDeny
                Case CEnumDefine.PacketType.Enabled
                    Return myPacketAttributeEnable
                Case CEnumDefine.PacketType.Disabled
                    Return myPacketAttributeDisable
                Case CEnumDefine.PacketType.Receive
                    Return myPacketAttributeReceive
                Case CEnumDefine.PacketType.Send
                    Return myPacketAttributeSend
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "BoxType"
        Public Function GetBoxType(ByVal strBoxType As String) As String
            ' User, relay and bulletin-board boxes each have a label; other box types give an
            ' empty string.
            Select Case strBoxType
                Case CEnumDefine.BoxType.User
                    Return myBoxTypeUser
                Case CEnumDefine.BoxType.Relay
                    Return myBoxTypeRelay
                Case CEnumDefine.BoxType.BulletinBoard
                    Return myBoxTypeBulletinBoard
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "Language"
        '
        '  設定項目の取得用メンバ
        Public ReadOnly Property MsgFuncON() As String
            Get
                ' These read-only properties return their backing field as it stands, with no
                ' lookup or formatting.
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


        '
        '  状態メッセージの取得用メンバ【追加】
        Public ReadOnly Property EnabledMessage() As String
            Get
                ' Each status message property returns its field as it stands; the pairs
                ' (enabled/disabled, on/off, use/don't use and so on) are chosen by the caller.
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
#End Region

#Region "LimitList"
        ''' <summary>
        ''' Shared, so it can be called without an instance: it gives every fixed-width visible
        ''' column its stored width and lets the one auto-width column take the remaining space of
        ''' the list view.
        ''' </summary>
        Public Shared Sub ChangeListViewSize(ByVal objListColumnCollection As CListColumnCollection, ByVal lstListView As ListView)
            Dim intListWidth As Double '各カラムのWidthの合計
            Dim intNowWidth As Integer '延べ合計
            Dim intNowNo As Integer
            Dim ColumnWidth() As Integer
            Dim i As Integer
            Dim j As Integer

            ' The usable width is the control width less 22, kept as a Double and rounded back to
            ' an Integer when the auto column is sized.
            intListWidth = Convert.ToDouble(lstListView.Size.Width) - 22
            intNowWidth = 0
            intNowNo = -1

            If lstListView.Columns.Count > 0 Then
                ' The width array has one slot per ListView column, while the loop below fills
                ' slots by visible column; this assumes the ListView's columns are the visible
                ' entries of the collection in the same order.
                ReDim ColumnWidth(lstListView.Columns.Count - 1)

                j = 0
                ' j counts only visible columns, so hidden entries in the collection use no slot.
                For i = 0 To objListColumnCollection.Count - 1
                    If objListColumnCollection(i).ColumnVisible Then
                        ' A negative stored width marks the auto-sized column; if several visible
                        ' columns are negative, the last one found gets the remaining width and
                        ' the others keep a width of 0.
                        If objListColumnCollection(i).ColumnWidth < 0 Then
                            'リサイズ時に自動的に幅が調整されるカラムの場合
                            intNowNo = j
                        Else
                            ColumnWidth(j) = objListColumnCollection(i).ColumnWidth
                            intNowWidth += objListColumnCollection(i).ColumnWidth
                        End If
                        j += 1
                    End If
                Next

                If Not (intNowNo = -1) Then
                    ' For example a 500-wide list with fixed columns of 100 and 150 gives the auto
                    ' column 500 - 22 - 250 = 228.
                    ColumnWidth(intNowNo) = Convert.ToInt32(intListWidth) - intNowWidth
                    ' When the fixed columns leave 70 or less, such as 430 fixed in the same list
                    ' (478 - 430 = 48), the auto column is raised to 70 instead.
                    If (ColumnWidth(intNowNo) <= 70) Then
                        'これ以下の幅だとスクロールバーが表示される→幅があふれる
                        ColumnWidth(intNowNo) = 70
                    End If
                End If

                Dim intUbound As Integer = ColumnWidth.GetUpperBound(0)
                ' Every slot is written back, so a ListView column with no matching visible entry
                ' ends with width 0.
                For i = 0 To intUbound
                    lstListView.Columns.Item(i).Width = ColumnWidth(i)
                Next
                ColumnWidth = Nothing
            End If
        End Sub


#Region "FindColumn"
        '
        ' リスト取り込み処理用の追加カラムを検索する
        Public Function GetFindColumn( _
            ByVal iPos As Integer, _
            ByVal objListColumnCollection As CListColumnCollection _
            ) As Integer

            ' Public entry point that simply delegates to GetColumn.
            Return GetColumn(iPos, objListColumnCollection)

        End Function

        ''' <summary>
        ''' Returns the collection index, not the position among visible columns, of the first
        ''' visible column whose ItemNo equals iPos, or -1 when no visible column has that item
        ''' number.
        ''' </summary>
        Private Function GetColumn( _
            ByVal iPos As Integer, _
            ByVal objListColumnCollection As CListColumnCollection) As Integer
            Dim i As Integer
            Dim nFindItem As Integer

            nFindItem = -1

            For i = 0 To objListColumnCollection.Count - 1
                If (objListColumnCollection(i).ColumnVisible) AndAlso (objListColumnCollection(i).ItemNo = iPos) Then
                    nFindItem = i
                    Exit For
                End If
            Next i
            Return nFindItem
        End Function
#End Region
#End Region

#End Region

#Region "UpdateCounter"
        Private Sub ClearUpdateCounter()
            Dim MfpNo As Integer

            ' Both flag arrays are walked with the upper bound of myIsErrorNode, so myIsEditedNode
            ' must be at least as long; after this every node counts as neither failed nor edited.
            For MfpNo = 0 To myIsErrorNode.GetUpperBound(0)
                myIsErrorNode(MfpNo) = False
                myIsEditedNode(MfpNo) = False
            Next
        End Sub

        ''' <summary>
        ''' MfpLdapCardInformationWriteSetting用の更新処理
        ''' </summary>
        Public Sub updateMfpAuthLdapCardInformationWriteSetting()
            ' The view is refreshed only if it has been created; CType needs the stored view to be
            ' an MfpAuthLdapCardInformationWriteSetting and throws InvalidCastException for any
            ' other type.
            If myAbstractMfpView(TreeItem_AuthLdapCardInformationWriteSetting) IsNot Nothing Then
                CType(myAbstractMfpView(TreeItem_AuthLdapCardInformationWriteSetting), MfpAuthLdapCardInformationWriteSetting).Refrash()
            End If
        End Sub

#End Region

    End Class
End Namespace
