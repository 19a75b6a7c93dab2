' Imports users from a chosen file into one device's authentication data, driving two generations
' of the import library in turn. A v2 request carries the row cap, the existing user names and the
' device key into the parent form's import. Its result is mirrored into a V40 request and result,
' which carry the rest of the flow. Card-ID import and card type are first chosen from the
' device's card flags, possibly through a dialog, and are usually recomputed once the file's
' device data is found. bAuthTypeServer is computed once before the file data is examined and is
' read again in the final loop, so both stages agree.
Imports FileImportLib = DRADEVIO.bt.psa.v2.Library.FileImportLib
Imports FileImportLibV40 = DRADEVIO.bt.psa.v3.Library.FileImportLibV40
Imports InterfaceDefine = DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DataObjectV23 = DRADEVIO.bt.psa.v2.DataObjectV23
Imports DataObjectV32 = DRADEVIO.bt.psa.v3.DataObjectV32
Imports DataObjectV31 = DRADEVIO.bt.psa.v3.DataObjectV31
Imports DataObjectV30 = DRADEVIO.bt.psa.v3.DataObjectV30
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Main.Controls
Partial Public Class CFileAccess

#Region "User Item Load Method"

    ''' <summary>
    ''' Reads a user file into objDeviceInfo's user authentication data. Returns the resource key of
    ''' the message to show, or an empty string when users were imported or the final status has no
    ''' message of its own. The file is read once through the parent form's import. Its data is
    ''' brought to the DataObjectV719 form whatever version it was saved in, and the users pass
    ''' through the V40 import controller. The accepted users are then handed to CUser.AuthUser with
    ''' the device's collection and validated.
    ''' </summary>
    Public Function LoadUserFromFile(ByRef objDeviceInfo As DataObjectV719.CDevice, _
                                     ByVal oAppOption As InterfaceDefine.AppOption.CAppOption) As String

        ' The v2 request is filled completely before FileImportExecute reads it and before
        ' SetV3DataObject builds the V40 request from it. Its VersionKey is read once more, after
        ' the file data has been prepared, to decide whether the controller runs at all.
        Dim objRequest As New FileImportLib.Data.CRequest
        ' This is assigned only from FileImportExecute. The Successful branch probes it with
        ' ContainsDevice and GetDevice for one version key after another. The 2.1 branch and the
        ' CanceldFileLoad branch also read its own DataObject.
        Dim objResult As FileImportLib.Data.CResult
        ' The V40 request collects everything the controller needs: IsImportCardId and CardType
        ' from the card logic, then the user hashtables and AuthType from whichever version branch
        ' runs. It is passed to Execute only on the Successful path, and only when VersionKey is
        ' present.
        Dim objRequestV3p0 As New FileImportLibV40.Data.CRequest
        ' This starts empty and is filled from objResult by SetV3DataObject. Its Status drives the
        ' card-type block, both Select statements and the returned message, and its FileClass
        ' decides whether the dialog is shown and which path the final loop takes. On the Execute
        ' path the variable is pointed at the controller's result, so everything read after that
        ' point comes from there.
        Dim objResultV3p0 As New FileImportLibV40.Data.CResult
        ' The controller is created on every call, but Execute is called on it at most once, in
        ' the Successful case when VersionKey is present.
        Dim objFileImportController As New FileImportLibV40.CFileImportController
        ' This starts empty. The cases of the final Select overwrite it, and it is returned
        ' unchanged when no case applies or when both import counts are above zero.
        Dim strMessage As String = ""

        ' The flag is True only when MarketArea equals the text "Japan"; any other value passes
        ' False.
        Me.setCommonSetting(objRequest.CommonSetting, (objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan"))

        ' Valid switches the row cap on. LimitMaxRowCount, set next, supplies the number the
        ' import works against.
        objRequest.ImportLimitSetting.Limit = FileImportLib.Constant.Fixed.ELimit.Valid

        ' The cap is the value GetEmptyCount gives for the device's authentication data as it
        ' stands before any file user is added.
        objRequest.ImportLimitSetting.LimitMaxRowCount = CUser.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)

        ' Users is the only import item this method asks for, and everything below reads the
        ' result as user data.
        objRequest.ImportItem = FileImportLib.Constant.Fixed.EImportItem.Users
        ' The same call is repeated for bAuthTypeServer below, and the request and the final loop
        ' rely on both giving the same answer.
        objRequest.UserRequestItems.AuthTypeServer = Me.myParameterInfo.IsAuthTypeServerWithDefaultAuthType(objDeviceInfo)
        ' This is taken from myParameterInfo for this device and handed to the import as it
        ' stands. This method does not read it again.
        objRequest.UserRequestItems.TrackOnWith = Me.myParameterInfo.IsTrackOnWith(objDeviceInfo)
        ' Only named device users that are not marked deleted go into KeyList. A name held by
        ' several entries is added once per entry.
        For Each obj As DataObjectV719.Device.UserAuth.CUserInfo In objDeviceInfo.DeviceData.Authentication.UserCollection
            ' VB string comparison treats Nothing as equal to the empty string, so a user whose
            ' UserName is Nothing is skipped just like one with an empty name. The plain And
            ' evaluates both sides, and here both sides are only property reads.
            If (obj.AuthUserSetting.UserName <> "") And (Not obj.IsDeleted) Then
                objRequest.UserRequestItems.KeyList.Add(obj.AuthUserSetting.UserName)
            End If
        Next
        ' VersionKey is tested again after the file data is prepared; a missing or empty key ends
        ' the import with FileFormatError.
        objRequest.VersionKey = objDeviceInfo.Key

        ' The file is read here. objResult stays the source of device data for the version lookups
        ' below, while status checks use the V40 result built from it.
        objResult = Me.myParentForm.FileImportExecute(objRequest)

        '----- .xrk対応 -----
        objRequestV3p0.SetV3DataObject(objRequest)
        ' From here the V40 request and result carry the flow: the card-type choice and both
        ' Select statements read objResultV3p0.Status.
        objResultV3p0.SetV3DataObject(objResult)

        '選択された項目でCardIDインポート処理 対象カードならTrue 対象外ならFalseをセット
        If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica OrElse _
            objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) Then
            ' This is only the first choice. The card-type block below can overwrite it, and most
            ' Successful branches recompute it from the file contents.
            objRequestV3p0.IsImportCardId = True
        ElseIf (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsFelica2 OrElse _
                objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMifare2) Then
            ' Felica2 and Mifare2 live on CardAuthSetting. They are consulted only when neither
            ' IsFelica nor IsMifare on AuthDeviceSetting is set, and either one gives the same
            ' starting value.
            objRequestV3p0.IsImportCardId = True
        Else
            ' With none of the four flags set, card-ID import starts off. A single enabled card
            ' type below, such as HID or SSFC, can still turn it on.
            objRequestV3p0.IsImportCardId = False
        End If

        ' When the parent import has already reported Canceld, no card type is chosen and no
        ' dialog appears. The status then stays Canceld through to the message Select.
        If objResultV3p0.Status <> FileImportLibV40.Constant.Fixed.EStatus.Canceld Then
            ' With exactly one enabled card type, CardType is picked from the device flags. With
            ' none, neither branch runs and only the flag set above applies. With several types
            ' and a file whose FileClass is BinaryFile, the dialog is skipped and CardType is left
            ' unset.
            If objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count = 1 Then
                ' The flags are tested in this order and the first true one wins. If none is true,
                ' CardType is not set and IsImportCardId keeps the value from above.
                If objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica Then
                    ' The Felica name set here is matched by name in the final loop, where it
                    ' becomes AuthDataTypeEnum.Felica for users whose card data is not empty.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.Felica
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare Then
                    ' IsMifare selects MifareID, which the final loop turns into MifareSerialId.
                    ' The PID variant is reached only through IsMifarePid further down.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.MifareID
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid Then
                    ' IsHid is tested before IsHidIClass. A device reporting both flags under a
                    ' one-type list therefore gets HID, not the iClass type.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.HID
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral Then
                    ' FcfGeneral is tested before FcfCampus, so with both flags set FCFGeneral
                    ' wins.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.FCFGeneral
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus Then
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.FCFCampus
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc Then
                    ' SSFC is carried through to the final loop, where it maps to
                    ' AuthDataTypeEnum.LEOCode.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.SSFC
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass Then
                    ' The iClass flag gives HIDICodeOrHIDICLASS, which the final loop turns into
                    ' AuthDataTypeEnum.HidIClass.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.HIDICodeOrHIDICLASS
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsFelicaPrivate Then
                    ' IsFelicaPrivate sits on CardAuthSetting, not on AuthDeviceSetting like the
                    ' flags above it. It selects Private, which becomes FelicaPrivate in the final
                    ' loop.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.Private
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMifarePid Then
                    ' MifarePID later maps to AuthDataTypeEnum.MifarePid for users with card data.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.MifarePID
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiple Then
                    ' Multiple is passed as one card type and later maps to
                    ' AuthDataTypeEnum.Multiple.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.Multiple
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsAndroid Then
                    ' AndroidHCE later maps to AuthDataTypeEnum.Android.
                    objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.AndroidHCE
                    objRequestV3p0.IsImportCardId = True
                ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.isExtraCardType() Then
                    'v5.8.2  ExtraCardType 追加対応
                    Select Case objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                        ' The CardType text is matched exactly against ExtraCardType_100 through
                        ' ExtraCardType_255, and each maps to the enum member of the same name.
                        Case "ExtraCardType_100"
                            ' The names run from ExtraCardType_100 to ExtraCardType_255, 156 cases
                            ' in all. None of them is among the eleven names the final loop
                            ' recognises. A user whose returned CardType names one of them
                            ' therefore keeps that name as CardType text and gets DeviceAuthMethod
                            ' CardAuth.
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_100
                        Case "ExtraCardType_101"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_101
                        Case "ExtraCardType_102"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_102
                        Case "ExtraCardType_103"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_103
                        Case "ExtraCardType_104"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_104
                        Case "ExtraCardType_105"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_105
                        Case "ExtraCardType_106"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_106
                        Case "ExtraCardType_107"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_107
                        Case "ExtraCardType_108"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_108
                        Case "ExtraCardType_109"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_109
                        Case "ExtraCardType_110"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_110
                        Case "ExtraCardType_111"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_111
                        Case "ExtraCardType_112"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_112
                        Case "ExtraCardType_113"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_113
                        Case "ExtraCardType_114"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_114
                        Case "ExtraCardType_115"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_115
                        Case "ExtraCardType_116"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_116
                        Case "ExtraCardType_117"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_117
                        Case "ExtraCardType_118"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_118
                        Case "ExtraCardType_119"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_119
                        Case "ExtraCardType_120"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_120
                        Case "ExtraCardType_121"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_121
                        Case "ExtraCardType_122"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_122
                        Case "ExtraCardType_123"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_123
                        Case "ExtraCardType_124"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_124
                        Case "ExtraCardType_125"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_125
                        Case "ExtraCardType_126"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_126
                        Case "ExtraCardType_127"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_127
                        Case "ExtraCardType_128"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_128
                        Case "ExtraCardType_129"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_129
                        Case "ExtraCardType_130"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_130
                        Case "ExtraCardType_131"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_131
                        Case "ExtraCardType_132"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_132
                        Case "ExtraCardType_133"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_133
                        Case "ExtraCardType_134"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_134
                        Case "ExtraCardType_135"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_135
                        Case "ExtraCardType_136"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_136
                        Case "ExtraCardType_137"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_137
                        Case "ExtraCardType_138"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_138
                        Case "ExtraCardType_139"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_139
                        Case "ExtraCardType_140"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_140
                        Case "ExtraCardType_141"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_141
                        Case "ExtraCardType_142"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_142
                        Case "ExtraCardType_143"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_143
                        Case "ExtraCardType_144"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_144
                        Case "ExtraCardType_145"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_145
                        Case "ExtraCardType_146"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_146
                        Case "ExtraCardType_147"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_147
                        Case "ExtraCardType_148"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_148
                        Case "ExtraCardType_149"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_149
                        Case "ExtraCardType_150"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_150
                        Case "ExtraCardType_151"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_151
                        Case "ExtraCardType_152"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_152
                        Case "ExtraCardType_153"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_153
                        Case "ExtraCardType_154"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_154
                        Case "ExtraCardType_155"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_155
                        Case "ExtraCardType_156"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_156
                        Case "ExtraCardType_157"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_157
                        Case "ExtraCardType_158"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_158
                        Case "ExtraCardType_159"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_159
                        Case "ExtraCardType_160"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_160
                        Case "ExtraCardType_161"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_161
                        Case "ExtraCardType_162"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_162
                        Case "ExtraCardType_163"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_163
                        Case "ExtraCardType_164"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_164
                        Case "ExtraCardType_165"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_165
                        Case "ExtraCardType_166"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_166
                        Case "ExtraCardType_167"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_167
                        Case "ExtraCardType_168"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_168
                        Case "ExtraCardType_169"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_169
                        Case "ExtraCardType_170"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_170
                        Case "ExtraCardType_171"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_171
                        Case "ExtraCardType_172"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_172
                        Case "ExtraCardType_173"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_173
                        Case "ExtraCardType_174"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_174
                        Case "ExtraCardType_175"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_175
                        Case "ExtraCardType_176"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_176
                        Case "ExtraCardType_177"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_177
                        Case "ExtraCardType_178"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_178
                        Case "ExtraCardType_179"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_179
                        Case "ExtraCardType_180"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_180
                        Case "ExtraCardType_181"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_181
                        Case "ExtraCardType_182"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_182
                        Case "ExtraCardType_183"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_183
                        Case "ExtraCardType_184"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_184
                        Case "ExtraCardType_185"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_185
                        Case "ExtraCardType_186"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_186
                        Case "ExtraCardType_187"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_187
                        Case "ExtraCardType_188"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_188
                        Case "ExtraCardType_189"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_189
                        Case "ExtraCardType_190"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_190
                        Case "ExtraCardType_191"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_191
                        Case "ExtraCardType_192"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_192
                        Case "ExtraCardType_193"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_193
                        Case "ExtraCardType_194"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_194
                        Case "ExtraCardType_195"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_195
                        Case "ExtraCardType_196"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_196
                        Case "ExtraCardType_197"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_197
                        Case "ExtraCardType_198"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_198
                        Case "ExtraCardType_199"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_199
                        Case "ExtraCardType_200"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_200
                        Case "ExtraCardType_201"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_201
                        Case "ExtraCardType_202"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_202
                        Case "ExtraCardType_203"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_203
                        Case "ExtraCardType_204"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_204
                        Case "ExtraCardType_205"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_205
                        Case "ExtraCardType_206"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_206
                        Case "ExtraCardType_207"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_207
                        Case "ExtraCardType_208"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_208
                        Case "ExtraCardType_209"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_209
                        Case "ExtraCardType_210"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_210
                        Case "ExtraCardType_211"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_211
                        Case "ExtraCardType_212"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_212
                        Case "ExtraCardType_213"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_213
                        Case "ExtraCardType_214"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_214
                        Case "ExtraCardType_215"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_215
                        Case "ExtraCardType_216"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_216
                        Case "ExtraCardType_217"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_217
                        Case "ExtraCardType_218"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_218
                        Case "ExtraCardType_219"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_219
                        Case "ExtraCardType_220"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_220
                        Case "ExtraCardType_221"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_221
                        Case "ExtraCardType_222"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_222
                        Case "ExtraCardType_223"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_223
                        Case "ExtraCardType_224"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_224
                        Case "ExtraCardType_225"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_225
                        Case "ExtraCardType_226"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_226
                        Case "ExtraCardType_227"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_227
                        Case "ExtraCardType_228"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_228
                        Case "ExtraCardType_229"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_229
                        Case "ExtraCardType_230"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_230
                        Case "ExtraCardType_231"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_231
                        Case "ExtraCardType_232"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_232
                        Case "ExtraCardType_233"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_233
                        Case "ExtraCardType_234"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_234
                        Case "ExtraCardType_235"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_235
                        Case "ExtraCardType_236"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_236
                        Case "ExtraCardType_237"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_237
                        Case "ExtraCardType_238"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_238
                        Case "ExtraCardType_239"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_239
                        Case "ExtraCardType_240"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_240
                        Case "ExtraCardType_241"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_241
                        Case "ExtraCardType_242"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_242
                        Case "ExtraCardType_243"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_243
                        Case "ExtraCardType_244"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_244
                        Case "ExtraCardType_245"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_245
                        Case "ExtraCardType_246"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_246
                        Case "ExtraCardType_247"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_247
                        Case "ExtraCardType_248"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_248
                        Case "ExtraCardType_249"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_249
                        Case "ExtraCardType_250"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_250
                        Case "ExtraCardType_251"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_251
                        Case "ExtraCardType_252"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_252
                        Case "ExtraCardType_253"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_253
                        Case "ExtraCardType_254"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_254
                        Case "ExtraCardType_255"
                            objRequestV3p0.CardType = FileImportLibV40.Constant.Fixed.ECardType.ExtraCardType_255
                    End Select
                    ' This is set even when no case matched. An ExtraCardType name outside 100 to
                    ' 255 therefore still turns card-ID import on, with CardType left unset.
                    objRequestV3p0.IsImportCardId = True
                End If
            ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count > 1 And _
                Not (objResultV3p0.FileClass = FileImportLibV40.Constant.Fixed.EFileClass.BinaryFile) Then

                ' The dialog lists exactly the enabled card types.
                Dim objFrom As New FSelectCardId(objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList)

                ' ShowDialog blocks until the form closes. Only OK counts as a choice, and the
                ' chosen CardType is read from the form after it has closed.
                If objFrom.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    objRequestV3p0.IsImportCardId = True
                    ' Confirming the dialog forces card-ID import on, with the chosen type.
                    objRequestV3p0.CardType = objFrom.CardType
                Else
                    ' Any dialog result other than OK marks the V40 status Canceld, which the
                    ' final Select maps to Message_CancelDataLoad.
                    objResultV3p0.Status = FileImportLibV40.Constant.Fixed.EStatus.Canceld
                End If

            End If
        End If


        ' This is read in three places: to build the server list, to add ServerName keys in the
        ' same-key branch, and in the final loop's server-name filter. It is computed once, so all
        ' three agree within a call.
        Dim bAuthTypeServer As Boolean
        ' This is filled only in server mode, mapping each entered server's Index to its
        ' ServerName. Otherwise it stays Nothing.
        Dim hasServerList As Hashtable
        Dim bShowMsg As Boolean

        ' This decides whether each request user gets a ServerName key and whether the final loop
        ' drops users without a server name.
        bAuthTypeServer = Me.myParameterInfo.IsAuthTypeServerWithDefaultAuthType(objDeviceInfo)

        hasServerList = Nothing
        ' The missing-server warning is shown at most once per call, however many users lack a
        ' server.
        bShowMsg = True

        ' The device's server entries are gathered only in server mode, and this happens before
        ' any file data is examined.
        If bAuthTypeServer Then
            hasServerList = New Hashtable
            ' The loop walks the server info list by position. An empty list leaves the table
            ' empty.
            For i As Integer = 0 To objDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1
                ' Entries whose IsEntry is False are left out of the table.
                If objDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).IsEntry Then
                    ' Assigning through the Hashtable indexer replaces any earlier value for the
                    ' same Index instead of throwing. When two entered servers share an Index, the
                    ' one later in the list is kept.
                    hasServerList(objDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).Index) = objDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).ServerName
                End If
            Next
        End If

        'これから読み込むデータをHashTableへ格納する
        '-------------------------------------------
        '旧EXデータ
        Dim objPreDObj As DataObjectV23.CDevice = New DataObjectV23.CDevice
        ' objV719Device receives the data of whichever version matches. The other CDevice objects
        ' below exist so that their Key can be tested against objResult, and only the matching one
        ' is given data.
        Dim objV719Device As DataObjectV719.CDevice = New DataObjectV719.CDevice
        '新EXデータ
        Dim objPre2DObj As DataObjectV716.CDevice = New DataObjectV716.CDevice
        ' Every CDevice below is constructed on each call, before the status is known, even when
        ' the import is later cancelled. In the Successful case they only supply their Key until
        ' one matches the result.
        Dim objPre3DObj As DataObjectV711.CDevice = New DataObjectV711.CDevice
        Dim objPre17DObj As DataObjectV79.CDevice = New DataObjectV79.CDevice
        Dim objPre16DObj As DataObjectV77.CDevice = New DataObjectV77.CDevice
        Dim objPre15DObj As DataObjectV74.CDevice = New DataObjectV74.CDevice
        Dim objPre14DObj As DataObjectV71.CDevice = New DataObjectV71.CDevice
        Dim objPre13DObj As DataObjectV70.CDevice = New DataObjectV70.CDevice
        'v6.13
        Dim objPre26DObj As DataObjectV613.CDevice = New DataObjectV613.CDevice
        'v6.12
        Dim objPre24DObj As DataObjectV612.CDevice = New DataObjectV612.CDevice
        'v6.11
        Dim objPre25DObj As DataObjectV611.CDevice = New DataObjectV611.CDevice
        'v6.7
        Dim objPre23DObj As DataObjectV67.CDevice = New DataObjectV67.CDevice
        'v6.6s
        Dim objPre22DObj As DataObjectV66s.CDevice = New DataObjectV66s.CDevice
        'v6.6
        Dim objPre21DObj As DataObjectV66.CDevice = New DataObjectV66.CDevice
        'v6.5
        Dim objPre20DObj As DataObjectV65.CDevice = New DataObjectV65.CDevice
        'v6.4
        Dim objPre19DObj As DataObjectV64.CDevice = New DataObjectV64.CDevice
        'v6.3
        Dim objPre18DObj As DataObjectV63.CDevice = New DataObjectV63.CDevice
        'v6.2
        Dim objPre34DObj As DataObjectV62.CDevice = New DataObjectV62.CDevice
        'v6.1
        Dim objPre35DObj As DataObjectV61.CDevice = New DataObjectV61.CDevice
        'v6.0
        Dim objPre36DObj As DataObjectV60.CDevice = New DataObjectV60.CDevice
        'v5.5
        Dim objPre37DObj As DataObjectV55.CDevice = New DataObjectV55.CDevice
        'v5.4
        Dim objPre12DObj As DataObjectV54.CDevice = New DataObjectV54.CDevice
        'v4.2.2
        Dim objPre11DObj As DataObjectV422.CDevice = New DataObjectV422.CDevice
        'v4.2.1
        Dim objPre10DObj As DataObjectV421.CDevice = New DataObjectV421.CDevice
        'v4.2
        Dim objPre09DObj As DataObjectV42.CDevice = New DataObjectV42.CDevice
        'v4.1
        Dim objPre08DObj As DataObjectV41.CDevice = New DataObjectV41.CDevice
        'v4.0.1
        Dim objPre07DObj As DataObjectV401.CDevice = New DataObjectV401.CDevice
        'v3.4.5
        Dim objPre06DObj As DataObjectV345.CDevice = New DataObjectV345.CDevice
        'v3.4
        Dim objPre05DObj As DataObjectV34.CDevice = New DataObjectV34.CDevice
        'v3.2.2
        Dim objPre04DObj As DataObjectV322.CDevice = New DataObjectV322.CDevice
        'v4.0
        Dim objPre03DObj As DataObjectV40.CDevice = New DataObjectV40.CDevice

        ' These three types come through the v3 aliases imported at the top. The V32 and V31
        ' branches decide card-ID import from IsCardAuth and the CardType text. The V30 branch
        ' passes False to MakeUserHash.
        Dim objPre33DObj As DataObjectV32.CDevice = New DataObjectV32.CDevice
        Dim objPre32DObj As DataObjectV31.CDevice = New DataObjectV31.CDevice
        Dim objPre31DObj As DataObjectV30.CDevice = New DataObjectV30.CDevice

        'v5.3
        Dim objPre30DObj As DataObjectV53.CDevice = New DataObjectV53.CDevice

        'v5.2.1
        Dim objPre10DObj_1 As DataObjectV521.CDevice = New DataObjectV521.CDevice

        'v5.2
        Dim objPre29DObj As DataObjectV52.CDevice = New DataObjectV52.CDevice

        'v5.1
        Dim objPre27DObj As DataObjectV51.CDevice = New DataObjectV51.CDevice

        'v5.0
        Dim objPre28DObj As DataObjectV50.CDevice = New DataObjectV50.CDevice

        'v5.1.5sus
        Dim objPre01DObj As DataObjectV515s.CDevice = New DataObjectV515s.CDevice

        'v5.1.2sus
        Dim objPre02DObj As DataObjectV512s.CDevice = New DataObjectV512s.CDevice

        'v5.1.1sus
        Dim objPre00DObj As DataObjectV511s.CDevice = New DataObjectV511s.CDevice


        ' Only Successful and CanceldFileLoad do work here. Every other status goes straight to
        ' the message Select at the end.
        Select Case objResultV3p0.Status
            ' Users reach the V40 request only in this case. At most one of the ElseIf branches
            ' below runs. When the result holds none of the tested keys, no branch runs, no users
            ' are added here, and the request goes to the VersionKey test as it is.
            Case FileImportLib.Constant.Fixed.EStatus.Successful

                ' The device's own Key is tested first. If the file also holds data under an older
                ' version key, that data is never read.
                If objResult.ContainsDevice(objDeviceInfo.Key) Then
                    ' A file saved under this device's own key is taken without any version
                    ' conversion. The flag assigned next replaces the IsImportCardId chosen before
                    ' the Select, while CardType is kept. The flag is True only when at least one
                    ' card type is switched on both in the device and in the file. For example,
                    ' device isFelica with a file that has only isMifare gives False, and the loop
                    ' below then drops the card IDs. AndAlso binds tighter than OrElse, so each
                    ' device/file pair is one term of the OR.
                    objV719Device.DeviceDataB02 = CType(objResult.GetDevice(objDeviceInfo.Key), DataObjectV719.CDevice).DeviceDataB02.Copy

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMultiple AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMultiple OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.isFelicaPrivate AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.isFelicaPrivate OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsAndroid AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsAndroid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.isExtraCardType AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.isExtraCardType

                    '_LoadFromFileではBinファイル以外、ユーザー毎にインポートを行わない
                    For Each user As DataObjectV719.Device.UserAuth.CUserInfo In objV719Device.DeviceDataB02.Authentication.UserCollection
                        ' Each file user becomes one hashtable keyed by EUserKey, the form in
                        ' which the V40 request carries users.
                        Dim objUser As Hashtable
                        ' A new table is built for each user, so a key added for one user never
                        ' carries over to the next. Hashtable.Add would throw if the same key were
                        ' added twice to one table, and here each key is added only once.
                        objUser = New Hashtable
                        ' Hashtable accepts Nothing as a value, so a user with no name still gets
                        ' the key. The final loop's Convert.ToString reads such a value as an
                        ' empty string.
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.UserName, user.AuthUserSetting.UserName)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.Password, user.AuthUserSetting.Password)
                        ' The Email key is filled from Address, and the final loop writes it back
                        ' into Address. The field therefore keeps its value while travelling under
                        ' a different key name.
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.Email, user.AuthUserSetting.Address)
                        ' TrackName travels under TrackingID and is written back to TrackName in
                        ' the final loop.
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.TrackingID, user.AuthUserSetting.TrackName)
                        ' The Delete key carries the user's EditFlag.
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.Delete, user.EditFlag)
                        ' The CUserInfo itself is kept under ObjUser. When IsLoadedBinFile returns
                        ' True, the final loop adds this very object to the device instead of
                        ' rebuilding a user from the other keys.
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.ObjUser, user)

                        ' Without card-ID import, the hashtable gets no IcCard key. Item then
                        ' gives Nothing for it, which Convert.ToString in the final loop turns
                        ' into an empty string.
                        If objRequestV3p0.IsImportCardId Then
                            ' Only AuthData goes under IcCard. AuthData2 is not carried in the
                            ' hashtable, although it stays on the object kept under ObjUser.
                            objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.IcCard, user.UserAuthData.AuthData)
                        Else
                            ' Both card fields are cleared on the user object, not only left out
                            ' of the hashtable. The object stored under ObjUser is what the
                            ' IsLoadedBinFile path adds at the end, so omitting the IcCard key
                            ' alone would not strip the card data there.
                            user.UserAuthData.AuthData = ""
                            user.UserAuthData.AuthData2 = ""
                        End If

                        ' The ServerName key is added only in server mode, and the final loop
                        ' reads it only in that mode.
                        If bAuthTypeServer Then
                            ' The server name is copied from the file user as it is. It is not
                            ' checked against the device's server list here.
                            objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.ServerName, user.AuthUserSetting.ServerName)
                        End If

                        'User Info
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUser)
                    Next

                    '認証方式を覚える
                    Select Case objV719Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType
                        ' This maps the file's authentication mode text to the request's AuthType.
                        Case "Device"
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.Device
                        Case "Server"
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.Server
                        Case "DeviceAndServer"
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.DeviceAndServer
                        ' DeviceAndExtServer is passed on as plain Device, not as DeviceAndServer.
                        Case "DeviceAndExtServer"
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.Device
                        ' Any other mode text gives EAuthType.[Nothing].
                        Case Else
                            ' [Nothing] is the bracketed enum member, not VB's Nothing keyword. A
                            ' file with an empty or unknown mode text lands here.
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.[Nothing]
                    End Select
                ElseIf objResult.ContainsDevice(objPre3DObj.Key) Then
                    ' The remaining keys are tried in this ElseIf order, and only the first key
                    ' that objResult contains is used; the order of the declarations above does
                    ' not matter. Each branch copies the file data into its own version's CDevice
                    ' and converts that copy into objV719Device. It then recomputes IsImportCardId
                    ' from the unconverted copy and lets MakeUserHash build the request users from
                    ' the converted data. The flag here compares nine card types. It has no
                    ' isMultiple, isFelicaPrivate, IsAndroid or isExtraCardType pair, which the
                    ' same-key branch has, so a file sharing only one of those with the device
                    ' gives False.
                    objPre3DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre3DObj.Key), DataObjectV711.CDevice).DeviceDataB02.Copy

                    ' The converted data replaces the whole DeviceDataB02 of objV719Device. The
                    ' caller's oAppOption and the target device's IsMonoMachine are passed to the
                    ' V711 converter.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V711toV719.CConvertDevice.DataDatatoV719(objPre3DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre3DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre3DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre3DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre3DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre3DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre3DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre3DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre3DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre3DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    ' MakeUserHash takes the converted data and the flag just computed, so the
                    ' flag must be set before this call. Its users are appended to the request
                    ' collection, and its AuthType replaces the request's.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    ' This walks the hashtables that MakeUserHash built from the converted users,
                    ' keeping their order.
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        ' The tables are appended, not swapped in. Since only one version branch
                        ' runs, this is the only batch of users this method adds to the request.
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    ' Here AuthType comes whole from MakeUserHash. The same-key, V23 and 2.1
                    ' branches map the mode text themselves instead.
                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre2DObj.Key) Then
                    ' V716 data is handled with the same steps and the same nine-type flag as the
                    ' V711 branch.
                    objPre2DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre2DObj.Key), DataObjectV716.CDevice).DeviceDataB02.Copy

                    ' V716 data reaches this branch only when neither the device's own key nor the
                    ' V711 key is in the result.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V716toV719.CConvertDevice.DataDatatoV719(objPre2DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre2DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre2DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre2DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre2DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre2DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre2DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre2DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre2DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre2DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    ' objDeviceData is declared inside this ElseIf block, so each branch has its
                    ' own variable of the same name. For example, a device with IsHid and IsSsfc
                    ' reading a V716 file that has only IsSsfc gets True from the SSFC term, and
                    ' MakeUserHash receives True.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre17DObj.Key) Then
                    ' V79 data is handled with the same steps as the V711 branch.
                    objPre17DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre17DObj.Key), DataObjectV79.CDevice).DeviceDataB02.Copy

                    ' The V79 converter receives the same two extra arguments as the V711 one: the
                    ' caller's options and the target device's IsMonoMachine.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V79toV719.CConvertDevice.DataDatatoV719(objPre17DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre17DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre17DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre17DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre17DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre17DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre17DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre17DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre17DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre17DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    ' Worked case: the device has isFelica only and the file has isMifare only.
                    ' Every term has one False side, so IsImportCardId is False and MakeUserHash
                    ' is asked for users without card IDs.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre16DObj.Key) Then
                    ' V77 data is handled with the same steps as the V711 branch.
                    objPre16DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre16DObj.Key), DataObjectV77.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V77toV719.CConvertDevice.DataDatatoV719(objPre16DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre16DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre16DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre16DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre16DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre16DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre16DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre16DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre16DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre16DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    ' MakeUserHash is called after the flag is set, so it sees the result of the
                    ' V77 comparison, not the value chosen before the Select.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre15DObj.Key) Then
                    ' V74 data is handled with the same steps as the V711 branch.
                    objPre15DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre15DObj.Key), DataObjectV74.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V74toV719.CConvertDevice.DataDatatoV719(objPre15DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre15DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre15DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre15DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre15DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre15DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre15DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre15DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre15DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre15DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    ' Worked case for V74 data: the device has IsLegicPid and IsMifarePid, and the
                    ' file has only IsMifarePid. The LegicPid term is False and the MifarePid term
                    ' is True, so the flag passed here is True.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre14DObj.Key) Then
                    ' V71 data is handled with the same steps as the V711 branch.
                    objPre14DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre14DObj.Key), DataObjectV71.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V71toV719.CConvertDevice.DataDatatoV719(objPre14DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre14DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre14DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre14DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre14DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre14DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre14DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre14DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre14DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre14DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    ' For V71 data, a device with IsFcfCampus and a file with only IsFcfGeneral
                    ' gives False. Each pair needs the same flag on both sides.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre13DObj.Key) Then
                    ' V70 data is handled with the same steps as the V711 branch.
                    objPre13DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre13DObj.Key), DataObjectV70.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V70toV719.CConvertDevice.DataDatatoV719(objPre13DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre13DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre13DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre13DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre13DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre13DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre13DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre13DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre13DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre13DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    ' OrElse stops at the first True term. When device and file are both isFelica,
                    ' the remaining eight pairs are not evaluated before this call.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre26DObj.Key) Then
                    ' V613 data is handled with the same steps as the V711 branch.
                    objPre26DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre26DObj.Key), DataObjectV613.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V613toV719.CConvertDevice.DataDatatoV719(objPre26DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre26DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre26DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre26DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre26DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre26DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre26DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre26DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre26DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre26DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    ' The earlier flag value, including one set by confirming the card-type
                    ' dialog, was overwritten by the comparison above. The CardType chosen earlier
                    ' is left in place.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                ElseIf objResult.ContainsDevice(objPre24DObj.Key) Then
                    ' V612 data is handled with the same steps as the V711 branch.
                    objPre24DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre24DObj.Key), DataObjectV612.CDevice).DeviceDataB02.Copy

                    ' The V612 converter receives the copy taken just above. Its result replaces
                    ' the empty data objV719Device was constructed with.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V612toV719.CConvertDevice.DataDatatoV719(objPre24DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre24DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre24DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre24DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre24DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre24DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre24DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre24DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre24DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre24DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre25DObj.Key) Then
                    ' V611 data is handled with the same steps as the V711 branch.
                    objPre25DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre25DObj.Key), DataObjectV611.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V611toV719.CConvertDevice.DataDatatoV719(objPre25DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre25DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre25DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre25DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre25DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre25DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre25DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre25DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre25DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre25DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre23DObj.Key) Then
                    ' V67 data is handled with the same steps as the V711 branch.
                    objPre23DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre23DObj.Key), DataObjectV67.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V67toV719.CConvertDevice.DataDatatoV719(objPre23DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre23DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre23DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre23DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre23DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre23DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre23DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre23DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre23DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre23DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre22DObj.Key) Then
                    ' V66s data is handled with the same steps as the V711 branch.
                    objPre22DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre22DObj.Key), DataObjectV66s.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V66stoV719.CConvertDevice.DataDatatoV719(objPre22DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre22DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre22DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre22DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre22DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre22DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre22DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre22DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre22DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre22DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre21DObj.Key) Then
                    ' V66 data is handled with the same steps as the V711 branch.
                    objPre21DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre21DObj.Key), DataObjectV66.CDevice).DeviceDataB02.Copy

                    ' V66s is tested before V66, so a result holding both keys is read as V66s.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V66toV719.CConvertDevice.DataDatatoV719(objPre21DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre21DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre21DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre21DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre21DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre21DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre21DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre21DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre21DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre21DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre20DObj.Key) Then
                    ' V65 data is handled with the same steps as the V711 branch.
                    objPre20DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre20DObj.Key), DataObjectV65.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V65toV719.CConvertDevice.DataDatatoV719(objPre20DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre20DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre20DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre20DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre20DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre20DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre20DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre20DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre20DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre20DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre19DObj.Key) Then
                    ' V64 data is handled with the same steps as the V711 branch.
                    objPre19DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre19DObj.Key), DataObjectV64.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V64toV719.CConvertDevice.DataDatatoV719(objPre19DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre19DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre19DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre19DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre19DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre19DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre19DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre19DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre19DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre19DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre18DObj.Key) Then
                    ' V63 data is handled with the same steps as the V711 branch.
                    objPre18DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre18DObj.Key), DataObjectV63.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V63toV719.CConvertDevice.DataDatatoV719(objPre18DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre18DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre18DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre18DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre18DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre18DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre18DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre18DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre18DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre18DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                ElseIf objResult.ContainsDevice(objPre34DObj.Key) Then
                    ' V62 data is handled with the same steps as the V711 branch.
                    objPre34DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre34DObj.Key), DataObjectV62.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V62toV719.CConvertDevice.DataDatatoV719(objPre34DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre34DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre34DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre34DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre34DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre34DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre34DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre34DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre34DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre34DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre35DObj.Key) Then
                    ' V61 data is handled with the same steps as the V711 branch.
                    objPre35DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre35DObj.Key), DataObjectV61.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V61toV719.CConvertDevice.DataDatatoV719(objPre35DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre35DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre35DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre35DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre35DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre35DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre35DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre35DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre35DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre35DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre36DObj.Key) Then
                    ' V60 data is handled with the same steps as the V711 branch.
                    objPre36DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre36DObj.Key), DataObjectV60.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V60toV719.CConvertDevice.DataDatatoV719(objPre36DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre36DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre36DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre36DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre36DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre36DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre36DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre36DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre36DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre36DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre37DObj.Key) Then
                    ' V55 data is handled with the same steps as the V711 branch.
                    objPre37DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre37DObj.Key), DataObjectV55.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V55toV719.CConvertDevice.DataDatatoV719(objPre37DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre37DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre37DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre37DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre37DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre37DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre37DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre37DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre37DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre37DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre12DObj.Key) Then
                    ' V54 data is handled with the same steps as the V711 branch.
                    objPre12DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre12DObj.Key), DataObjectV54.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V54toV719.CConvertDevice.DataDatatoV719(objPre12DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre12DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre12DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre12DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre12DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre12DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre12DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre12DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre12DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre12DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre30DObj.Key) Then
                    ' V53 data is handled with the same steps as the V711 branch.
                    objPre30DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre30DObj.Key), DataObjectV53.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V53toV719.CConvertDevice.DataDatatoV719(objPre30DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre30DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre30DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre30DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre30DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre30DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre30DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre30DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre30DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre30DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre10DObj_1.Key) Then
                    ' V521 data is handled with the same steps as the V711 branch.
                    objPre10DObj_1.DeviceDataB02 = CType(objResult.GetDevice(objPre10DObj_1.Key), DataObjectV521.CDevice).DeviceDataB02.Copy

                    ' objPre10DObj_1 holds V521 data. It is a different variable from
                    ' objPre10DObj, which holds V421 data and is tested much later in the chain.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V521toV719.CConvertDevice.DataDatatoV719(objPre10DObj_1.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre10DObj_1.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre10DObj_1.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre10DObj_1.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre10DObj_1.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre10DObj_1.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre10DObj_1.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre10DObj_1.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre10DObj_1.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre10DObj_1.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre29DObj.Key) Then
                    ' V52 data is handled with the same steps as the V711 branch.
                    objPre29DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre29DObj.Key), DataObjectV52.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V52toV719.CConvertDevice.DataDatatoV719(objPre29DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre29DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre29DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre29DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre29DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre29DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre29DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre29DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre29DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre29DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre27DObj.Key) Then
                    ' V51 data is converted, and its users are built as in the V711 branch.
                    objPre27DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre27DObj.Key), DataObjectV51.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V51toV719.CConvertDevice.DataDatatoV719(objPre27DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre27DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre27DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre27DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre27DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre27DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objV719Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre27DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre27DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre27DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre28DObj.Key) Then
                    ' V50 data is handled with the same steps as the V711 branch.
                    objPre28DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre28DObj.Key), DataObjectV50.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V50toV719.CConvertDevice.DataDatatoV719(objPre28DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre28DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre28DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre28DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre28DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre28DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre28DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre28DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre28DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre28DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre01DObj.Key) Then
                    ' V515s data is handled with the same steps as the V711 branch.
                    objPre01DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre01DObj.Key), DataObjectV515s.CDevice).DeviceDataB02.Copy

                    ' V515s, V512s and V511s are tested in that order, after V50 and before V422.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V515stoV719.CConvertDevice.DataDatatoV719(objPre01DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre01DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre01DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre01DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre01DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre01DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre01DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre01DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre01DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre01DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre02DObj.Key) Then
                    ' V512s data is handled with the same steps as the V711 branch.
                    objPre02DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre02DObj.Key), DataObjectV512s.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V512stoV719.CConvertDevice.DataDatatoV719(objPre02DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre02DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre02DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre02DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre02DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre02DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre02DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre02DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre02DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre02DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre00DObj.Key) Then
                    ' V511s data is handled with the same steps as the V711 branch.
                    objPre00DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre00DObj.Key), DataObjectV511s.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V511stoV719.CConvertDevice.DataDatatoV719(objPre00DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre00DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre00DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre00DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre00DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre00DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre00DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre00DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre00DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre00DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre11DObj.Key) Then
                    ' V422 data is handled with the same steps as the V711 branch.
                    objPre11DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre11DObj.Key), DataObjectV422.CDevice).DeviceDataB02.Copy

                    ' V422, V421 and V42 follow in that order, so the first of these keys found in
                    ' the result decides the converter.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V422toV719.CConvertDevice.DataDatatoV719(objPre11DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre11DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre11DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre11DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre11DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre11DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre11DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre11DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre11DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre11DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                ElseIf objResult.ContainsDevice(objPre10DObj.Key) Then
                    ' V421 data is handled with the same steps as the V711 branch.
                    objPre10DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre10DObj.Key), DataObjectV421.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V421toV719.CConvertDevice.DataDatatoV719(objPre10DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre10DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre10DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre10DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre10DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre10DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre10DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre10DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre10DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre10DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType
                ElseIf objResult.ContainsDevice(objPre09DObj.Key) Then
                    ' V42 data is handled with the same steps as the V711 branch.
                    objPre09DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre09DObj.Key), DataObjectV42.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V42toV719.CConvertDevice.DataDatatoV719(objPre09DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre09DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre09DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre09DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre09DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre09DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre09DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre09DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre09DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre09DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre08DObj.Key) Then
                    ' V41 data is copied out of the result before conversion, as in the other
                    ' branches. The converter and the flag both work from that copy.
                    objPre08DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre08DObj.Key), DataObjectV41.CDevice).DeviceDataB02.Copy

                    ' V41 data is converted without IsMonoMachine. The flag still compares nine
                    ' card types.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V41toV719.CConvertDevice.DataDatatoV719(objPre08DObj.DeviceDataB02, oAppOption)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre08DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre08DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre08DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass AndAlso _
                        objPre08DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHidIClass OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre08DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre08DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre08DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre08DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre08DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre07DObj.Key) Then
                    ' The V401 copy also feeds the eight-pair flag below; the converted data only
                    ' feeds MakeUserHash.
                    objPre07DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre07DObj.Key), DataObjectV401.CDevice).DeviceDataB02.Copy

                    ' V401 data is converted without IsMonoMachine. The flag has no isHidIClass
                    ' pair, so eight card types are compared.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V401toV719.CConvertDevice.DataDatatoV719(objPre07DObj.DeviceDataB02, oAppOption)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre07DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre07DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre07DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre07DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre07DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre07DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre07DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre07DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                    '-----end-----
                ElseIf objResult.ContainsDevice(objPre06DObj.Key) Then
                    ' V345 data is converted with IsMonoMachine. The flag has no isHidIClass pair.
                    objPre06DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre06DObj.Key), DataObjectV345.CDevice).DeviceDataB02.Copy

                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V345toV719.CConvertDevice.DataDatatoV719(objPre06DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre06DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre06DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre06DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre06DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre06DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre06DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre06DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre06DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre05DObj.Key) Then
                    ' The V34 copy is the source for the flag below, while MakeUserHash reads the
                    ' converted data.
                    objPre05DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre05DObj.Key), DataObjectV34.CDevice).DeviceDataB02.Copy

                    ' V34 data is converted without IsMonoMachine. The flag has no isHidIClass
                    ' pair.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V34toV719.CConvertDevice.DataDatatoV719(objPre05DObj.DeviceDataB02, oAppOption)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre05DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre05DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre05DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso _
                        objPre05DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso _
                        objPre05DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso _
                        objPre05DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso _
                        objPre05DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso _
                        objPre05DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid

                    ' This call omits Me but reaches the same MakeUserHash as the other branches.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre04DObj.Key) Then
                    ' Worked case: a device with isHid and a V322 file with isHid gives True. A
                    ' device with only IsSsfc gives False whatever the file holds, because SSFC is
                    ' not compared for this format.
                    objPre04DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre04DObj.Key), DataObjectV322.CDevice).DeviceDataB02.Copy

                    ' For V322 data, the flag compares only isFelica, isMifare and isHid.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V322toV719.CConvertDevice.DataDatatoV719(objPre04DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre04DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre04DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre04DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre03DObj.Key) Then
                    ' The V40 key is tested only when the V322 key is absent, and before the V32,
                    ' V31 and V30 keys.
                    objPre03DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre03DObj.Key), DataObjectV40.CDevice).DeviceDataB02.Copy

                    ' V40 is tested after V322. Its data is converted without IsMonoMachine, and
                    ' the flag compares only isFelica, isMifare and isHid.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V40toV719.CConvertDevice.DataDatatoV719(objPre03DObj.DeviceDataB02, oAppOption)

                    ' 初めてのデータがデバイスから取得内容の場合、必ずCard IDをインポートする
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre03DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre03DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid AndAlso _
                        objPre03DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isHid

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre33DObj.Key) Then

                    ' V32 data is copied before conversion. The flag below reads the copy, not the
                    ' converted result.
                    objPre33DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre33DObj.Key), DataObjectV32.CDevice).DeviceDataB02.Copy
                    ' For V32 data, the flag depends on IsCardAuth and on the exact CardType text
                    ' in the file, "Felica" or "Mifare". Any other type text, or card
                    ' authentication switched off in the file, gives False.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V32toV719.CConvertDevice.DataDatatoV719(objPre33DObj.DeviceDataB02, oAppOption)

                    ' Worked case: the device has isFelica, and the file has IsCardAuth True with
                    ' CardType "Felica", so the first group is True. With the same device and a
                    ' file CardType of "Mifare", the first group fails on the text and the second
                    ' fails on the device's isMifare, so the result is False.
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre33DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth AndAlso _
                        objPre33DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Felica" OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre33DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth AndAlso _
                        objPre33DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Mifare"

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre32DObj.Key) Then
                    objPre32DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre32DObj.Key), DataObjectV31.CDevice).DeviceDataB02.Copy
                    ' This is the same IsCardAuth and CardType text test as the V32 branch,
                    ' applied to V31 data.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V31toV719.CConvertDevice.DataDatatoV719(objPre32DObj.DeviceDataB02, oAppOption)

                    ' When the file's IsCardAuth is False, both groups fail at that operand. The
                    ' flag is then False whatever the device flags and the CardType text say.
                    objRequestV3p0.IsImportCardId = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isFelica AndAlso _
                        objPre32DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth AndAlso _
                        objPre32DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Felica" OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.isMifare AndAlso _
                        objPre32DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth AndAlso _
                        objPre32DObj.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Mifare"

                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, objRequestV3p0.IsImportCardId)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                ElseIf objResult.ContainsDevice(objPre31DObj.Key) Then
                    ' The V30 copy is only converted. No card flag is compared for this format.
                    objPre31DObj.DeviceDataB02 = CType(objResult.GetDevice(objPre31DObj.Key), DataObjectV30.CDevice).DeviceDataB02.Copy
                    ' Unlike the V32 and V31 branches, this conversion passes IsMonoMachine.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V30toV719.CConvertDevice.DataDatatoV719(objPre31DObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' For V30 data, False is passed to MakeUserHash in place of the request flag.
                    ' IsImportCardId itself is left as it was set before the Select.
                    Dim objDeviceData As FileImportLibV40.Data.Info.Parameter.CDeviceData = Me.MakeUserHash(objV719Device, False)
                    For Each objUserHash As Hashtable In objDeviceData.UserCollection
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUserHash)
                    Next

                    objRequestV3p0.ImportData.DeviceData.AuthType = objDeviceData.AuthType

                    '-----end-----
                ElseIf objResult.ContainsDevice(objPreDObj.Key) Then
                    '20-30 Version

                    objPreDObj.DeviceDataB02 = CType(objResult.GetDevice(objPreDObj.Key), DataObjectV23.CDevice).DeviceDataB02.Copy
                    ' V23 data is converted, but its users are built inline below rather than by
                    ' MakeUserHash.
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V23toV719.CConvertDevice.DataDatatoV719(objPreDObj.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                    ' These hashtables never get an IcCard or ServerName key, whatever
                    ' IsImportCardId or bAuthTypeServer say, and the users' card fields are not
                    ' cleared. If such a hashtable reaches the final loop in server mode, Item
                    ' gives Nothing for ServerName. That converts to an empty string, and the user
                    ' is dropped.
                    For Each user As DataObjectV719.Device.UserAuth.CUserInfo In objV719Device.DeviceDataB02.Authentication.UserCollection
                        ' The six keys added here are the same as the first six of the same-key
                        ' branch, in the same order.
                        Dim objUser As Hashtable
                        objUser = New Hashtable
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.UserName, user.AuthUserSetting.UserName)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.Password, user.AuthUserSetting.Password)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.Email, user.AuthUserSetting.Address)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.TrackingID, user.AuthUserSetting.TrackName)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.Delete, user.EditFlag)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.ObjUser, user)

                        'User Info
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUser)
                    Next

                    ' Only Device and Server are recognised for this format. DeviceAndServer,
                    ' DeviceAndExtServer and any other text give EAuthType.[Nothing].
                    Select Case objV719Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType
                        Case "Device"
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.Device
                        Case "Server"
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.Server
                        Case Else
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.[Nothing]
                    End Select

                    '-----end-----
                ElseIf objResult.ContainsDevice(objResult.DataObject.Key) Then
                    '2.1 Version
                    objV719Device.DeviceDataB02 = DataConvertV719.UnityToUnity.V20toV719.CConvertDevice.DataDatatoV719( _
                        CType(objResult.GetDevice(objResult.DataObject.Key), Global.DRADEVIO.bt.psa.v2.DataObject.CDevice).DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine).Copy

                    ' This is tested last, against the key of objResult's own DataObject read as a
                    ' v2 CDevice. Users are built as in the V23 branch, with no IcCard or
                    ' ServerName key.
                    For Each user As DataObjectV719.Device.UserAuth.CUserInfo In objV719Device.DeviceDataB02.Authentication.UserCollection
                        Dim objUser As Hashtable
                        objUser = New Hashtable
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.UserName, user.AuthUserSetting.UserName)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.Password, user.AuthUserSetting.Password)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.Email, user.AuthUserSetting.Address)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.TrackingID, user.AuthUserSetting.TrackName)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.Delete, user.EditFlag)
                        objUser.Add(FileImportLibV40.Constant.Fixed.EUserKey.ObjUser, user)

                        'User Info
                        objRequestV3p0.ImportData.DeviceData.UserCollection.Add(objUser)
                    Next

                    ' This is the same two-value mapping as the V23 branch.
                    Select Case objV719Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType
                        Case "Device"
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.Device
                        Case "Server"
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.Server
                        Case Else
                            objRequestV3p0.ImportData.DeviceData.AuthType = FileImportLibV40.Constant.Fixed.EAuthType.[Nothing]
                    End Select
                End If

                'ここからV719処理
                If objRequest.VersionKey Is Nothing OrElse "".Equals(objRequest.VersionKey) Then
                    ' A missing or empty VersionKey, which is objDeviceInfo.Key, ends the import
                    ' here after all the conversion work. The final Select then returns
                    ' Message_FailedFileFormat.
                    objResultV3p0.Status = FileImportLibV40.Constant.Fixed.EStatus.FileFormatError
                Else
                    ' objResultV3p0 is replaced by the controller's result, so the status and
                    ' users read below come from Execute. The status it held before is discarded
                    ' on this path.
                    objResultV3p0 = objFileImportController.Execute(objRequestV3p0)
                End If


            ' This case label, like the Successful one, is a v2 constant. The branch converts the
            ' result's own DataObject device data with the V20 converter into
            ' objV719Device.DeviceData. It adds nothing to the V40 request and never calls
            ' Execute, so no user is imported and only the message Select acts on the status.
            Case FileImportLib.Constant.Fixed.EStatus.CanceldFileLoad
                'V719処理
                objV719Device.DeviceData = DataConvertV719.UnityToUnity.V20toV719.CConvertDevice.DataDatatoV719(objResult.DataObject.DeviceData, oAppOption, objDeviceInfo.IsMonoMachine).Copy

        End Select

        'カード認証なら対応する認証で取得できた認証情報をデバイス情報に設定する 例）Felica_IDMを取得した場合、Felica_IDMをデバイス情報に設定する
        Dim objV720Data As DataObjectV719.CDevice
        ' This new, empty device collects the users accepted from the result. They are later
        ' handed to CUser.AuthUser together with objDeviceInfo's collection.
        objV720Data = New DataObjectV719.CDevice
        ' intRet is raised with every add to objV720Data, so it equals the number of users
        ' collected there. It is 0 when the result had no users or every one was dropped for a
        ' missing server name.
        Dim intRet As Integer
        intRet = 0

        'カード情報を登録しない場合でもIDMがインポートされるのを防ぐ
        Select Case objResultV3p0.Status
            ' Only this status brings users in; the other statuses just choose a message key.
            Case FileImportLibV40.Constant.Fixed.EStatus.Successful
                ' This walks the users of the V40 result in order. Each one is either rebuilt from
                ' its fields or passed through as its stored object, and the order here is the
                ' order in which users enter objV720Data.
                For Each objUser2 As Hashtable In objResultV3p0.DeviceData.UserCollection
                    ' A fresh CUserInfo is made for each table, so any field not set from the
                    ' table keeps whatever a new CUserInfo holds.
                    Dim objUser As DataObjectV719.Device.UserAuth.CUserInfo = New DataObjectV719.Device.UserAuth.CUserInfo

                    ' When IsLoadedBinFile returns False, a new user is built from the hashtable
                    ' fields.
                    If IsLoadedBinFile(objResultV3p0.FileClass) = False Then
                        ' Convert.ToString turns a missing key, for which Item gives Nothing, into
                        ' an empty string, so absent fields arrive as empty strings.
                        objUser.AuthUserSetting.UserName = Convert.ToString(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.UserName))
                        ' The password is copied as the string the table holds, or as an empty
                        ' string when the key is missing.
                        objUser.AuthUserSetting.Password = Convert.ToString(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.Password))
                        objUser.AuthUserSetting.Address = Convert.ToString(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.Email))
                        objUser.AuthUserSetting.TrackName = Convert.ToString(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.TrackingID))
                        ' With card-ID import off, the IcCard key is absent and AuthData becomes
                        ' an empty string. That also skips the card-type mapping below.
                        objUser.UserAuthData.AuthData = Convert.ToString(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.IcCard))

                        ' The card type is applied only when the result carries a CardType value
                        ' and AuthData is not empty. Otherwise AuthDataType and CardType stay as a
                        ' new CUserInfo has them.
                        If Not (objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.CardType)) Is Nothing Then
                            ' ToString on an enum gives its member name. The table may therefore
                            ' hold either an ECardType value or its name text, and both compare
                            ' equal to the names tested below.
                            Dim strCardType As String = objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.CardType).ToString

                            ' After Convert.ToString, a missing IcCard key leaves AuthData as an
                            ' empty string rather than Nothing, so the length check is what skips
                            ' it. For example, IcCard "" with CardType Felica leaves the user
                            ' without a card type.
                            If Not (objUser.UserAuthData.AuthData Is Nothing) AndAlso objUser.UserAuthData.AuthData.Length > 0 Then
                                'カードタイプを適切に設定する
                                If strCardType = FileImportLibV40.Constant.Fixed.ECardType.Felica.ToString Then
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Felica
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.MifareID.ToString) Then
                                    ' MifareID maps to MifareSerialId. Convert.ToString on a
                                    ' string returns the same string, so these tests compare name
                                    ' text just like the first one.
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.MifareSerialId
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.HID.ToString) Then
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.HID
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.HIDICodeOrHIDICLASS.ToString) Then
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.HidIClass
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.FCFCampus.ToString) Then
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.FcfCampus
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.FCFGeneral.ToString) Then
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.FcfGeneral
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.SSFC.ToString) Then
                                    ' SSFC maps to LEOCode.
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.LEOCode
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.Private.ToString) Then
                                    ' Private maps to FelicaPrivate.
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.FelicaPrivate
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.MifarePID.ToString) Then
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.MifarePid
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.Multiple.ToString) Then
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Multiple
                                ElseIf strCardType = Convert.ToString(FileImportLibV40.Constant.Fixed.ECardType.AndroidHCE.ToString) Then
                                    objUser.UserAuthData.AuthDataType = DataObjectV719.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Android
                                Else
                                    '将来カードタイプに変えられる様にカードタイプはそのまま使用する
                                    objUser.UserAuthData.CardType = strCardType
                                    ' Any other name, such as the ExtraCardType values, is kept as
                                    ' text in CardType, and DeviceAuthMethod is set to CardAuth
                                    ' for that user.
                                    objUser.UserAuthData.DeviceAuthMethod = "CardAuth"
                                End If
                            End If
                        End If

                        ' Each user starts as accepted. Only the server-name check below can
                        ' reject one.
                        Dim bAddUser As Boolean = True

                        ' Outside server mode the ServerName key is never read, and objUser keeps
                        ' the server name a new CUserInfo has.
                        If bAuthTypeServer Then
                            ' In server mode, a user whose ServerName is empty or absent is not
                            ' added.
                            If Convert.ToString(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.ServerName)) = "" Then
                                If bShowMsg Then
                                    'ユーザー情報の追加ができません。
                                    MessageBox.Show(CResource.GetResource("Message_DisableAddUserCozSeverMissing", "", ""), System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                    bShowMsg = False
                                End If
                                ' A dropped user is neither counted nor added. A file whose users
                                ' all lack a server name ends with intRet 0 and the message key
                                ' Message_FailedFileDataNothing.
                                bAddUser = False
                            End If
                            ' This is assigned for dropped users as well; only users with bAddUser
                            ' set are counted and kept.
                            objUser.AuthUserSetting.ServerName = Convert.ToString(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.ServerName))
                        End If

                        If bAddUser Then
                            intRet += 1
                            objV720Data.DeviceData.Authentication.UserCollection.Add(objUser)
                        End If
                    Else
                        ' The count rises before the object is fetched. A table without ObjUser
                        ' would make CType give Nothing, and the next member access would throw
                        ' NullReferenceException. The tables built directly in this method all
                        ' carry ObjUser.
                        intRet += 1
                        ' When IsLoadedBinFile returns True, the hashtable fields are not read at
                        ' all. The CUserInfo stored under ObjUser is added as it is, so any card
                        ' data it still holds comes from the branch that built it. Its AuthNo and
                        ' ServerName are blanked first, on that object itself. The server-name
                        ' check is not applied on this path, so in server mode such a user is
                        ' added with an empty ServerName. Every user on this path is counted in
                        ' intRet.
                        CType(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.ObjUser), DataObjectV719.Device.UserAuth.CUserInfo).AuthUserSetting.AuthNo = ""
                        CType(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.ObjUser), DataObjectV719.Device.UserAuth.CUserInfo).AuthUserSetting.ServerName = ""
                        ' The object fetched from ObjUser is added itself, without a copy, so
                        ' objV720Data holds it with the blanks set just above.
                        objV720Data.DeviceData.Authentication.UserCollection.Add(CType(objUser2.Item(FileImportLibV40.Constant.Fixed.EUserKey.ObjUser), DataObjectV719.Device.UserAuth.CUserInfo))
                    End If
                Next

                ' Template selection is skipped when IsLoadedBinFile returns True and when nothing
                ' was collected.
                If (IsLoadedBinFile(objResultV3p0.FileClass) = False) AndAlso (intRet > 0) Then
                    ' SelectUser is given the collected users together with the device, the
                    ' parameter info and the options. On the IsLoadedBinFile path the users go on
                    ' without this step.
                    CTemplateAccess.SelectUser(objV720Data.DeviceData.Authentication.UserCollection, objDeviceInfo, Me.myParameterInfo, oAppOption)
                End If

                ' Duplicate IC card values between the new users and the device's users only raise
                ' a warning. Nothing is removed, and the import goes on.
                If CUser.IsDuplicate_IcCard(objV720Data.DeviceData.Authentication.UserCollection, _
                                            objDeviceInfo.DeviceData.Authentication.UserCollection, _
                                            objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod) Then
                    ' The check runs under the device's DeviceAuthMethod. The warning is a single
                    ' message box, however many duplicates there are.
                    MessageBox.Show(CResource.GetResource("Message_Duplicate_IcCard", "", ""), System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If

                If objDeviceInfo.IsMonoMachine Then
                    ' On mono machines, this runs on the collected users before CUser.AuthUser
                    ' sees them.
                    DataConvertV719.UnityToUnity.AllToMonochrom.UserAuth.CUser.UpdateCollection(objV720Data.DeviceData.Authentication.UserCollection, oAppOption)
                End If

                Dim nImportCount As Integer

                ' nImportCount is what CUser.AuthUser reports for this merge, and it can be 0
                ' while intRet is not. The ImportDataValidator call right after is given
                ' objDeviceInfo's whole user collection, existing users included.
                nImportCount = CUser.AuthUser(objV720Data.DeviceData.Authentication.UserCollection, objDeviceInfo.DeviceData.Authentication.UserCollection, False, objDeviceInfo)

                '項目のチェック
                CUser.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.UserCollection, _
                                          objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                          objDeviceInfo.DeviceData.Authentication.AuthSetting, _
                                          objDeviceInfo.DeviceData.Authentication.TrackCollection, _
                                          CUser.IsVisibleTrackSetting(objDeviceInfo), _
                                          objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, _
                                          objDeviceInfo.IsMonoMachine)

                'インポート無し警告のメッセージ表示を制御する
                If nImportCount > 0 AndAlso intRet > 0 Then
                    ' Both counts above zero means no message. For example, intRet 0 gives
                    ' Message_FailedFileDataNothing whatever nImportCount is, and intRet 3 with
                    ' nImportCount 0 gives Message_FailedDataLoad.
                    strMessage = ""
                ElseIf (intRet = 0) Then
                    ' This is tested before nImportCount, so a result with no usable users reports
                    ' missing file data rather than a load failure.
                    strMessage = "Message_FailedFileDataNothing"
                ElseIf nImportCount = 0 Then
                    ' This is reached only when intRet is above zero and nImportCount is 0,
                    ' meaning users were collected but the merge reported none imported.
                    strMessage = "Message_FailedDataLoad"
                End If
            ' This is also reached when the card-type dialog was not confirmed.
            Case FileImportLibV40.Constant.Fixed.EStatus.Canceld
                strMessage = "Message_CancelDataLoad"
            Case FileImportLibV40.Constant.Fixed.EStatus.NgResourceUnknown
                ' NgResourceUnknown shares its message key with a merge that imported nothing.
                strMessage = "Message_FailedDataLoad"
            Case FileImportLibV40.Constant.Fixed.EStatus.NoFileData
                ' NoFileData reports an empty file, which has a different key from NothingData
                ' below.
                strMessage = "Message_FailedFileEmpty"
            Case FileImportLibV40.Constant.Fixed.EStatus.NothingData
                ' NothingData uses the same key as the intRet 0 case above.
                strMessage = "Message_FailedFileDataNothing"
            Case FileImportLibV40.Constant.Fixed.EStatus.FileFormatError
                ' This is also the outcome when VersionKey was missing or empty on the Successful
                ' path.
                strMessage = "Message_FailedFileFormat"
            ' CanceldFileLoad is reported as a file-selection failure.
            Case FileImportLibV40.Constant.Fixed.EStatus.CanceldFileLoad
                strMessage = "Message_FailedFileSelect"
            Case FileImportLibV40.Constant.Fixed.EStatus.OnUsingDataImportFile
                ' A file in use by something else gets its own key.
                strMessage = "Message_FailedFileUsing"
            Case FileImportLibV40.Constant.Fixed.EStatus.UnmatchDataPasswordError
                ' A password mismatch in the file data gets its own key.
                strMessage = "Message_FailedFileUnmatchPassword"
            Case FileImportLibV40.Constant.Fixed.EStatus.UnsuportedFileDataError
                ' A file format the import does not support gets its own key. Any status not named
                ' in this Select leaves strMessage empty.
                strMessage = "Message_FailedFileUnsuportedFormat"
        End Select

        ' This is empty when users were imported, and also for any status none of the cases above
        ' names.
        Return strMessage

    End Function

#End Region

End Class
End Namespace
