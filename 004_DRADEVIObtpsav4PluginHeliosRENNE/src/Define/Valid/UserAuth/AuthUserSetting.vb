' Validates a device user-authentication user record one field at a time against a definition
' object of allowed values, and stops at the first field that fails. Each check passes a value and
' its matching definition entry to chkDefineItem. On a failure the method stores which field
' failed in ErrorItem_AUTH_USER_SETTING and returns False, so callers should read that member only
' after a False result. The order of the checks decides which field is reported when several are
' bad. Beyond chkDefineItem, the code rejects reserved user names and checks each print-count
' limit only when its on/off flag is "true".
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

Namespace Define.Valid.UserAuth

    ''' <summary>
    ''' The class declares no fields of its own. Valid is Shared, so it is called without an
    ''' instance and reports only through its Boolean result and the error members it assigns.
    ''' </summary>
    Public Class AuthUserSetting
        Inherits CommonCheck

        ''' <summary>
        ''' チェック処理
        ''' </summary>
        ''' <param name="objCheckObject">検証対象</param>
        ''' <param name="objDefObject">使用条件</param>
        Public Shared Function Valid(ByVal objCheckObject As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, _
                                     ByVal objDefObject As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.CAuthUserSetting _
                                     ) As Boolean

            'PURPOSE_TYPE
            Dim pt As PURPOSE_TYPE = objCheckObject.EmpowermentAuthority.AdminEx.DetailMode

            '内部カウンタ
            Dim c As Integer

            '認証No
            If chkDefineItem(objCheckObject.AuthNo, objDefObject.AuthNo) = False Then
                ' Every block below follows this pattern: it records the enum value that names the
                ' failed field before returning, so the caller can point at that exact field.
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.AuthNo
                ' Returning at once means later fields are never examined. A record with both a
                ' bad AuthNo and a bad Password reports only AuthNo.
                Return False
            End If
            'ユーザータイプ
            If chkDefineItem(objCheckObject.UserType, objDefObject.UserType) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.UserType
                Return False
            End If
            'ユーザー名
            If chkDefineItem(objCheckObject.UserName, objDefObject.UserName) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.UserName
                Return False
            End If

            'ステータスエラーチェック
            If objCheckObject.UserName <> "" Then
                ' The reserved-name check runs only after UserName has passed its definition
                ' check, and only for a non-empty name. ToUpper makes the match case-insensitive,
                ' so "Admin" becomes "ADMIN" and is rejected.
                Select Case objCheckObject.UserName.ToUpper
                    Case "PUBLIC", "BOXADMIN", "ADMIN"
                        ' This failure, unlike the others, also sets ErrorStatus to
                        ' USER_NAME_WORD. The caller can then tell a reserved word from a value
                        ' that failed chkDefineItem, while the item still points at UserName.
                        ErrorStatus = ERR_STATUS.USER_NAME_WORD
                        ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.UserName
                        Return False
                End Select
            End If

            'パスワード
            If chkDefineItem(objCheckObject.Password, objDefObject.Password) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.Password
                Return False
            End If
            'PIN Code
            If chkDefineItem(objCheckObject.PINCode, objDefObject.PINCode) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.PINCode
                Return False
            End If
            '利用者識別番号
            If chkDefineItem(objCheckObject.Address, objDefObject.Address) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.Address
                Return False
            End If
            '部署名
            If chkDefineItem(objCheckObject.TrackName, objDefObject.TrackName) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.TrackName
                Return False
            End If

            '機能利用可否：プリント
            If chkDefineItem(objCheckObject.FunctionLimit.EnablePrint, objDefObject.FunctionLimit.EnablePrint) = False Then
                ' The function-limit flags are each checked on their own against separate
                ' definition entries. When several flags fail, the first in this order (print,
                ' scan, print send, copy, fax send, box, USB) is the one reported.
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnablePrint
                Return False
            End If
            '機能利用可否：スキャン
            If chkDefineItem(objCheckObject.FunctionLimit.EnableScan, objDefObject.FunctionLimit.EnableScan) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableScan
                Return False
            End If
            '機能利用可否：プリント送信
            If chkDefineItem(objCheckObject.FunctionLimit.EnablePrintSend, objDefObject.FunctionLimit.EnablePrintSend) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnablePrintSend
                Return False
            End If
            '機能利用可否：コピー
            If chkDefineItem(objCheckObject.FunctionLimit.EnableCopy, objDefObject.FunctionLimit.EnableCopy) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableCopy
                Return False
            End If
            '機能利用可否：FAX送信
            If chkDefineItem(objCheckObject.FunctionLimit.EnableFaxSend, objDefObject.FunctionLimit.EnableFaxSend) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableFaxSend
                Return False
            End If
            '機能利用可否：ボックス操作
            If chkDefineItem(objCheckObject.FunctionLimit.EnableBox, objDefObject.FunctionLimit.EnableBox) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableBox
                Return False
            End If
            '機能利用可否：USB保存
            If chkDefineItem(objCheckObject.FunctionLimit.EnableScanToUsb, objDefObject.FunctionLimit.EnableScanToUsb) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableScanToUsb
                Return False
            End If
            'ボックス設定数制限:制限の有無
            If chkDefineItem(objCheckObject.BoxNumberLimit.LimitOn, objDefObject.BoxNumberLimit.LimitOn) = False Then
                ' The box-count Limit below is checked whatever LimitOn holds, unlike the
                ' print-count limits further down, which depend on their flag.
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BoxNumberLimit_LimitOn
                Return False
            End If
            'ボックス設定数制限:制限数
            If chkDefineItem(objCheckObject.BoxNumberLimit.Limit, objDefObject.BoxNumberLimit.Limit) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BoxNumberLimit_Limit
                Return False
            End If

            'トータルプリント枚数制限:制限の有無
            If chkDefineItem(objCheckObject.TotalPrint.LimitOn, objDefObject.TotalPrint.LimitOn) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.TotalPrint_LimitOn
                Return False
            End If
            'トータルプリント枚数制限:制限数
            If objCheckObject.TotalPrint.LimitOn.ToUpper = "true".ToUpper Then
                ' Limit is checked only when LimitOn equals "true" ignoring case. "True" becomes
                ' "TRUE" and matches, so Limit is validated; "false" or any other text skips it,
                ' and the record can pass with any Limit. LimitOn itself was validated just above,
                ' so this comparison only sees a value the definition accepted.
                If chkDefineItem(objCheckObject.TotalPrint.Limit, objDefObject.TotalPrint.Limit) = False Then
                    ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.TotalPrint_Limit
                    Return False
                End If
            End If

            'カラープリント枚数制限:制限の有無
            If chkDefineItem(objCheckObject.ColorPrint.LimitOn, objDefObject.ColorPrint.LimitOn) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ColorPrint_LimitOn
                Return False
            End If
            'カラープリント枚数制限:制限数
            If objCheckObject.ColorPrint.LimitOn.ToUpper = "true".ToUpper Then
                ' The same gating as the total-print limit: ColorPrint.Limit is validated only
                ' when ColorPrint.LimitOn reads "true" in any letter case.
                If chkDefineItem(objCheckObject.ColorPrint.Limit, objDefObject.ColorPrint.Limit) = False Then
                    ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ColorPrint_Limit
                    Return False
                End If
            End If
            'カラープリント枚数制限:枚数上限値
            If chkDefineItem(objCheckObject.ColorPrint.Print, objDefObject.ColorPrint.Print) = False Then
                ' The colour print upper value is checked even when LimitOn is not "true", so it
                ' must satisfy its definition in every record.
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ColorPrint_Print
                Return False
            End If

            'モノクロプリント枚数制限:制限の有無
            If chkDefineItem(objCheckObject.BwPrint.LimitOn, objDefObject.BwPrint.LimitOn) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BwPrint_LimitOn
                Return False
            End If
            'モノクロプリント枚数制限:制限数
            If objCheckObject.BwPrint.LimitOn.ToUpper = "true".ToUpper Then
                ' Monochrome Limit uses the same "true" gating as total and colour print, while
                ' BwPrint.Print below is checked unconditionally.
                If chkDefineItem(objCheckObject.BwPrint.Limit, objDefObject.BwPrint.Limit) = False Then
                    ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BwPrint_Limit
                    Return False
                End If
            End If
            'モノクロプリント枚数制限:枚数上限値
            If chkDefineItem(objCheckObject.BwPrint.Print, objDefObject.BwPrint.Print) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BwPrint_Print
                Return False
            End If

            'カラー送信枚数制限:枚数上限値
            If chkDefineItem(objCheckObject.ColorSend.Send, objDefObject.ColorSend.Send) = False Then
                ' Only the Send value is checked for colour sending; there is no on/off flag for
                ' it here.
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ColorSend_Send
                Return False
            End If

            '参照権限：設定変更参照レベルON/OFF
            If chkDefineItem(objCheckObject.ReferLicence.ReferLevelSetting.EnableReferLevel, objDefObject.ReferLicence.ReferLevelSetting.EnableReferLevel) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferLevelSetting_EnableReferLevel
                Return False
            End If
            '参照権限：設定変更参照レベル
            If chkDefineItem(objCheckObject.ReferLicence.ReferLevelSetting.ReferLevel, objDefObject.ReferLicence.ReferLevelSetting.ReferLevel) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferLevelSetting_ReferLevel
                Return False
            End If
            '参照権限：暗証番号制限カウンターON/OFF
            If chkDefineItem(objCheckObject.ReferLicence.ReferGroupSetting.EnableReferGroup, objDefObject.ReferLicence.ReferGroupSetting.EnableReferGroup) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferGroupSetting_EnableReferGroup
                Return False
            End If
            '参照権限：暗証番号制限カウンター
            For c = 0 To objCheckObject.ReferLicence.ReferGroupSetting.ReferGroupList.Count - 1
                '参照権限：暗証番号制限カウンター番号
                If chkDefineItem(objCheckObject.ReferLicence.ReferGroupSetting.ReferGroupList.Item(c).ReferGroupNo, objDefObject.ReferLicence.ReferGroupSetting.ReferGroupList.ReferLicenceGroup.ReferGroupNo) = False Then
                    ' Each list entry is checked against the single ReferLicenceGroup template in
                    ' the definition, so all entries share the same rules. An empty list runs no
                    ' iterations and passes. A failure names the field but not the index: with
                    ' three entries and a bad ReferGroupNo at index 1, the method returns False
                    ' and index 2 is never checked.
                    ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferGroupSetting_ReferGroupList_ReferLicenceGroup_ReferGroupNo
                    Return False
                End If
                '参照権限：暗証番号制限カウンターON/OFF
                If chkDefineItem(objCheckObject.ReferLicence.ReferGroupSetting.ReferGroupList.Item(c).Enable, objDefObject.ReferLicence.ReferGroupSetting.ReferGroupList.ReferLicenceGroup.Enable) = False Then
                    ' An entry's Enable flag is checked only after its ReferGroupNo has passed, so
                    ' an entry bad in both is reported under ReferGroupNo.
                    ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferGroupSetting_ReferGroupList_ReferLicenceGroup_Enable
                    Return False
                End If
            Next

            '権限委譲：機器管理者権限
            If chkDefineItem(objCheckObject.EmpowermentAuthority.Admin, objDefObject.EmpowermentAuthority.Admin) = False Then
                ' The delegated-authority checks start only after every reference-rights entry has
                ' passed.
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.EmpowermentAuthority_Admin
                Return False
            End If
            '権限委譲：本体ボックス管理者権限
            If chkDefineItem(objCheckObject.EmpowermentAuthority.BoxAdmin, objDefObject.EmpowermentAuthority.BoxAdmin) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.EmpowermentAuthority_BoxAdmin
                Return False
            End If

            '権限委譲：詳細権限：ユーザー種別
            If chkDefineItem(objCheckObject.EmpowermentAuthority.AdminEx.AdminType, objDefObject.EmpowermentAuthority.AdminEx.AdminType) = False Then
                ' AdminType is checked before the three detail-mode flags below, so a bad admin
                ' type is reported ahead of any detail-mode problem.
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.EmpowermentAuthority_AdminEx_AdminType
                Return False
            End If

            '権限委譲：詳細権限：詳細権限：本体機能管理者
            If chkDefineItem(objCheckObject.EmpowermentAuthority.AdminEx.DetailMode.Security, objDefObject.EmpowermentAuthority.AdminEx.DetailMode.Security) = False Then
                ' The Security, Network and Authentication detail-mode flags follow, each compared
                ' with its own definition entry and reported under its own item.
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.EmpowermentAuthority_AdminEx_DetailMode_Security
                Return False
            End If

            '権限委譲：詳細権限：詳細権限：ネットワーク管理者
            If chkDefineItem(objCheckObject.EmpowermentAuthority.AdminEx.DetailMode.Network, objDefObject.EmpowermentAuthority.AdminEx.DetailMode.Network) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.EmpowermentAuthority_AdminEx_DetailMode_Network
                Return False
            End If

            '権限委譲：詳細権限：詳細権限：ユーザー認証管理者
            If chkDefineItem(objCheckObject.EmpowermentAuthority.AdminEx.DetailMode.Authentication, objDefObject.EmpowermentAuthority.AdminEx.DetailMode.Authentication) = False Then
                ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.EmpowermentAuthority_AdminEx_DetailMode_Authentication
                Return False
            End If

            ' True is returned only when every check above has passed. On success this method
            ' assigns no error member, so values left by an earlier failing call remain unchanged.
            Return True
        End Function

    End Class

End Namespace
