Imports Microsoft.VisualBasic
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v2.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device

Namespace Utility
    ''' <summary>
    ''' Shared helpers for the user list: validation, slot counting, copy and paste between devices,
    ''' limit normalisation and list column setup.
    ''' </summary>
    Public Class CUser
        ''' <summary>
        ''' These SUBITEM values are the column keys given to CListColumn, not display positions.
        ''' </summary>
        Public Const SUBITEM_EDIT_MODE As Integer = 0
        ''' <summary>
        ''' The keys run from 0 to 23 with no gaps. CreateListColumns and CreateVLANListColumns
        ''' share them, so a key means the same column in both layouts, even where a layout leaves
        ''' some keys out and the display positions shift.
        ''' </summary>
        Public Const SUBITEM_NAME As Integer = 1
        Public Const SUBITEM_ADDRESS As Integer = 2
        Public Const SUBITEM_PRINT_ENABLED As Integer = 3
        Public Const SUBITEM_ENABLED_COPY As Integer = 4
        Public Const SUBITEM_ENABLED_SCAN As Integer = 5
        Public Const SUBITEM_ENABLED_FAX As Integer = 6
        Public Const SUBITEM_ENABLED_BOX As Integer = 7
        Public Const SUBITEM_ENABLED_PRINT As Integer = 8
        Public Const SUBITEM_ENABLED_PRINT_SEND As Integer = 9
        Public Const SUBITEM_TOTAL_LIMIT As Integer = 10
        Public Const SUBITEM_COLOR_LIMIT_MANAGE As Integer = 11
        Public Const SUBITEM_BW_LIMIT_MANAGE As Integer = 12
        Public Const SUBITEM_BOX_OWNERNUMBER As Integer = 13
        Public Const SUBITEM_BOX_LIMIT_MANAGE As Integer = 14
        Public Const SUBITEM_SCANTOUSB_LIMIT_MANAGE As Integer = 15
        Public Const SUBITEM_ADDRESSMANUALINPUT_MANAGE As Integer = 16
        Public Const SUBITEM_ENABLE_AUTHDEVICE As Integer = 17
        Public Const SUBITEM_MOBILE_PRINT As Integer = 18
        Public Const SUBITEM_ENABLE_WEBBROWSER As Integer = 19
        Public Const SUBITEM_ENABLE_FILEUPLOAD As Integer = 20
        Public Const SUBITEM_ENABLE_FILEDOWNLOAD As Integer = 21
        Public Const SUBITEM_ENABLE_USBTOBOX As Integer = 22
        Public Const SUBITEM_ACCOUNT_STOP As Integer = 23

        ''' <summary>
        ''' 入力チェック処理
        ''' </summary>
        ''' <param name="objUserInfo"></param>
        ''' <param name="objSecurity"></param>
        ''' <param name="objAuthSetting"></param>
        ''' <param name="intListIndex"></param>
        ''' <param name="objUserCollection"></param>
        ''' <param name="strErrorResource"></param>
        ''' <param name="objDeviceInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByRef objUserInfo As DataObjectV751.Device.UserAuth.CUserInfo, _
                                        ByVal objSecurity As CSecurity, _
                                        ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting, _
                                        ByVal intListIndex As Integer, _
                                        ByVal objUserCollection As CUserInfoCollection, _
                                        ByVal objTrackCollection As CTrackInfoCollection, _
                                        ByVal blnDoTrackSetting As Boolean, _
                                        ByRef strErrorResource As String, _
                                        ByVal objDeviceInfo As CAuthDeviceSetting) As Boolean

            ' Cleared first, so a True result always leaves an empty resource name.
            strErrorResource = ""

            ' TryParse needs an output argument, and this variable receives the parsed PIN. The
            ' checks below use only TryParse's success result and never the number itself.
            Dim intTmpPINCode As Integer = 0 'PINCode用ダミー
            '----------------------------
            '初回チェック
            '----------------------------
            '値が値域の整合性
            If (Not Define.Validater.Execute(objUserInfo.AuthUserSetting)) Then
                ' The format pattern value passes through strTmp and is written back after
                ' ToResource. Every error branch in this function uses this same order.
                Dim strTmp As String = Define.Validater.ErrorFormatPatternValue
                ' The row is marked Error before the message lookup. ErrorStatus is read here as
                ' Validater.Execute left it. The PIN branches below assign their own status before
                ' they call ToResource.
                objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Error
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strTmp)
                Define.Validater.ErrorFormatPatternValue = strTmp
                ' Each failure returns at once, so later checks are skipped and a call reports
                ' only the first problem it finds, in the order written: range, PIN, password,
                ' track, name, card ID.
                Return False
            End If

            ' PIN checks apply only when the device uses card authentication with the
            ' "ICCardAuthPINCodeAuth" action. The biometric branch below repeats the same three
            ' checks for its PIN action.
            If ("CardAuth".Equals(objDeviceInfo.DeviceAuthMethod)) Then
                ' The device's card action decides whether a PIN is collected at all. Under any
                ' other card action all three PIN checks are skipped, so a stored PIN is neither
                ' required nor validated.
                If ("ICCardAuthPINCodeAuth".Equals(objDeviceInfo.CardAuthSetting.CardActionSetting)) Then
                    'PINCodeテキストチェック(ブランク)
                    If objUserInfo.AuthUserSetting.PINCode.Equals("") OrElse _
                       objUserInfo.AuthUserSetting.PINCode.Equals(String.Empty) OrElse _
                       objUserInfo.AuthUserSetting.PINCode Is Nothing Then
                        ' ErrorItem_AUTH_USER_SETTING names the failing field for the caller. The
                        ' PIN branches and the card-ID branches set it. The range check above and
                        ' the track and name checks below leave it as it was.
                        Dim strTmp As String = Define.Validater.ErrorFormatPatternValue
                        objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Error
                        ' Necessary is assigned before ToResource reads ErrorStatus, so the
                        ' message is chosen for a missing value and not for whatever status an
                        ' earlier call left in the shared field.
                        Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Necessary
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.PINCode
                        strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strTmp)
                        Define.Validater.ErrorFormatPatternValue = strTmp
                        ' Returning here means the numeric and length checks below never run on a
                        ' blank PIN, so a blank PIN can't be reported as non-numeric or as the
                        ' wrong length.
                        Return False
                    End If

                    'PINCode整数チェック
                    If (Not Integer.TryParse(objUserInfo.AuthUserSetting.PINCode, intTmpPINCode)) Then
                        '入力された文字列をintegerに変換できなかった場合Error
                        Dim strTmp As String = Define.Validater.ErrorFormatPatternValue
                        objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Error
                        ' Numeric status. A PIN such as "12a4" fails here. Integer parsing also
                        ' bounds the value, so a digit string past the Integer range, such as
                        ' "2147483648", fails as non-numeric even though every character is a
                        ' digit.
                        Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Numeric
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.PINCode
                        strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strTmp)
                        Define.Validater.ErrorFormatPatternValue = strTmp
                        Return False
                    End If

                    'PINCodeの桁数チェック
                    If Not objDeviceInfo.CardAuthSetting.PinCodeDigit.Equals(objUserInfo.AuthUserSetting.PINCode.Length.ToString()) Then
                        ' PinCodeDigit is compared as text with the PIN length rendered as text,
                        ' so the device value must be a plain decimal. With PinCodeDigit "4", the
                        ' PIN "1234" passes and "12345" fails with StrFixLength.
                        Dim strTmp As String = Define.Validater.ErrorFormatPatternValue
                        objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Error
                        Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.StrFixLength
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.PINCode
                        strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strTmp)
                        Define.Validater.ErrorFormatPatternValue = strTmp
                        Return False
                    End If
                End If
            ElseIf "BiometricAuth".Equals(objDeviceInfo.DeviceAuthMethod) Then
                ' Biometric devices ask for a PIN only under this action. Any other biometric
                ' action, and any DeviceAuthMethod other than the two tested here, skips PIN
                ' validation entirely.
                If "OneOnMultiPINCodeAuth".Equals(objDeviceInfo.BiometricAuthSetting.BioActionSetting) Then
                    'PINCodeテキストチェック(ブランク)
                    If objUserInfo.AuthUserSetting.PINCode.Equals("") OrElse _
                           objUserInfo.AuthUserSetting.PINCode.Equals(String.Empty) OrElse _
                           objUserInfo.AuthUserSetting.PINCode Is Nothing Then
                        Dim strTmp As String = Define.Validater.ErrorFormatPatternValue
                        objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Error
                        Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Necessary
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.PINCode
                        strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strTmp)
                        Define.Validater.ErrorFormatPatternValue = strTmp
                        Return False
                    End If

                    'PINCode整数チェック
                    If (Not Integer.TryParse(objUserInfo.AuthUserSetting.PINCode, intTmpPINCode)) Then
                        '入力された文字列をintegerに変換できなかった場合Error
                        Dim strTmp As String = Define.Validater.ErrorFormatPatternValue
                        objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Error
                        Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Numeric
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.PINCode
                        strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strTmp)
                        Define.Validater.ErrorFormatPatternValue = strTmp
                        Return False
                    End If

                    'PINCodeの桁数チェック
                    If Not objDeviceInfo.BiometricAuthSetting.PinCodeDigit.Equals(objUserInfo.AuthUserSetting.PINCode.Length.ToString()) Then
                        Dim strTmp As String = Define.Validater.ErrorFormatPatternValue
                        ' The required length comes from the biometric settings, so a device can
                        ' demand a different PIN length here than under card authentication. With
                        ' PinCodeDigit "6", the PIN "123456" passes and "1234" fails.
                        objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Error
                        Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.StrFixLength
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.PINCode
                        strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strTmp)
                        Define.Validater.ErrorFormatPatternValue = strTmp
                        Return False
                    End If
                End If
            End If


            'サーバー認証の場合は空らを許可（ログインのダイアログでユーザーから入力されるため）
            If (Not objAuthSetting.AuthMode.IsAuthTypeServer()) Then
                ' SecurityValidator returns False only when the security level or password
                ' agreement demands the rule and PasswordAgreementOk rejects the password. Under
                ' server authentication the stored password isn't checked at all.
                If (Not SecurityValidator(objUserInfo, objSecurity)) Then
                    '保存時のエラー項目選択用にデータセット
                    Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.Password
                    ' As with the ID checks, the item is set so the caller can select the password
                    ' field. Unlike them, this branch also flags the row as Error.
                    objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Error
                    ' No ErrorStatus is assigned and ToResource isn't called. The resource name is
                    ' fixed, so any format pattern this message needs has to come from the caller.
                    strErrorResource = "Error_PasswordAgreement_Variable"
                    Return False
                End If
            End If

            'データ設定がtrack設定付の場合
            '（設定ボタンマウスダウン時の制限に依存するため、Exportデータ立ち上げ時など、
            '　直設定で可視状態にできる環境においても選択可能になっており、fromファイルと
            '　差し違いがでないことが保証されない）
            '    2011.11.08

            'track設定付の場合
            If (blnDoTrackSetting) Then
                'Trackのフォーマットがない場合、対象の設定は無視する
                '2010.08.20 tu-1971
                'テキストボックスが空でなく、&&かつコンボボックス(DropDown)アイテムが空白(object without XML)の場合
                If objUserInfo.AuthUserSetting.TrackName <> "" Then
                    'コンボボックス(DropDown)アイテムにテキストの値が含まれていない場合
                    Dim blnExist As Boolean = False
                    'objTrackCollectionはNo.のあるなしにかかわらす存在するデータの群のためコンボボックス(DropDown)アイテムに該当する
                    For Each objTrackInfo As CTrackInfo In objTrackCollection
                        'テキストボックスの値と、ドロップダウンの値と等しければ
                        If objUserInfo.AuthUserSetting.TrackName = objTrackInfo.TrackSetting.TrackName Then
                            ' The match is exact, case-sensitive string equality on TrackName. An
                            ' empty track collection therefore rejects every non-blank name. The
                            ' first match ends the scan.
                            blnExist = True
                            Exit For
                        End If
                    Next
                    ' A blank TrackName never reaches this test, so leaving a user without a track
                    ' is accepted even when track setting is on.
                    If Not blnExist Then
                        objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Error
                        strErrorResource = "ValidateError_TrackNameNoEntry"
                        Return False
                    End If
                End If
            End If

            ' Both arrays are sized to the whole collection, but only local users (not deleted,
            ' not the row being checked, with a user name and an empty ServerName) fill their
            ' slot; the other slots stay Nothing. Server users, deleted rows and the row itself
            ' therefore never count as duplicates.
            Dim strDuplicateCheckArray(objUserCollection.Count - 1) As String
            '2011.08.02 Start 検索用キーをすべて大文字にする--DotNet2.0
            Dim IdentifyKeyArray(objUserCollection.Count - 1) As String
            '2011.08.02 End 検索用キーをすべて大文字にする--DotNet2.0
            For intLoopIndex As Integer = 0 To objUserCollection.Count - 1
                '2011.4.4 TU-1264 他人【グループ設定】値をコピーされる事象が発生
                If Not (objUserCollection.Item(intLoopIndex).IsDeleted()) AndAlso (intListIndex <> intLoopIndex) AndAlso (objUserCollection.Item(intLoopIndex).AuthUserSetting.UserName <> "") AndAlso (objUserCollection.Item(intLoopIndex).AuthUserSetting.ServerName.Equals("")) Then
                    ' Worked example: four rows, row 2 being edited, row 1 deleted and row 3 a
                    ' server user. Only slot 0 is filled, so before sorting the array is { name0,
                    ' Nothing, Nothing, Nothing }. IdentifyKeyArray is filled under the same
                    ' filter, so card IDs of server users and deleted rows never count as clashes.
                    strDuplicateCheckArray(intLoopIndex) = objUserCollection.Item(intLoopIndex).AuthUserSetting.UserName
                    '2011.08.02 Start 検索用キーをすべて大文字にする--DotNet2.0
                    IdentifyKeyArray(intLoopIndex) = objUserCollection.Item(intLoopIndex).UserAuthData.AuthData.ToUpper()
                    '2011.08.02 End 検索用キーをすべて大文字にする--DotNet2.0
                End If
                'End TU-1264
            Next
            ' BinarySearch needs a sorted array. Nothing slots sort to the front and don't affect
            ' the search. The default string comparer is case-sensitive, so "Abc" and "abc" are
            ' not reported as the same name.
            System.Array.Sort(strDuplicateCheckArray)
            ' The name check applies only when the edited user is local (empty ServerName).
            ' BinarySearch returns a non-negative index on a hit and a negative complement
            ' otherwise, so "> -1" means found.
            If objUserInfo.AuthUserSetting.ServerName.Equals("") AndAlso _
                Array.BinarySearch(strDuplicateCheckArray, objUserInfo.AuthUserSetting.UserName) > -1 Then
                '保存時のエラー項目選択用にデータセット
                objUserInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.ErrorDuplicate
                ' ErrorDuplicate, not Error, is stored here, so callers can tell a name clash from
                ' other failures. ErrorItem isn't set, and the shared field keeps its earlier
                ' value.
                strErrorResource = "ValidateError_UserNameDuplicated"
                Return False
            End If

            'ICカードID重複チェック(duplicationID チェック)
            If objDeviceInfo.DeviceAuthMethod = "CardAuth" AndAlso objUserInfo.UserAuthData.AuthData.Length > 0 Then	'2011.07.25 TU-489
                'add start 2017-12-09 LHL_JA_Felica_Private_20171104 必須
                If objUserInfo.UserAuthData.IsHid Then
                    ' The lengths are counted in hex characters, two per byte: 32 characters is 16
                    ' bytes, 544 is 272 bytes, 16 is 8 bytes and 8 is 4 bytes.
                    If (objUserInfo.UserAuthData.AuthData.Length <> 32) Then
                        ' The card-kind flags are tried in the order written, and the first true
                        ' flag decides the required length. If a user's data sets more than one
                        ' flag, only the earliest one is checked. None of these ID failures
                        ' changes EditFlag.
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        ' ValidateError_Format reports a wrong length. A wrong character set is
                        ' reported with ValidateError_HexFormat further down, so the two problems
                        ' stay distinct for the user.
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                ElseIf objUserInfo.UserAuthData.IsFcfCampus OrElse objUserInfo.UserAuthData.IsFcfGeneral Then
                    ' This flag pair and the next branch both require 544 characters, the longest
                    ' fixed length in this chain.
                    If (objUserInfo.UserAuthData.AuthData.Length <> 544) Then
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                ElseIf objUserInfo.UserAuthData.IsSsfc Then
                    If (objUserInfo.UserAuthData.AuthData.Length <> 544) Then
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                ElseIf objUserInfo.UserAuthData.IsLegicPid Then
                    ' This branch and the next three all require the same 32 characters as the
                    ' first branch. Each still tests its own flag in turn, so their order only
                    ' matters if a user could set more than one flag.
                    If (objUserInfo.UserAuthData.AuthData.Length <> 32) Then
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                    'add 2016.9.13 MultiCardType
                ElseIf objUserInfo.UserAuthData.IsMifarePid Then
                    If (objUserInfo.UserAuthData.AuthData.Length <> 32) Then
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                    'add start 2018-01-20 EWB対応
                ElseIf objUserInfo.UserAuthData.IsHidiClass Then
                    If (objUserInfo.UserAuthData.AuthData.Length <> 32) Then
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                    'add end 2018-01-20
                    'add start 2018.08.10 Felica Private
                ElseIf objUserInfo.UserAuthData.IsFelicaPrivate Then
                    If (objUserInfo.UserAuthData.AuthData.Length <> 32) Then
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                    'add end 2018.08.10 Felica Private
                ElseIf objUserInfo.UserAuthData.IsMultiple Then
                    'システム設定に依存する。ここではチェックはしない。
                    If objUserInfo.UserAuthData.AuthData.Length = 0 Then
                        ' Under this kind no fixed length is enforced. Any non-empty ID passes
                        ' here, and its characters are still checked by the hex test below.
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                ElseIf objUserInfo.UserAuthData.IsAndroid Then
                    ' This card kind accepts two lengths, 16 or 32 characters, which is 8 or 16
                    ' bytes.
                    If Not (objUserInfo.UserAuthData.AuthData.Length = 16 OrElse objUserInfo.UserAuthData.AuthData.Length = 32) Then
                        ' Example: an ID of 20 characters fails here. An ID of 16 passes and then
                        ' still goes through the hex test.
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                ElseIf objUserInfo.UserAuthData.IsExtraCardType Then
                    ' Only the card type "ExtraCardType_117" has a limit here (at most 256
                    ' characters). Other extra card types pass this branch with any length but
                    ' still get the hex check below.
                    If (objUserInfo.UserAuthData.CardType = "ExtraCardType_117") Then
                        ' ExtraCardType_117 is also the one type exempt from the hex test below,
                        ' so its ID may contain any characters up to 256. Any other extra type
                        ' skips both limits here and only gets the hex test.
                        If (objUserInfo.UserAuthData.AuthData.Length > 256) Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_Format"
                            Return False
                        End If
                    End If
                    'add end 2018.01.26 ExtraCardType
                    'Felica 対応	add 2024.05.08
                ElseIf (objUserInfo.UserAuthData.CardType = "Felica") Then
                    ' This branch tests CardType text rather than a flag, and it is reached only
                    ' when none of the flags above is set.
                    If Not objUserInfo.UserAuthData.AuthData.Length = 16 Then
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                Else
                    'add end
                    If Not objUserInfo.UserAuthData.AuthData.Length = 8 Then
                        ' The fallback covers any card without a flag whose CardType isn't the one
                        ' tested above. For these, exactly 8 characters are required.
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "ValidateError_Format"
                        Return False
                    End If
                End If

                'IDのHex文字列仕様はシステム記録媒体ごとに仕様が異なる
                If Not objUserInfo.UserAuthData.CardType = "ExtraCardType_117" Then
                    If objUserInfo.UserAuthData.AuthData.Length > 0 Then
                        ' An odd length is rejected first because the loop reads the ID in pairs;
                        ' a trailing single character would otherwise go unchecked.
                        If (objUserInfo.UserAuthData.AuthData.Length Mod 2) <> 0 Then
                            ' This check matters for branches without a fixed even length, such as
                            ' the one that only rejects empty IDs: an ID "0A1" passes that branch
                            ' and is stopped here.
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_HexFormat"
                            Return False
                        End If
                        Dim strIcCardID As String = objUserInfo.UserAuthData.AuthData
                        Dim byteTmp As Byte
                        ' Each pair must parse as one hex byte. For example, "0A1F" gives 0x0A and
                        ' 0x1F and passes, while "0G" fails. Nothing here converts the value; the
                        ' parse only checks it.
                        For i As Integer = 0 To (strIcCardID.Length \ 2) - 1
                            ' Substring(i*2,1) & Substring(i*2+1,1) builds the two-character pair.
                            ' For "0A1F" with i = 1 that is "1" & "F" = "1F". HexNumber accepts
                            ' upper and lower case, so "ab" and "AB" both pass. Passing Nothing as
                            ' the provider uses the current culture's format information.
                            If Not (Byte.TryParse((strIcCardID.Substring((i * 2), 1) & strIcCardID.Substring(((i * 2) + 1), 1)), System.Globalization.NumberStyles.HexNumber, Nothing, byteTmp)) Then
                                Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                                strErrorResource = "ValidateError_HexFormat"
                                Return False
                            End If
                        Next
                    End If
                End If

                '重複チェック
                System.Array.Sort(IdentifyKeyArray)
                ' Only the edited row's ID is searched. Empty IDs from other rows can sit in the
                ' array, but they never match, because this block runs only when the edited ID is
                ' non-empty.
                If Array.BinarySearch(IdentifyKeyArray, objUserInfo.UserAuthData.AuthData.ToUpper()) > -1 Then
                    'データ重複エラーの設定.
                    Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                    ' Both sides are upper-cased, so IDs that differ only in case, such as "0a1f"
                    ' and "0A1F", count as the same card. CardType isn't part of the key, so equal
                    ' IDs of different card kinds also clash. The row's EditFlag isn't changed on
                    ' this failure.
                    strErrorResource = "Message_IcCard_Repeat_Error"
                    Return False
                End If
            End If

            ' Success leaves EditFlag as it was. The index-based AllValidator then sets Insert,
            ' None or Update itself. ImportDataValidator and the other AllValidator leave the flag
            ' unchanged.
            Return True
        End Function

        ''' <summary>
        ''' Track settings are shown only when tracking with authentication is on and the device has
        ''' a track collection.
        ''' </summary>
        Public Shared Function IsVisibleTrackSetting(ByVal objDeviceInfo As DataObjectV751.CDevice) As Boolean
            ' The collection is only tested for Nothing. An empty but present collection still
            ' counts as visible, and GetTrackName then returns "" for every name.
            If (objDeviceInfo.DeviceData.Authentication.AuthSetting.IsTrackWithAuthentication) Then
                If (objDeviceInfo.DeviceData.Authentication.TrackCollection Is Nothing) Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Only rows flagged Insert are validated. intIndex advances for every row, so it stays
        ''' equal to the row's position and Validator can exclude the row from its own duplicate
        ''' search.
        ''' </summary>
        Public Shared Sub ImportDataValidator(ByVal objUserCollection As CUserInfoCollection, _
                                               ByVal objSecurity As CSecurity, _
                                               ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting, _
                                               ByVal objTrackCollection As CTrackInfoCollection, _
                                               ByVal blnDoTrackSetting As Boolean, _
                                               ByVal objDeviceInfo As CAuthDeviceSetting, _
                                               ByVal IsMonochrome As Boolean)
            ' Each Validator call clears and rewrites strError, so after the loop it holds only
            ' the last validated row's result. The outcome for each row is carried by that row's
            ' EditFlag.
            Dim strError As String = ""
            Dim intIndex As Integer = 0
            For Each objData As CUserInfo In objUserCollection
                If (objData.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Insert) Then
                    ' objWork refers to the same object as the collection entry, so when Validator
                    ' marks it Error, the row in objUserCollection is marked too.
                    Dim objWork As CUserInfo = objData
                    If (objData IsNot Nothing) Then
                        '2013.05.10 PC台数制限がある機種を選択中にImport実行すると、「すべてのデータに対してエラーがかかる」事象への対応---------------start
                        'データの初期設定後、Validation処理にてエラー回避をすると、初期設定後に回避されているため、エラーは通りぬけられる
                        '制限を初期化するPC台数制限が「するに設定されていない場合」　例：PC台数制限大：５０００の使用機種である場合に「しない」に設定されていると初期化される --------------start
                        InitLimitValue(objData.AuthUserSetting, IsMonochrome)
                        '2013.05.10 PC台数制限がある機種を選択中にImport実行すると、「すべてのデータに対してエラーがかかる」事象への対応---------------end
                    End If
                    ' InitLimitValue runs before this call. A limit that is switched off, or a
                    ' colour or BW limit on a monochrome model, is therefore zeroed before
                    ' Define.Validater.Execute checks the range, and a stale number left behind a
                    ' disabled switch can't fail it.
                    Validator(objWork, objSecurity, objAuthSetting, intIndex, objUserCollection, objTrackCollection, blnDoTrackSetting, strError, objDeviceInfo)
                End If
                intIndex += 1
            Next
        End Sub

        ''' <summary>
        ''' ユーザーの編集フラグをエラー状態を除いてすべてチェックする）
        ''' </summary>
        ''' <param name="objUserCollection">チェック対象コレクション</param>
        ''' <param name="objSecurity">マスターデータ</param>
        ''' <param name="objAuthSetting">マスターデータ</param>
        ''' <param name="objTrackCollection">マスターデータ</param>
        ''' <param name="blnDoTrackSetting">マスターデータ</param>
        ''' <remarks></remarks>
        Public Shared Sub AllValidator(ByVal objUserCollection As CUserInfoCollection, _
                                        ByVal objSecurity As CSecurity, _
                                        ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting, _
                                        ByVal objTrackCollection As CTrackInfoCollection, _
                                        ByVal blnDoTrackSetting As Boolean, _
                                        ByVal objDeviceInfo As CAuthDeviceSetting, _
                                        ByVal IsMonochrome As Boolean)
            Dim strError As String = ""
            Dim intIndex As Integer = 0
            ' Unlike ImportDataValidator, this overload validates every row whatever its EditFlag,
            ' including deleted rows and rows already flagged Error. A row that passes keeps its
            ' existing flag.
            For Each objUserInfo As CUserInfo In objUserCollection
                If (objUserInfo IsNot Nothing) Then
                    '2013.05.10 PC台数制限がある機種を選択中にImport実行すると、「すべてのデータに対してエラーがかかる」事象への対応---------------start
                    'データの初期設定後、Validation処理にてエラー回避をすると、初期設定後に回避されているため、エラーは通りぬけられる
                    '制限を初期化するPC台数制限が「するに設定されていない場合」　例：PC台数制限大：５０００の使用機種である場合に「しない」に設定されていると初期化される --------------start
                    InitLimitValue(objUserInfo.AuthUserSetting, IsMonochrome)
                    '2013.05.10 PC台数制限がある機種を選択中にImport実行すると、「すべてのデータに対してエラーがかかる」事象への対応---------------end
                End If
                ' intIndex equals the row's position, so Validator leaves this row out of its own
                ' name and card-ID duplicate arrays.
                Validator(objUserInfo, objSecurity, objAuthSetting, intIndex, objUserCollection, objTrackCollection, blnDoTrackSetting, strError, objDeviceInfo)
                intIndex += 1
            Next
        End Sub


        ''' <summary>
        ''' Deleted rows are skipped. Rows that pass get a flag derived by comparison with
        ''' objOriginalUserCollection.
        ''' </summary>
        Public Shared Sub AllValidator(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting, ByVal objSecurity As CSecurity, ByVal objTrackCollection As CTrackInfoCollection, ByVal blnDoTrackSetting As Boolean, _
                                       ByVal objUserCollection As CUserInfoCollection, ByVal objOriginalUserCollection As CUserInfoCollection, ByVal objDeviceInfo As CAuthDeviceSetting, ByVal IsMonochrome As Boolean)
            Dim strError As String = ""
            Dim objUserInfo As CUserInfo
            ' Looping by index lets the same position address objOriginalUserCollection in the
            ' change comparison below, which relies on rows keeping their original positions.
            For intLoopIndex As Integer = 0 To objUserCollection.Count - 1
                If (objUserCollection.Item(intLoopIndex) IsNot Nothing) Then
                    '2013.05.10 PC台数制限がある機種を選択中にImport実行すると、「すべてのデータに対してエラーがかかる」事象への対応---------------start
                    'データの初期設定後、Validation処理にてエラー回避をすると、初期設定後に回避されているため、エラーは通りぬけられる
                    '制限を初期化するPC台数制限が「するに設定されていない場合」　例：PC台数制限大：５０００の使用機種である場合に「しない」に設定されていると初期化される --------------start
                    InitLimitValue(objUserCollection.Item(intLoopIndex).AuthUserSetting, IsMonochrome)
                    '2013.05.10 PC台数制限がある機種を選択中にImport実行すると、「すべてのデータに対してエラーがかかる」事象への対応---------------end
                End If
                ' Deleted rows are neither validated nor re-flagged, so their Delete flag survives
                ' this pass.
                If (objUserCollection.Item(intLoopIndex).EditFlag <> DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Delete) Then
                    objUserInfo = objUserCollection.Item(intLoopIndex)
                    If Validator(objUserInfo, objSecurity, objAuthSetting, intLoopIndex, objUserCollection, objTrackCollection, blnDoTrackSetting, strError, objDeviceInfo) Then
                        ' On success the flag is derived by position: an index past the end of the
                        ' original collection is a new row (Insert), an entry Equal to the
                        ' original at the same index is unchanged (None), and anything else is
                        ' Update. This only holds while new rows are appended after the original
                        ' ones; for example, with 5 originals and 7 rows, indexes 5 and 6 become
                        ' Insert. A row that fails keeps the error flag Validator set.
                        If intLoopIndex > (objOriginalUserCollection.Count - 1) Then
                            objUserCollection.Item(intLoopIndex).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Insert
                        Else
                            ' Equals decides between unchanged and Update, and only the original
                            ' entry at the same index is compared. What counts as equal depends on
                            ' CUserInfo's Equals.
                            If (objUserCollection.Item(intLoopIndex).Equals(objOriginalUserCollection.Item(intLoopIndex))) Then
                                objUserCollection.Item(intLoopIndex).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.None
                            Else
                                objUserCollection.Item(intLoopIndex).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Update
                            End If
                        End If
                    End If
                End If
            Next
        End Sub

        '2013.10.31 PC台数重複チェック削除に伴う処理追加---------------TT385-start
        '''<summary>
        ''' PC台数 重複チェック「インポート時」
        ''' </summary>
        ''' <param name="objUserInfo">対象ユーザーオブジェクト</param>
        ''' <returns>重複なし</returns>
        ''' <remarks></remarks>
        Public Shared Function IsDuplicate(ByVal objUserInfo As CUserInfo, _
                                           ByVal intListIndex As Integer, _
                                           ByVal objUserDataCollection As CUserInfoCollection, _
                                           ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting) As Boolean
            ' Under the "Server" auth type user names are never treated as duplicates. Otherwise
            ' the names must match exactly, and deleted rows and rows with blank names are
            ' ignored. Pass -1 to compare against all rows.
            If objAuthSetting.AuthMode.AuthType = "Server" Then Return False
            ' Unlike Validator's name search, this test neither skips server users nor compares
            ' ServerName. Under any auth type other than "Server", a server user with the same
            ' name counts as a clash.
            Dim IsUserDuplicate As Boolean = False
            For intLoopIndex As Integer = 0 To objUserDataCollection.Count - 1
                If Not (intLoopIndex = intListIndex) Then
                    If Not (objUserDataCollection.Item(intLoopIndex).IsDeleted()) AndAlso _
                     Not (objUserDataCollection.Item(intLoopIndex).AuthUserSetting.UserName = "") AndAlso _
                     (objUserDataCollection.Item(intLoopIndex).AuthUserSetting.UserName = objUserInfo.AuthUserSetting.UserName) Then
                        ' The first match ends the scan. Only the Boolean is returned, not which
                        ' row matched.
                        IsUserDuplicate = True
                        Exit For
                    End If
                End If
            Next
            Return IsUserDuplicate
        End Function
        '2013.10.31 PC台数重複チェック削除に伴う処理追加---------------TT385-end

        ''' <summary>
        ''' 件数情報の取得（最大件数,登録件数、登録可能件数、不正件数）
        ''' </summary>
        ''' <param name="objAuthentication"></param>
        ''' <param name="intMaxCount"></param>
        ''' <param name="intEntryCount"></param>
        ''' <param name="intEmptyCount"></param>
        ''' <param name="intErrorCount"></param>
        ''' <remarks></remarks>
        Public Shared Sub DataCount(ByVal objAuthentication As CAuthentication, _
                                    ByRef intMaxCount As Integer, _
                                    ByRef intEntryCount As Integer, _
                                    ByRef intEmptyCount As Integer, _
                                    ByRef intErrorCount As Integer)
            '最大件数の設定
            '２段階認証では最大件数が異なるため判定処理を行っている
            intMaxCount = Utility.CUser.GetMaxCount(objAuthentication)
            'サーバー＆デバイスは設定された件数
            If (objAuthentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer") Then
                ' DeviceAndExtServer replaces the maximum GetMaxCount chose with AssignedAuthUser.
                ' A value Convert.ToInt32 can't turn into a whole number raises an exception here
                ' instead of counting as 0.
                intMaxCount = Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
            End If
            ' All three out counters are reset here and intMaxCount was assigned above, so the
            ' values callers pass in have no effect on the results.
            intEntryCount = 0
            intEmptyCount = 0
            intErrorCount = 0

            For Each objUser As DataObjectV751.Device.UserAuth.CUserInfo In objAuthentication.UserCollection
                If (objUser.IsEntry()) Then
                    ' IsEntry and IsError are counted separately, not as exclusive categories.
                    ' Example: maximum 100, 40 entries and 3 errors gives 100 - (40 + 3) = 57
                    ' free. The result goes negative when entries and errors exceed the maximum,
                    ' for example 0 - 2 = -2 with auth type None and two entries.
                    intEntryCount += 1
                End If
                If (objUser.IsError()) Then
                    intErrorCount += 1
                End If
            Next

            '空き件数の設定
            intEmptyCount = intMaxCount - (intEntryCount + intErrorCount)
        End Sub
        ''' <summary>
        ''' 件数情報の取得（最大件数,登録件数、登録可能件数、不正件数）
        ''' </summary>
        ''' <param name="objAuthentication"></param>
        ''' <param name="intMaxCount"></param>
        ''' <param name="intEntryCount"></param>
        ''' <param name="intEmptyCount"></param>
        ''' <param name="intErrorCount"></param>
        ''' <remarks></remarks>
        Public Shared Sub DataCountVLAN(ByVal objAuthentication As CAuthentication, _
                                    ByRef intMaxCount As Integer, _
                                    ByRef intEntryCount As Integer, _
                                    ByRef intEmptyCount As Integer, _
                                    ByRef intErrorCount As Integer)
            '最大件数の設定
            '２段階認証では最大件数が異なるため判定処理を行っている
            intMaxCount = Utility.CUser.GetMaxCountVLAN(objAuthentication)
            'サーバー＆デバイスは設定された件数
            If (objAuthentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer") Then
                ' Everything after this point matches DataCount. The difference is the starting
                ' maximum, which here doesn't depend on TrackType.
                intMaxCount = Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
            End If
            intEntryCount = 0
            intEmptyCount = 0
            intErrorCount = 0

            For Each objUser As DataObjectV751.Device.UserAuth.CUserInfo In objAuthentication.UserCollection
                If (objUser.IsEntry()) Then
                    intEntryCount += 1
                End If
                If (objUser.IsError()) Then
                    intErrorCount += 1
                End If
            Next

            '空き件数の設定
            intEmptyCount = intMaxCount - (intEntryCount + intErrorCount)
        End Sub
        ''' <summary>
        ''' The VLAN maximum ignores the track mode: 0 for "None", otherwise AssignedAuthUser.
        ''' </summary>
        Public Shared Function GetMaxCountVLAN(ByVal objAuthentication As CAuthentication) As Integer
            Dim intMaxCount As Integer = 0

            If (objAuthentication.AuthSetting.AuthMode.AuthType = "None") Then
                intMaxCount = 0
            Else
                ' Example: with any AuthType other than "None" and AssignedAuthUser "500", this
                ' returns 500 even when TrackType is "None", where GetMaxCount would use MaxEntry
                ' instead.
                intMaxCount = Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
            End If

            Return intMaxCount
        End Function

        '登録件数の取得
        Public Shared Sub OKDataCount(ByVal objAuthentication As CAuthentication, ByRef intOKCount As Integer)
            ' intOKCount is only increased, never reset, so the caller's starting value is
            ' included in the result; pass 0 to get a plain count. The non-short-circuit And
            ' evaluates all three predicates for every user.
            For Each objUser As DataObjectV751.Device.UserAuth.CUserInfo In objAuthentication.UserCollection
                If objUser.IsEntry() = True And objUser.IsError() = False And objUser.IsDeleted() = False Then
                    intOKCount += 1
                End If
            Next
        End Sub

        ''' <summary>
        ''' DataCount starts from this value and then replaces it for DeviceAndExtServer, so that
        ''' auth type always uses AssignedAuthUser even when TrackType is "None". GetEmptyCount gets
        ''' the same replacement through DataCount. Example: auth on, track "None", MaxEntry "1000"
        ''' and AssignedAuthUser "300" gives 1000 here, but DataCount gives 300 under
        ''' DeviceAndExtServer.
        ''' </summary>
        Public Shared Function GetMaxCount(ByVal objAuthentication As CAuthentication) As Integer

            Dim intMaxCount As Integer = 0

            ' If auth is "None" the maximum is 0 whatever the track mode. Auth on with track
            ' "None" uses the device MaxEntry capacity. Both on use AssignedAuthUser.
            If (objAuthentication.AuthSetting.AuthMode.AuthType = "None") AndAlso _
                (objAuthentication.AuthSetting.TrackMode.TrackType = "None") Then
                intMaxCount = 0
            ElseIf (objAuthentication.AuthSetting.AuthMode.AuthType = "None") Then
                intMaxCount = 0
            ElseIf (objAuthentication.AuthSetting.TrackMode.TrackType = "None") Then
                intMaxCount = Convert.ToInt32(objAuthentication.AuthCapability.MaxEntry)
            Else
                intMaxCount = Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
            End If

            Return intMaxCount

        End Function

        '編集があるかどうか
        Public Shared Function IsEdited(ByVal objUserCollection As CUserInfoCollection) As Boolean
            Return objUserCollection.IsEdited()
        End Function

        '不正データがあるかどうか
        Public Shared Function IsError(ByVal objUserCollection As CUserInfoCollection) As Boolean
            Return objUserCollection.IsError()
        End Function

        '範囲内データのコピー
        Public Shared Function AuthUser(ByVal objFromData As CUserInfoCollection, _
                                        ByVal objToData As CUserInfoCollection, _
                                        ByVal blnDoEnableInit As Boolean, _
                                        ByVal objDeviceInfo As CDevice) As Integer

            ' Each source entry is flagged Insert and gets a full refer group list before any
            ' other change. The objects given to objToData.Add are the source entries themselves
            ' after these in-place changes.
            Dim intCopyCount As Integer = 0
            ' Source entries are changed in place (flag, counters, track and biometric data)
            ' before being added to objToData. The return value is always objFromData.Count.
            For intLoopIndex As Integer = 0 To objFromData.Count - 1
                '新規フラグ立てる
                objFromData(intLoopIndex).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Insert
                '2013.05.08 グループ参照新規追加時のデータのフォーマット補正---------------start
                'データの初期設定.
                InitReferGroupList(objFromData(intLoopIndex))
                '2013.05.08 グループ参照新規追加時のデータのフォーマット補正---------------end
                '利用可能チェックボックスの値を反映する場合
                If blnDoEnableInit Then
                    '値を初期化.
                    objFromData(intLoopIndex).AuthUserSetting.BwPrint.IsPrint = True
                    ' When blnDoEnableInit is set, only the print, send and function permissions
                    ' listed in this block are switched on. Permissions not listed keep their
                    ' source values.
                    objFromData(intLoopIndex).AuthUserSetting.ColorPrint.IsPrint = True
                    objFromData(intLoopIndex).AuthUserSetting.ColorSend.IsSend = True
                    objFromData(intLoopIndex).AuthUserSetting.FunctionLimit.IsEnableBox = True
                    objFromData(intLoopIndex).AuthUserSetting.FunctionLimit.IsEnableCopy = True
                    objFromData(intLoopIndex).AuthUserSetting.FunctionLimit.IsEnableFaxSend = True
                    objFromData(intLoopIndex).AuthUserSetting.FunctionLimit.IsEnablePrint = True
                    objFromData(intLoopIndex).AuthUserSetting.FunctionLimit.IsEnablePrintSend = True
                    objFromData(intLoopIndex).AuthUserSetting.FunctionLimit.IsEnableScan = True
                Else
                    ' When permissions aren't forced on, the copy counters are zeroed instead.
                    ' When they are, copy counters keep their source counts, while the print,
                    ' scan/fax, total and total-size counters below are zeroed in both cases.
                    For Each objCopy As CTypeCounter In objFromData(intLoopIndex).AuthCounter.CopyCounterList
                        objCopy.Count = "0"
                    Next
                End If
                'Import時は全てコピー
                '2013.05.08 複数枚認証有りのUserにインポートした際、複数枚認証のカウントが消えます---------------start
                'Import時は全てコピー、Printカウンター
                For Each objPrint As CTypeCounter In objFromData(intLoopIndex).AuthCounter.PrintCounterList
                    objPrint.Count = "0"
                Next
                'スキャン・ファックスカウンター
                For Each objScanFax As CTypeCounter In objFromData(intLoopIndex).AuthCounter.ScanFaxCounterList
                    objScanFax.Count = "0"
                Next
                'Totalカウンター
                For Each objTotal As CTypeCounter In objFromData(intLoopIndex).AuthCounter.TotalCounterList
                    objTotal.Count = "0"
                Next
                'Total sizeカウンター
                For Each objTotalSize As CTypeCounter In objFromData(intLoopIndex).AuthCounter.TotalSizeCounterList
                    objTotalSize.Count = "0"
                Next
                '2013.05.08 複数枚認証有りのUserにインポートした際、複数枚認証のカウントが消えます---------------end

                '**************************************************
                'Track設定の設定 20111111
                '**************************************************
                If (IsVisibleTrackSetting(objDeviceInfo)) Then
                    ' TrackID is cleared in both branches. The name survives only if a track with
                    ' the same name exists on objDeviceInfo; otherwise it becomes blank, as it
                    ' does when track setting is hidden.
                    objFromData(intLoopIndex).AuthUserSetting.TrackID = ""
                    objFromData(intLoopIndex).AuthUserSetting.TrackName = GetTrackName(objFromData(intLoopIndex).AuthUserSetting.TrackName, objDeviceInfo.DeviceData.Authentication.TrackCollection)
                Else
                    objFromData(intLoopIndex).AuthUserSetting.TrackID = ""
                    objFromData(intLoopIndex).AuthUserSetting.TrackName = ""
                End If
                '**************************************************

                'ドキュメントファイルに生体認証情報の項目がない場合
                objFromData(intLoopIndex).AuthUserSetting.BiometricAuthData = ""

                '2011.03.29 TU-1211 Exportファイルをインポートすると人の指名が入れ替わる
                If (objFromData(intLoopIndex).UserAuthData.AuthData Is Nothing) Then
                    '認証時にエラーが発生する場合があるためガード処理
                    objFromData(intLoopIndex).UserAuthData.AuthData = ""
                    ' Only a Nothing ID is replaced. An existing ID, even a blank one, keeps its
                    ' AuthDataSize unchanged.
                    objFromData(intLoopIndex).UserAuthData.AuthDataSize = "0"

                End If

                objToData.Add(objFromData(intLoopIndex))
                intCopyCount += 1
            Next
            Return intCopyCount
        End Function

        '未登録数の取得
        Public Shared Function GetEmptyCount(ByVal objAuthentication As CAuthentication) As Integer
            Dim intMaxCount As Integer = 0
            Dim intEntryCount As Integer = 0
            Dim intEmptyCount As Integer = 0
            Dim intErrorCount As Integer = 0

            ' Only the empty count is kept, so it can be negative exactly as DataCount allows, and
            ' it reflects the DeviceAndExtServer replacement of the maximum.
            DataCount(objAuthentication, intMaxCount, intEntryCount, intEmptyCount, intErrorCount)

            Return intEmptyCount
        End Function

        '2013.11.12 PC台数重複チェック削除に伴う処理追加---------------TT385-start
        ''' <summary>
        ''' リストビューカラムのつくり
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns(ByVal IsMonochrom As Boolean, ByVal IsSparrow_1_2_SFP_Device As Boolean, ByVal IsSparrowBK_SFP_0 As Boolean) As CListView.CListColumnCollection
            'ListColumnCollectionに生成
            Dim objList As New CListView.CListColumnCollection

            ' The last constructor argument is True for the status, name, address, limit and box
            ' columns and False for the permission columns. Its effect is decided inside
            ' CListColumn.
            objList.Add(New CListView.CListColumn(SUBITEM_EDIT_MODE, _
                                                  CResource.GetResource("ListColumn_Status", "", ""), _
                                                  65, _
                                                  HorizontalAlignment.Left, _
                                                  True))

            objList.Add(New CListView.CListColumn(SUBITEM_NAME, _
                                                 CResource.GetResource("ListColumn_UserName", "", ""), _
                                                 100, _
                                                 HorizontalAlignment.Left, _
                                                 True))
            objList.Add(New CListView.CListColumn(SUBITEM_ADDRESS, _
                                                  CResource.GetResource("ListColumn_UserAddress", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            ' -2 is the only non-positive width. In WinForms a ColumnHeader width of -2 sizes the
            ' column to its header text, provided CListColumn passes the value through unchanged.
            objList.Add(New CListView.CListColumn(SUBITEM_PRINT_ENABLED, _
                                                  CResource.GetResource("ListColumn_FunctionLimit", "", ""), _
                                                  -2, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            'Copy
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_COPY, _
                                                  CResource.GetResource("EnableCopy", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))
            'Scan
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_SCAN, _
                                                  CResource.GetResource("EnableScan", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

            ' Fax and Box columns are left out for either of these device flags, and Color and BW
            ' columns are left out for monochrome models. Columns are keyed by their SUBITEM
            ' constant, not their position. For example, on a monochrome model with Fax and Box
            ' shown, SUBITEM_BOX_OWNERNUMBER (13) is at display index 11.
            If Not IsSparrow_1_2_SFP_Device AndAlso Not IsSparrowBK_SFP_0 Then
                'Fax
                objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_FAX, _
                                                      CResource.GetResource("EnableFaxSend", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Center, _
                                                      False))
                'Box
                objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_BOX, _
                                                      CResource.GetResource("EnableBox", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Center, _
                                                      False))
            End If

            'Print
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_PRINT, _
                                                  CResource.GetResource("EnablePrint", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

            'Printsend
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_PRINT_SEND, _
                                                  CResource.GetResource("EnablePrintSend", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))
            '総印刷枚数上限

            'WIM-4453 2012.08.24 モノクロの案件なのでカラー台数とBW台数を非表示に Start
            objList.Add(New CListView.CListColumn(SUBITEM_TOTAL_LIMIT, _
                                                  CResource.GetResource("ListColumn_TotalLimit", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            ' With every optional column shown the list has 23 columns, since key 18 is never
            ' added. A monochrome model with either device flag set has 19.
            If Not IsMonochrom Then

                objList.Add(New CListView.CListColumn(SUBITEM_COLOR_LIMIT_MANAGE, _
                                                      CResource.GetResource("ListColumn_ColorLimit", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Left, _
                                                      True))

                objList.Add(New CListView.CListColumn(SUBITEM_BW_LIMIT_MANAGE, _
                                                      CResource.GetResource("ListColumn_BwLimit", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Left, _
                                                      True))
            End If
            'WIM-4453 2012.08.24 モノクロの案件なのでカラー台数とBW台数を非表示に End

            'Boxnumber
            objList.Add(New CListView.CListColumn(SUBITEM_BOX_OWNERNUMBER, _
                                                  CResource.GetResource("ListColumn_BoxNumber", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            'BoxLimit
            objList.Add(New CListView.CListColumn(SUBITEM_BOX_LIMIT_MANAGE, _
                                                  CResource.GetResource("ListColumn_BoxLimit", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            'ScanToUSBSend
            objList.Add(New CListView.CListColumn(SUBITEM_SCANTOUSB_LIMIT_MANAGE, _
                                                  CResource.GetResource("ListColumn_ScanToUSBSend", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))
            'アドレス帳手動編集
            objList.Add(New CListView.CListColumn(SUBITEM_ADDRESSMANUALINPUT_MANAGE, _
                                                  CResource.GetResource("EnableAddressManualInput", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

            ' At 250, this is the widest column in the list. Every other fixed-width column is 65,
            ' 90 or 100.
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLE_AUTHDEVICE, _
                                                  CResource.GetResource("ListColumn_EnableAuthDevice", "", ""), _
                                                  250, _
                                                  HorizontalAlignment.Center, _
                                                  False))

            '2017.04.18 add start
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLE_WEBBROWSER, _
                                                 CResource.GetResource("ListColumn_EnableWebBrowser", "", ""), _
                                                 90, _
                                                 HorizontalAlignment.Center, _
                                                 False))

            '2017.04.19 add start
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLE_FILEUPLOAD, _
                                                 CResource.GetResource("ListColumn_EnableFileUpload", "", ""), _
                                                 90, _
                                                 HorizontalAlignment.Center, _
                                                 False))

            objList.Add(New CListView.CListColumn(SUBITEM_ENABLE_FILEDOWNLOAD, _
                                                 CResource.GetResource("ListColumn_EnableFileDownload", "", ""), _
                                                 90, _
                                                 HorizontalAlignment.Center, _
                                                 False))

            'USBtoBox 
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLE_USBTOBOX, _
                                                  CResource.GetResource("EnableUSBtoBox", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))
            ' With every optional column present, this last column has key 23 but display index
            ' 22, because key 18 is never added. Code that reads a column by position instead of
            ' by key must allow for this gap.
            objList.Add(New CListView.CListColumn(SUBITEM_ACCOUNT_STOP, _
                                                  CResource.GetResource("AccountStop", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

            Return objList
        End Function
        '2013.11.12 PC台数重複チェック削除に伴う処理追加---------------TT385-end

        '2018-24-12     MCD-113,MCD - Support Excel Import and Export for Device VLAN start
        Public Shared Function CreateVLANListColumns(ByVal IsMonochrom As Boolean, ByVal IsSparrow_1_2_SFP_Device As Boolean, ByVal IsSparrowBK_SFP_0 As Boolean) As CListView.CListColumnCollection
            ' This layout builds the same columns as CreateListColumns except the web browser,
            ' file upload and file download columns, so with every optional column present it has
            ' 20 columns.
            Dim objList As New CListView.CListColumnCollection
            objList.Add(New CListView.CListColumn(SUBITEM_EDIT_MODE, _
                                                  CResource.GetResource("ListColumn_Status", "", ""), _
                                                  65, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            '2018-24-12     MCD-113,MCD - Support Excel Import and Export for Device VLAN end
            objList.Add(New CListView.CListColumn(SUBITEM_NAME, _
                                                 CResource.GetResource("ListColumn_UserName", "", ""), _
                                                 100, _
                                                 HorizontalAlignment.Left, _
                                                 True))
            objList.Add(New CListView.CListColumn(SUBITEM_ADDRESS, _
                                                  CResource.GetResource("ListColumn_UserAddress", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            objList.Add(New CListView.CListColumn(SUBITEM_PRINT_ENABLED, _
                                                  CResource.GetResource("ListColumn_FunctionLimit", "", ""), _
                                                  -2, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            'Copy
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_COPY, _
                                                  CResource.GetResource("EnableCopy", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))
            'Scan
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_SCAN, _
                                                  CResource.GetResource("EnableScan", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

            If Not IsSparrow_1_2_SFP_Device AndAlso Not IsSparrowBK_SFP_0 Then
                'Fax
                objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_FAX, _
                                                      CResource.GetResource("EnableFaxSend", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Center, _
                                                      False))
                'Box
                objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_BOX, _
                                                      CResource.GetResource("EnableBox", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Center, _
                                                      False))
            End If

            'Print
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_PRINT, _
                                                  CResource.GetResource("EnablePrint", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

            'Printsend
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLED_PRINT_SEND, _
                                                  CResource.GetResource("EnablePrintSend", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))
            '総印刷枚数上限

            'WIM-4453 2012.08.24 モノクロの案件なのでカラー台数とBW台数を非表示に Start
            objList.Add(New CListView.CListColumn(SUBITEM_TOTAL_LIMIT, _
                                                  CResource.GetResource("ListColumn_TotalLimit", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Left, _
                                                  True))

            If Not IsMonochrom Then
                objList.Add(New CListView.CListColumn(SUBITEM_COLOR_LIMIT_MANAGE, _
                                                      CResource.GetResource("ListColumn_ColorLimit", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Left, _
                                                      True))
                objList.Add(New CListView.CListColumn(SUBITEM_BW_LIMIT_MANAGE, _
                                                      CResource.GetResource("ListColumn_BwLimit", "", ""), _
                                                      90, _
                                                      HorizontalAlignment.Left, _
                                                      True))
            End If
            'WIM-4453 2012.08.24 モノクロの案件なのでカラー台数とBW台数を非表示に End

            'Boxnumber
            objList.Add(New CListView.CListColumn(SUBITEM_BOX_OWNERNUMBER, _
                                                  CResource.GetResource("ListColumn_BoxNumber", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            'BoxLimit
            objList.Add(New CListView.CListColumn(SUBITEM_BOX_LIMIT_MANAGE, _
                                                  CResource.GetResource("ListColumn_BoxLimit", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Left, _
                                                  True))
            'ScanToUSBSend
            objList.Add(New CListView.CListColumn(SUBITEM_SCANTOUSB_LIMIT_MANAGE, _
                                                  CResource.GetResource("ListColumn_ScanToUSBSend", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))
            'アドレス帳手動編集
            objList.Add(New CListView.CListColumn(SUBITEM_ADDRESSMANUALINPUT_MANAGE, _
                                                  CResource.GetResource("EnableAddressManualInput", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

            ' From here this layout goes straight to USB-to-box, so with every optional column
            ' present its ACCOUNT_STOP column is at display index 19 rather than 22.
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLE_AUTHDEVICE, _
                                                  CResource.GetResource("ListColumn_EnableAuthDevice", "", ""), _
                                                  250, _
                                                  HorizontalAlignment.Center, _
                                                  False))
            'USBtoBox 
            objList.Add(New CListView.CListColumn(SUBITEM_ENABLE_USBTOBOX, _
                                                  CResource.GetResource("EnableUSBtoBox", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))
            objList.Add(New CListView.CListColumn(SUBITEM_ACCOUNT_STOP, _
                                                  CResource.GetResource("AccountStop", "", ""), _
                                                  90, _
                                                  HorizontalAlignment.Center, _
                                                  False))

            Return objList
        End Function
        ''' <summary>
        ''' ListView.Clear removes the items as well as the headers, so any rows shown must be added
        ''' again after this call.
        ''' </summary>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, _
                                           ByVal lstView As ListView)
            'objListColumnCollection.ClearしないとListBoxのヘッダーが重複して表示される
            lstView.Clear()

            Dim objHeaders As ListView.ColumnHeaderCollection = lstView.Columns

            'アイテムの数ループ
            For Each objItem As CListView.CListColumn In objListColumnCollection
                ' Headers are added in the collection's order, which is the order the builders
                ' added them, so a column's display index follows build order and not its SUBITEM
                ' key.
                objItem.AddColumn(objHeaders)
            Next
        End Sub
        '2018-24-12     MCD-113,MCD - Support Excel Import and Export for Device VLAN end

        ''' <summary>
        ''' パスワード強度セキュリティー設定チェック
        ''' </summary>
        ''' <remarks>ユーザーセキュリティー対応用ロジック（WBEX）</remarks>
        Public Shared Function SecurityValidator(ByVal objUserInfo As DataObjectV751.Device.UserAuth.CUserInfo, _
                                    ByVal objSecurity As CSecurity) As Boolean
            ' The password rule applies only at high security level or when password agreement is
            ' on; otherwise every password passes.
            If objSecurity.IsSerurityLevelHigh() OrElse objSecurity.IsPasswordAgreement() Then
                ' MinPasswordLength is passed as text and parsed inside PasswordAgreementOk. If it
                ' doesn't parse, only the empty and one-character-repeated rules remain.
                If Not PasswordAgreementOk(objUserInfo.AuthUserSetting.Password, objSecurity.MinPasswordLength) Then
                    Return False
                End If
            End If
            Return True
        End Function

        ''' <summary>
        ''' パスワード定型レベルチェック
        ''' </summary>
        ''' <remarks>ユーザーセキュリティー対応用ロジック（WBEX）</remarks>
        Public Shared Function PasswordAgreementOk(ByVal _Password As String, ByVal sMinPasswordLength As String) As Boolean
            Dim Length As Integer
            ' A minimum length that doesn't parse counts as 0.
            Integer.TryParse(sMinPasswordLength, Length)
            ' A blank or Nothing password always fails, even when the minimum parses to 0. Under
            ' server auth, Validator never calls this, so blank passwords are accepted there.
            If String.IsNullOrEmpty(_Password) Then
                Return False
            End If
            If _Password.Length < Length Then
                Return False
            End If
            ' Chars(0) exists because empty passwords have already returned. A one-character
            ' password equals the string made by repeating that character once, so it also fails,
            ' for example "a" with a minimum of 0.
            Dim firstchar As [Char] = _Password.Chars(0)
            ' A password made of one repeated character is rejected. With a minimum of "8",
            ' "aaaaaaaa" fails and "aaaaaaab" passes.
            If _Password.Equals(New [String](firstchar, _Password.Length)) Then
                Return False
            End If
            Return True
        End Function


        ''' <summary>
        ''' This returns new user objects built from the clipboard entries that can be pasted onto
        ''' objMyDeviceInfo. Skipped entries are simply left out, so the result can be shorter than
        ''' the clipboard.
        ''' </summary>
        Public Shared Function GetPasteEnableData(ByVal objClipDeviceManagementInfo As CDeviceManagementInfo, ByVal objClipUserCollection As CUserInfoCollection, ByVal objMyDeviceInfo As CDevice, ByVal objMyDeviceManagementInfo As CDeviceManagementInfo) As CUserInfoCollection
            '戻り値
            Dim objResultUserCollection As New CUserInfoCollection
            ' Each clipboard user is screened against the target device's own user collection, by
            ' name first and then by card ID. Both calls pass -1, so no target row is exempt.
            For Each objClipUserInfo As CUserInfo In objClipUserCollection
                'アドレス重複チェック
                If Not IsDuplicate(objClipUserInfo, -1, objMyDeviceInfo.DeviceData.Authentication.UserCollection, objMyDeviceInfo.DeviceData.Authentication.AuthSetting) Then
                    'IDカード重複チェック 2017-06-30 DL20170630
                    If Not IsDuplicate_IcCard(objClipUserInfo, -1, objMyDeviceInfo.DeviceData.Authentication.UserCollection, objMyDeviceInfo.DeviceData.Authentication.AuthSetting) Then

                        'ユーザーオブジェクト作成
                        Dim objUserInfo As CUserInfo = PasteItem(objClipUserInfo)
                        ' The adjustments below act on the object PasteItem returned, whose
                        ' AuthUserSetting and UserAuthData were obtained through Copy().
                        If (objUserInfo IsNot Nothing) Then
                            '貼り付け先がサーバー認証の場合はパスワードを空にする
                            If (objMyDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server") Then
                                ' The password is blanked only for a target using Server auth. For
                                ' other targets the clipboard password is kept and isn't checked
                                ' against the target's password rules here; Validator does that
                                ' later.
                                objUserInfo.AuthUserSetting.Password = ""
                            End If
                            'Track設定の関係で設定を書き換える.
                            'TrackID)
                            If IsVisibleTrackSetting(objMyDeviceInfo) Then
                                ' Unlike AuthUser, this leaves TrackID alone. Only the name is
                                ' matched against the target's tracks and blanked if no track has
                                ' that name.
                                objUserInfo.AuthUserSetting.TrackName = GetTrackName(objUserInfo.AuthUserSetting.TrackName, objMyDeviceInfo.DeviceData.Authentication.TrackCollection)
                            Else
                                objUserInfo.AuthUserSetting.TrackName = ""
                            End If
                            '認証方式(ICカード/多要素), ICカード種類, ID, データ長.
                            'ID(複数のデータ検索を考慮する) note仕様.
                            '貼り付け先がICカードタイプのときだけ.
                            '認証方式がICカード認証. ICカード種類が同じもの.
                            '認証方式がICカードの && 種類が同じであればID(Data長)をクリアしない.
                            If objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable Then
                                'ICカードタイプのとき種類が同じでなければID(複数のﾃﾞｰﾀ検索に対応する)をクリア.
                                If objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth" AndAlso objClipUserInfo.UserAuthData.DeviceAuthMethod = "CardAuth" Then
                                    '同じ種類のカード種類があるかをチェック.
                                    Dim blnEqualApp As Boolean = False
                                    ' In multi-type mode, the clipboard CardType must equal the
                                    ' CardType of some entry in EnableCardTypeList. The test is
                                    ' exact string equality, so an empty list clears every pasted
                                    ' card.
                                    For iCount As Integer = 0 To objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count - 1
                                        If objClipUserInfo.UserAuthData.CardType = objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Item(iCount).CardType Then
                                            blnEqualApp = True
                                            Exit For
                                        End If
                                    Next

                                    '種類がないときID,カードタイプをクリア.
                                    If Not blnEqualApp Then
                                        'ID,カードタイプのクリア.
                                        objUserInfo.UserAuthData.AuthData = ""
                                        objUserInfo.UserAuthData.AuthData2 = ""
                                        objUserInfo.UserAuthData.CardType = ""
                                        ' Clearing DeviceAuthMethod with the ID means the pasted
                                        ' user no longer matches "CardAuth" in IsDuplicate_IcCard,
                                        ' and AuthDataSize "0" matches the now empty ID.
                                        objUserInfo.UserAuthData.AuthDataSize = "0"
                                        objUserInfo.UserAuthData.DeviceAuthMethod = ""
                                    End If
                                Else
                                    ' In multi-type mode, the card data is also cleared whenever
                                    ' the target or the clipboard user doesn't use card
                                    ' authentication.
                                    objUserInfo.UserAuthData.AuthData = ""
                                    objUserInfo.UserAuthData.AuthData2 = ""
                                    objUserInfo.UserAuthData.CardType = ""
                                    objUserInfo.UserAuthData.AuthDataSize = "0"
                                    objUserInfo.UserAuthData.DeviceAuthMethod = ""
                                End If
                            Else
                                '貼り付け先の独自認証がICカード認証以外ならIDのクリア.
                                If objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod <> "CardAuth" OrElse _
                                    objClipUserInfo.UserAuthData.DeviceAuthMethod <> "CardAuth" OrElse _
                                    (objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType <> objClipUserInfo.UserAuthData.CardType AndAlso _
                                    objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 <> objClipUserInfo.UserAuthData.CardType) Then  'add 2018-01-26
                                    'ID,カードタイプのクリア.
                                    objUserInfo.UserAuthData.AuthData = ""
                                    ' Without multi-type selection, the card survives only when
                                    ' both sides use card auth and the clipboard CardType equals
                                    ' the target's CardType or CardType2. For example, a target
                                    ' with CardType "A" and CardType2 "B" keeps a pasted card of
                                    ' type "B".
                                    objUserInfo.UserAuthData.AuthData2 = ""
                                    objUserInfo.UserAuthData.CardType = ""
                                    objUserInfo.UserAuthData.AuthDataSize = "0"
                                    objUserInfo.UserAuthData.DeviceAuthMethod = ""
                                End If
                            End If

                            'クリップボード
                            InitLimitValue(objUserInfo.AuthUserSetting, objMyDeviceInfo.IsMonoMachine)
                            ' InitLimitValue runs after the other adjustments and uses the target
                            ' device's monochrome flag, so colour and BW limits are forced off
                            ' when pasting onto a monochrome model, whatever the source device
                            ' was.
                            objResultUserCollection.Add(objUserInfo)
                        End If
                    End If
                End If
            Next
            Return objResultUserCollection

        End Function

        '2018-24-12 MCD-113,MCD - Support Excel Import and Export for Device VLAN add start
        Public Shared Function GetPasteEnableDataVLAN(ByVal objClipDeviceManagementInfo As CDeviceManagementInfo, ByVal objClipUserCollection As CUserInfoCollection, ByVal objMyDeviceInfo As CDevice, ByVal objMyDeviceManagementInfo As CDeviceManagementInfo) As CUserInfoCollection
            '戻り値
            Dim objResultUserCollection As New CUserInfoCollection
            ' This follows the same flow as GetPasteEnableData, but it reads the target's
            ' DeviceDataVLAN branch throughout and blanks the track name unconditionally, without
            ' checking whether the target has that track.
            For Each objClipUserInfo As CUserInfo In objClipUserCollection
                'アドレス重複チェック
                If Not IsDuplicate(objClipUserInfo, -1, objMyDeviceInfo.DeviceDataVLAN.Authentication.UserCollection, objMyDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) Then
                    'IDカード重複チェック 2017-06-30 DL20170630
                    If Not IsDuplicate_IcCard(objClipUserInfo, -1, objMyDeviceInfo.DeviceDataVLAN.Authentication.UserCollection, objMyDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) Then

                        'ユーザーオブジェクト作成
                        Dim objUserInfo As CUserInfo = PasteItem(objClipUserInfo)
                        If (objUserInfo IsNot Nothing) Then
                            '貼り付け先がサーバー認証の場合はパスワードを空にする
                            If (objMyDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server") Then
                                objUserInfo.AuthUserSetting.Password = ""
                            End If
                            'Track設定の関係で設定を書き換える.
                            'TrackID)
                            objUserInfo.AuthUserSetting.TrackName = "" ' 2018-24-12     MCD-113,MCD - Support Excel Import and Export for Device VLAN

                            '認証方式(ICカード/多要素), ICカード種類, ID, データ長.
                            'ID(複数のデータ検索を考慮する) note仕様.
                            '貼り付け先がICカードタイプのときだけ.
                            '認証方式がICカード認証. ICカード種類が同じもの.
                            '認証方式がICカードの && 種類が同じであればID(Data長)をクリアしない.
                            If objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable Then
                                'ICカードタイプのとき種類が同じでなければID(複数のﾃﾞｰﾀ検索に対応する)をクリア.
                                If objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth" AndAlso objClipUserInfo.UserAuthData.DeviceAuthMethod = "CardAuth" Then
                                    '同じ種類のカード種類があるかをチェック.
                                    Dim blnEqualApp As Boolean = False
                                    For iCount As Integer = 0 To objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count - 1
                                        If objClipUserInfo.UserAuthData.CardType = objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Item(iCount).CardType Then
                                            blnEqualApp = True
                                            Exit For
                                        End If
                                    Next

                                    '種類がないときID,カードタイプをクリア.
                                    If Not blnEqualApp Then
                                        'ID,カードタイプのクリア.
                                        objUserInfo.UserAuthData.AuthData = ""
                                        objUserInfo.UserAuthData.AuthData2 = ""
                                        objUserInfo.UserAuthData.CardType = ""
                                        objUserInfo.UserAuthData.AuthDataSize = "0"
                                        objUserInfo.UserAuthData.DeviceAuthMethod = ""
                                    End If
                                Else
                                    objUserInfo.UserAuthData.AuthData = ""
                                    objUserInfo.UserAuthData.AuthData2 = ""
                                    objUserInfo.UserAuthData.CardType = ""
                                    objUserInfo.UserAuthData.AuthDataSize = "0"
                                    objUserInfo.UserAuthData.DeviceAuthMethod = ""
                                End If
                            Else
                                '貼り付け先の独自認証がICカード認証以外ならIDのクリア.
                                If objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod <> "CardAuth" OrElse _
                                    objClipUserInfo.UserAuthData.DeviceAuthMethod <> "CardAuth" OrElse _
                                    (objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType <> objClipUserInfo.UserAuthData.CardType AndAlso _
                                    objMyDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 <> objClipUserInfo.UserAuthData.CardType) Then  'add 2018-01-26
                                    'ID,カードタイプのクリア.
                                    objUserInfo.UserAuthData.AuthData = ""
                                    objUserInfo.UserAuthData.AuthData2 = ""
                                    objUserInfo.UserAuthData.CardType = ""
                                    objUserInfo.UserAuthData.AuthDataSize = "0"
                                    objUserInfo.UserAuthData.DeviceAuthMethod = ""
                                End If
                            End If


                        End If
                        'クリップボードにコピーする
                        InitLimitValue(objUserInfo.AuthUserSetting, objMyDeviceInfo.IsMonoMachine)
                        ' Results keep clipboard order, minus the users screened out as duplicates
                        ' by name or card ID.
                        objResultUserCollection.Add(objUserInfo)
                    End If
                End If
            Next
            Return objResultUserCollection

        End Function
        '2018-24-12 MCD-113,MCD - Support Excel Import and Export for Device VLAN add end

        Private Shared Function GetTrackName(ByVal strClipTrackName As String, ByVal objMyTrackCollection As CTrackInfoCollection) As String
            ' This returns the clipboard name only if the target collection has a track with
            ' exactly that name, otherwise "". An empty collection always gives "".
            Dim strResult As String = ""
            ' The comparison is case-sensitive string equality, so "Sales" and "sales" don't
            ' match, and a blank clipboard name matches only a track whose name is also blank.
            For Each objTrackInfo As CTrackInfo In objMyTrackCollection
                If (objTrackInfo.TrackSetting.TrackName = strClipTrackName) Then
                    strResult = strClipTrackName
                    Exit For
                End If
            Next
            Return strResult
        End Function

        ''' <summary>
        ''' AuthCounter isn't replaced; only AuthNo and UserType are set on it. Its counter lists
        ''' therefore start as a new CUserInfo provides them, not with the clipboard user's counts.
        ''' </summary>
        Private Shared Function PasteItem(ByVal objClipUserInfo As CUserInfo) As CUserInfo
            Dim objResultUserInfo As New CUserInfo
            With objResultUserInfo
                ' AuthUserSetting and the card data are taken through Copy(). The counter
                ' identity and flags are assigned from the clipboard entry, and EditFlag is
                ' carried over unchanged.
                .AuthUserSetting = objClipUserInfo.AuthUserSetting.Copy()
                .AuthCounter.AuthNo = objClipUserInfo.AuthCounter.AuthNo
                .AuthCounter.UserType = objClipUserInfo.AuthCounter.UserType
                .EditFlag = objClipUserInfo.EditFlag
                .ExecuteCounterClear = objClipUserInfo.ExecuteCounterClear
                .UserAuthData = objClipUserInfo.UserAuthData.Copy()
            End With

            Return objResultUserInfo
        End Function

        ''' <summary>
        ''' Example: TotalPrint with its switch off and Limit "150" becomes "0". ColorPrint with its
        ''' switch on and Limit "150" stays as it is on a colour model, but is switched off and set
        ''' to "0" on a monochrome one.
        ''' </summary>
        Private Shared Sub InitLimitValue(ByRef objAuthUserSetting As CAuthUserSetting, ByVal IsMonochrome As Boolean)

            ' A limit whose switch is off is stored as "0". On a monochrome model, color and BW
            ' limits can't be switched on, so they are forced off and set to "0" as well. Only the
            ' object's members change, never the reference.
            If Not objAuthUserSetting.TotalPrint.IsLimitOn Then
                objAuthUserSetting.TotalPrint.Limit = "0"
            End If
            If Not objAuthUserSetting.ColorPrint.IsLimitOn Then
                objAuthUserSetting.ColorPrint.Limit = "0"
            Else
                'カラー制限有りの場合
                If (IsMonochrome) Then
                    'モノクロ案件ならLimitボタンを「する」にできないので、「しない」に補正する
                    objAuthUserSetting.ColorPrint.IsLimitOn = False
                    objAuthUserSetting.ColorPrint.Limit = "0"
                End If
            End If
            If Not objAuthUserSetting.BwPrint.IsLimitOn Then
                objAuthUserSetting.BwPrint.Limit = "0"
            Else
                'BW制限有りの場合
                If (IsMonochrome) Then
                    'モノクロ案件ならLimitボタンを「する」にできないので、「しない」に補正する
                    objAuthUserSetting.BwPrint.IsLimitOn = False
                    objAuthUserSetting.BwPrint.Limit = "0"
                End If
            End If
            ' The box number limit is handled like the total limit: only an off switch zeroes it,
            ' and the monochrome flag has no effect on it.
            If Not objAuthUserSetting.BoxNumberLimit.IsLimitOn Then
                objAuthUserSetting.BoxNumberLimit.Limit = "0"
            End If
        End Sub


        ''' <summary>
        ''' Any limit that is not numeric becomes "0". Numeric limits, including decimals, are left
        ''' as they are.
        ''' </summary>
        Public Shared Sub SettingDefaultCollection(ByVal objUserCollection As CUserInfoCollection)
            ' This uses the class's own IsNumeric, which is Double.TryParse with the current
            ' culture. Values such as "1.5", "-3" or "1e3" count as numeric and are kept as they
            ' are.
            For Each objUserInfo As CUserInfo In objUserCollection
                ' A Nothing entry ends the whole loop, so the entries after it keep their limits
                ' unchanged.
                If Nothing Is objUserInfo Then Return
                ' A Nothing or blank Limit fails TryParse and is also replaced with "0".
                If Not Utility.CUser.IsNumeric(objUserInfo.AuthUserSetting.TotalPrint.Limit) Then
                    objUserInfo.AuthUserSetting.TotalPrint.Limit = "0"
                End If
                If Not Utility.CUser.IsNumeric(objUserInfo.AuthUserSetting.ColorPrint.Limit) Then
                    objUserInfo.AuthUserSetting.ColorPrint.Limit = "0"
                End If
                If Not Utility.CUser.IsNumeric(objUserInfo.AuthUserSetting.BwPrint.Limit) Then
                    objUserInfo.AuthUserSetting.BwPrint.Limit = "0"
                End If
                If Not Utility.CUser.IsNumeric(objUserInfo.AuthUserSetting.BoxNumberLimit.Limit) Then
                    objUserInfo.AuthUserSetting.BoxNumberLimit.Limit = "0"
                End If
            Next
        End Sub

        ''' <summary>
        ''' The item values are decimal strings, the same form updateForReffer writes back into
        ''' ReferLevel with Convert.ToString.
        ''' </summary>
        Public Shared Function GetReferLevelItemList(ByVal blnMultiEdit As Boolean) As ArrayList
            '複数編集時の場合のみ編集無しの項目を追加する.
            Dim objArray As New ArrayList
            ' The blank item comes first and only appears in multi-edit, where it stands for no
            ' change. The other values are the level strings "0" to "5".
            If blnMultiEdit Then
                'root
                objArray.Add(New CComboBoxListItem("", ""))
            End If

            'Common
            objArray.Add(New CComboBoxListItem("0", CResource.GetResource("UserReferLevel_0", "", "")))
            'Level1
            objArray.Add(New CComboBoxListItem("1", CResource.GetResource("UserReferLevel_1", "", "")))
            'Level2
            objArray.Add(New CComboBoxListItem("2", CResource.GetResource("UserReferLevel_2", "", "")))
            'Level3
            objArray.Add(New CComboBoxListItem("3", CResource.GetResource("UserReferLevel_3", "", "")))
            'Level4
            objArray.Add(New CComboBoxListItem("4", CResource.GetResource("UserReferLevel_4", "", "")))
            'Level5
            objArray.Add(New CComboBoxListItem("5", CResource.GetResource("UserReferLevel_5", "", "")))

            'オブジェクトを返す
            Return objArray
        End Function
        ''' <summary>
        ''' The stored values are the three fixed strings, and the displayed text comes from
        ''' resources. Unlike the level list, this list has no blank multi-edit entry.
        ''' </summary>
        Public Shared Function GetAdminTypeItemList() As ArrayList
            Dim objArrayList As New ArrayList
            objArrayList.Add(New CComboBoxListItem("AdminAll", CResource.GetResource("AdminType_AdminAll", "", "")))
            objArrayList.Add(New CComboBoxListItem("AdminIndividual", CResource.GetResource("AdminType_AdminIndividual", "", "")))
            objArrayList.Add(New CComboBoxListItem("NoAdmin", CResource.GetResource("AdminType_NoAdmin", "", "")))
            Return objArrayList
        End Function

        ''' <summary>
        ''' A box counts when its attribute is Private or PrivateAndPublic and its creator name
        ''' equals strUserName exactly. Under server auth the box's ServerName must match too.
        ''' Example: two private boxes by "u1", one on server S1 and one on S2, give 1 for ("u1",
        ''' "S1", True) and 2 when blnAuthTypeServer is False.
        ''' </summary>
        Public Shared Function GetUserBoxCount(ByVal strUserName As String, ByVal strServerName As String, ByVal objUserBoxList As CUserBoxList, ByVal blnAuthTypeServer As Boolean) As Integer

            Dim iCount As Integer = 0
            For Each objBoxInfo As DataObjectV751.Device.Box.CBoxInfo In objUserBoxList
                'boxの公開区分？がプライベートもしくは両用であり、自分の作成したボックスならそのカウントをアップ
                '2011.12.08 ユーザーBOX台数確認のロジック変更(誤検知が発生する不良を修正) Start
                If (objBoxInfo.ComInf.BoxAttribute.Attribute = "Private" Or objBoxInfo.ComInf.BoxAttribute.Attribute = "PrivateAndPublic") AndAlso _
                    objBoxInfo.CreateInf.UserName = strUserName Then


                    If blnAuthTypeServer Then
                        If objBoxInfo.ServerName = strServerName Then
                            iCount += 1
                        End If
                    Else
                        iCount += 1
                    End If
                End If
            Next
            Return iCount
        End Function

        ''' <summary>
        ''' Only the exact attribute "Public" counts. PrivateAndPublic boxes are counted by
        ''' GetUserBoxCount instead, per owner.
        ''' </summary>
        Public Shared Function GetPublicBoxCount(ByVal objUserBoxList As CUserBoxList, ByVal blnAuthTypeServer As Boolean) As Integer
            Dim iCount As Integer = 0
            For Each objBoxInfo As DataObjectV751.Device.Box.CBoxInfo In objUserBoxList
                'BOX の公開区分？がパブリックであればそのカウントをアップ
                If objBoxInfo.ComInf.BoxAttribute.Attribute = "Public" Then
                    iCount += 1
                End If
            Next
            Return iCount
        End Function

        '2013.05.08 グループ参照新規追加時のデータのフォーマット補正---------------start
        ''' <summary>
        ''' 新規データの設定時のRefer Grou ListのコレクションがNull状態なので動的に追加.
        ''' </summary>
        ''' <param name="objUserInfo"></param>
        ''' <remarks></remarks>
        Public Shared Sub InitReferGroupList(ByVal objUserInfo As CUserInfo)
            ' A Nothing group list is created first. An empty list is then filled with groups "1"
            ' to "20". A list that already has entries is left as it is, even with fewer than 20.
            If objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList Is Nothing Then
                ' Group numbers are stored as text "1" to "20". updateForReffer later converts
                ' them back with Convert.ToInt32 after an IsNumeric check.
                objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList = New DataObjectV751.Device.UserAuth.Parameter.CUserReferGroupCollection
            End If

            '現状のGroupの数＝０であれば追加.
            If objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Count = 0 Then
                'Group"1"～"20"を追加.
                Dim objReferGroupData As DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup
                ' Example: a user whose list was Nothing ends with 20 entries numbered "1" to "20"
                ' in order, each with the flags a new CUserReferLicenceGroup starts with.
                For iCount As Integer = 1 To 20
                    objReferGroupData = New DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup
                    objReferGroupData.ReferGroupNo = iCount.ToString
                    objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(objReferGroupData)
                Next
            End If

        End Sub
        '2013.05.08 グループ参照新規追加時のデータのフォーマット補正---------------end

        '2019.04.11 Add Start ID modification for ITB-129,130

        Public Shared Function IsDuplicate_IcCard(ByVal objUserInfo As CUserInfo, ByVal intListIndex As Integer, ByVal objUserDataCollection As CUserInfoCollection, _
                                                  ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting) As Boolean
            ' GetPasteEnableData passes -1 and the target device's collection, so a clipboard user
            ' whose ID and type already exist there is left out of the paste. This test is
            ' narrower than Validator's ID search: "0a1f" against "0A1F", or equal IDs of
            ' different types, clash in Validator but not here.
            Dim IsUserDuplicate As Boolean = False
            For intLoopIndex As Integer = 0 To objUserDataCollection.Count - 1
                If Not (intLoopIndex = intListIndex) Then
                    ' A match needs the other row to be card-authenticated, with a non-empty ID
                    ' equal to this one (case-sensitive) and the same CardType. The edited row's
                    ' own auth method is not checked. Pass -1 as intListIndex to compare against
                    ' every row.
                    If Not (objUserDataCollection.Item(intLoopIndex).IsDeleted()) AndAlso _
                       (objUserDataCollection.Item(intLoopIndex).UserAuthData.DeviceAuthMethod = "CardAuth") AndAlso _
                       objUserDataCollection.Item(intLoopIndex).UserAuthData.AuthData <> "" AndAlso _
                       (objUserDataCollection.Item(intLoopIndex).UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData) AndAlso _
                       (objUserDataCollection.Item(intLoopIndex).UserAuthData.CardType = objUserInfo.UserAuthData.CardType) Then
                        IsUserDuplicate = True
                        Exit For
                    End If
                End If
            Next
            Return IsUserDuplicate
        End Function

        '2019.04.11 Add End
        '2017-06-29 DL20170630 start
        ''' <summary>コピー前チェック
        ''' </summary>
        ''' <param name="objFromData">範囲内データ．重複チェックを行う</param>
        ''' <param name="objToData">コピー対象データ</param>
        ''' <returns>重複データがある場合True</returns>
        Public Shared Function IsDuplicate_IcCard(ByVal objFromData As CUserInfoCollection, ByRef objToData As CUserInfoCollection, ByRef DeviceAuthMethod As String) As Boolean
            ' Each source row is compared with every target row that is not deleted,
            ' case-insensitively, and only when DeviceAuthMethod is "CardAuth". Every matching
            ' source ID is cleared to "". Once cleared, a row can't match again because empty IDs
            ' are skipped. The result is True if any ID was cleared.
            Dim IsUserDuplicate As Boolean = False
            ' Whether any check happens rests on the single DeviceAuthMethod argument; the rows'
            ' own auth methods are not compared. The loops are nested, so the work grows with the
            ' product of the two collection sizes.
            For intLoopIndex As Integer = 0 To objFromData.Count - 1
                For j As Integer = 0 To objToData.Count - 1

                    ' Deleted target rows are skipped, but source rows aren't tested for deletion,
                    ' so a deleted source row can still have its ID cleared.
                    If Not (objToData.Item(j).IsDeleted()) AndAlso _
                       (DeviceAuthMethod = "CardAuth") AndAlso _
                    objFromData.Item(intLoopIndex).UserAuthData.AuthData <> "" AndAlso _
                    (objFromData.Item(intLoopIndex).UserAuthData.AuthData.ToUpper() = objToData.Item(j).UserAuthData.AuthData.ToUpper()) AndAlso _
                    (objFromData.Item(intLoopIndex).UserAuthData.CardType = objToData.Item(j).UserAuthData.CardType) Then


                        IsUserDuplicate = True
                        ' Only AuthData is cleared. CardType and AuthDataSize stay, so the row
                        ' keeps a card type and size with no ID.
                        objFromData.Item(intLoopIndex).UserAuthData.AuthData = ""
                    End If
                Next
            Next
            Return IsUserDuplicate
        End Function


        ''' <summary>Referレベル＆Referグループ統一処理
        ''' </summary>
        ''' <param name="objUserInfoList">対象CUserInfoCollection</param>
        ''' <param name="objReferLicenceSetting">デバイス側ReferLicenceSetting</param>
        Public Shared Sub updateForReffer(ByVal objUserInfoList As CUserInfoCollection, ByVal objReferLicenceSetting As CReferLicenceSetting)
            ' This rewrites each user's refer settings to fit the device's ReferLicenceGroupList.
            ' Users whose ReferLicence or group list is Nothing are skipped.
            For Each objCustomUserInfo As CUserInfo In objUserInfoList
                If (Nothing IsNot objCustomUserInfo.AuthUserSetting.ReferLicence) AndAlso _
                   (Nothing IsNot objCustomUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList) Then

                    '2013.04.12 案件毎に違う仕様を統合.---------------start
                    '-----------------------------------------------------------------------------------
                    '①　今までのデータ：UserInfoのReferLevel.IsEnableをtrueに設定するフラグがあったが、
                    '　　2013.04.12を境に、新しいデータではUserInfoのReferLevel.IsEnableのフラグが
                    '　　デバイス側のIsOffPassibleを参照するように変更が入った。
                    '　　パフォーマンスの問題があるため残存処理とする方を採用
                    '　　UserInfoのReferLevel.IsEnableをtrueに設定しなくても、増やせば、デバイス側へ
                    '　　Exportされる。
                    '②　現状で存在するGroupNOが「1」が設定されている場合に
                    '　デバイス側のIsEnableがtrueであれば、UserInfoのReferGroupのIsEnableをtrueに設定して保存して下さい。（案件毎対応）
                    '　W200 -> すべてtrueを設定する（確認済み 20130410）
                    '　W150 -> （WPS000065対応） -> Import時に値がなければデバイス側のIsEnableの値により設定する。
                    '　WBEX -> デバイス側の最大登録可能数から、Import時にデータがあれば設定する。
                    '-----------------------------------------------------------------------------------
                    Dim intReferGroupEnableCount As Integer = 0
                    ' intLevelTem holds each level that is parsed. intReferLevelMax starts at 0,
                    ' so when no enabled group yields a level, the derived ReferLevel is "0".
                    Dim intLevelTem As Integer = 0
                    Dim intReferLevelMax As Integer = 0
                    'Refer設定の「する」時のチェック
                    If (objCustomUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel) Then
                        ' The count encodes which modes are on: level gives 2 and group adds 1. So
                        ' 1 means group only, 2 means level only, 3 means both, and 0 means
                        ' neither.
                        intReferGroupEnableCount = 2 'Refer Level数をカウント
                    End If
                    ' After this, counts 0 and 2 leave ReferLevel as it was. Only counts 1 and 3
                    ' rewrite it below, but in every case the group flags are cleared.
                    If (objCustomUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup) Then
                        intReferGroupEnableCount += 1
                    End If
                    '2013.04.30 Feature #17010対応--Deviceデータがなくて「無効」に設定された場合．
                    objCustomUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup = False

                    ' Every enabled group flag is reset here, along with the group enable flag
                    ' above, so only the derived level setting is kept. While doing so, the
                    ' highest ReferPossibleLevel is collected from the device groups of the
                    ' enabled entries.
                    For i As Integer = 0 To objCustomUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Count - 1
                        ' Example: device groups at positions 0 to 2 have levels "1", "3" and "2",
                        ' and the user's entries 0 (group "1") and 2 (group "3") are enabled. Both
                        ' group numbers are within the device count 3, so the levels read are 1
                        ' and 2, and the maximum is 2.
                        If (objCustomUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Item(i).IsEnable) Then
                            'チェックが入っている場合はリセットしておく「後処理がない(ビューリー対応時に整理)）
                            objCustomUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Item(i).IsEnable = False

                            If IsNumeric(objCustomUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Item(i).ReferGroupNo) Then
                                Dim intCheck As Integer = Convert.ToInt32(objCustomUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Item(i).ReferGroupNo)
                                ' A group number is used only when it is within the device group
                                ' count. The device entry is then read at the same list position i
                                ' as the user's group, not at the group number.
                                If objReferLicenceSetting.ReferLicenceGroupList.Count >= intCheck Then
                                    '2018.07.30 start [BUG #56588]本体Referグループ数の値が機種の数と異なる
                                    'デバイス情報からの最大Refer数を取得（本来のデバイス設定）
                                    If IsNumeric(objReferLicenceSetting.ReferLicenceGroupList.Item(i).ReferPossibleLevel) Then
                                        intLevelTem = Convert.ToInt32(objReferLicenceSetting.ReferLicenceGroupList.Item(i).ReferPossibleLevel)
                                        If intReferLevelMax < intLevelTem Then intReferLevelMax = intLevelTem
                                    End If
                                    '2018.07.30 end [BUG #56588]

                                End If
                            End If
                        End If
                    Next

                    'チェックを入れるべきかを確認
                    If (intReferGroupEnableCount = 1) Then
                        'チェックをいれるべき(Otherが１の場合)
                        objCustomUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel = True
                        ' Group only (count 1): the group choice is turned into a level setting,
                        ' which is enabled with the highest level found. For example, a maximum of
                        ' 2 becomes ReferLevel "2", and a maximum of 0 becomes "0".
                        objCustomUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = Convert.ToString(intReferLevelMax)
                    ElseIf (intReferGroupEnableCount = 3) Then
                        'デバイス情報からReferLevelに対するの設定値を取得
                        If IsNumeric(objCustomUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel) Then
                            ' Both on (count 3): the user's own level competes with the group
                            ' maximum and the larger one wins. For example, an own level of "4"
                            ' against a group maximum of 2 stores "4", and an own level of "1"
                            ' stores "2". A non-numeric own level is ignored and the group maximum
                            ' is stored.
                            intLevelTem = Convert.ToInt32(objCustomUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel)
                            'デバイス情報からの最大Refer数と手入力したReferLevel数と比較 可能なRefer数を算出
                            If intReferLevelMax < intLevelTem Then intReferLevelMax = intLevelTem
                        End If
                        objCustomUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = Convert.ToString(intReferLevelMax)

                    End If
                End If
            Next
        End Sub

        ''' <summary>
        ''' 数値が入っているかのチェック.
        ''' </summary>
        ''' <param name="sCheck"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
            ' Unqualified IsNumeric calls in this class resolve to this member, not to the
            ' Microsoft.VisualBasic function. Nothing and "" return False, and TryParse uses the
            ' current culture.
            Dim dResult As Double = 0
            Return Double.TryParse(sCheck, dResult)
        End Function

    End Class

End Namespace
