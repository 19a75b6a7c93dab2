' Checks a tracking user's settings against their definition, and the login items it checks depend
' on the TrackType in the authentication setting's TrackMode. In "Password" mode the password is
' made mandatory and TrackInfo is checked. In every other mode the name is made mandatory,
' reserved names are rejected, and the password is checked with its normal rule. The print, send
' and box limits are then checked in a fixed order. The first failure sets ErrorItem_TRACK_SETTING
' and returns False.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Namespace Define.Valid.UserAuth
    ''' <summary>
    ''' 追跡ユーザー機能設定の内容をチェックする
    ''' </summary>
    Public Class TrackSetting
        Inherits CommonCheck

        ''' <summary>
        ''' <para>機能		：   CTrackSettingチェックメソッド</para>
        ''' <para>説明		：   チェック対象の各項目を定義情報と照合する。</para>
        ''' </summary>
        ''' <param name="objAuthSetting">認証設定</param>
        ''' <param name="objCheckObject">チェック対象</param>
        ''' <param name="objDefObject">定義情報</param>
        ''' <returns>チェック結果</returns>
        Public Shared Function Valid(ByVal objAuthSetting As CAuthSetting, ByVal objCheckObject As CTrackSetting, _
                                     ByVal objDefObject As Objects.Auth.CTrackSetting) As Boolean

            ' TrackID is checked before the mode-dependent items, whatever the mode is.
            If chkDefineItem(objCheckObject.TrackID, objDefObject.TrackID) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TrackID
                Return False
            End If

            ' Necessary holds the definition's own mandatory flag, so the temporary override below
            ' can be undone.
            Dim Necessary As Boolean
            ' Only the exact value "Password" selects this branch; any other TrackType value goes
            ' to the name-based branch.
            If objAuthSetting.TrackMode.TrackType = "Password" Then

                '追跡ユーザーパスワードが空の場合必須チェックをかける
                Necessary = objDefObject.TrackPassword.Necessary
                ' The definition object itself is changed here. The original flag is written back
                ' on both the failure path and the success path, so the object leaves this method
                ' with the Necessary value it came in with.
                objDefObject.TrackPassword.Necessary = True
                If chkDefineItem(objCheckObject.TrackPassword, objDefObject.TrackPassword) = False Then
                    objDefObject.TrackPassword.Necessary = Necessary
                    ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TrackPassword
                    Return False
                End If
                objDefObject.TrackPassword.Necessary = Necessary

                ' TrackInfo is checked only in Password mode; the name branch never checks it.
                If chkDefineItem(objCheckObject.TrackInfo, objDefObject.TrackInfo) = False Then
                    ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TrackInfo
                    Return False
                End If

            Else
                '追跡ユーザー名が空の場合必須チェックをかける
                Necessary = objDefObject.TrackName.Necessary
                ' The same save, force and restore pattern applies here, but to TrackName, so a
                ' name is required in this mode whatever the definition says.
                objDefObject.TrackName.Necessary = True
                If chkDefineItem(objCheckObject.TrackName, objDefObject.TrackName) = False Then
                    objDefObject.TrackName.Necessary = Necessary
                    ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TrackName
                    Return False
                End If
                objDefObject.TrackName.Necessary = Necessary
                '追跡ユーザー名に予約語が使用されていないか？
                If objCheckObject.TrackName <> "" Then
                    Select Case objCheckObject.TrackName.ToUpper
                        Case "PUBLIC", "BOXADMIN", "ADMIN"
                            ErrorStatus = Constant.Fixed.ERR_STATUS.TRACK_NAME_WORD
                            ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TrackName
                            Return False
                    End Select
                End If

                ' In name mode the password is checked with the definition's own Necessary flag,
                ' which has already been restored above.
                If chkDefineItem(objCheckObject.TrackPassword, objDefObject.TrackPassword) = False Then
                    ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TrackPassword
                    Return False
                End If
            End If

            '合計印刷枚数
            If chkDefineItem(objCheckObject.TotalPrint.LimitOn, objDefObject.TotalPrint.LimitOn) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TotalPrint_LimitOn
                Return False
            End If
            ' The limit value is checked only when LimitOn equals "true" without regard to case,
            ' and only after LimitOn has passed its own check. With limiting off, any Limit value
            ' is accepted.
            If objCheckObject.TotalPrint.LimitOn.ToUpper = "true".ToUpper AndAlso chkDefineItem(objCheckObject.TotalPrint.Limit, objDefObject.TotalPrint.Limit) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.TotalPrint_Limit
                Return False
            End If

            'カラー印刷枚数
            If chkDefineItem(objCheckObject.ColorPrint.LimitOn, objDefObject.ColorPrint.LimitOn) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.ColorPrint_LimitOn
                Return False
            End If
            ' Color printing uses the same rule: Limit matters only when LimitOn is "true".
            If objCheckObject.ColorPrint.LimitOn.ToUpper = "true".ToUpper AndAlso chkDefineItem(objCheckObject.ColorPrint.Limit, objDefObject.ColorPrint.Limit) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.ColorPrint_Limit
                Return False
            End If

            ' The Print item is checked whether or not a limit is on.
            If chkDefineItem(objCheckObject.ColorPrint.Print, objDefObject.ColorPrint.Print) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.ColorPrint_Print
                Return False
            End If

            'モノクロ印刷枚数
            If chkDefineItem(objCheckObject.BwPrint.LimitOn, objDefObject.BwPrint.LimitOn) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.BwPrint_LimitOn
                Return False
            End If
            ' Monochrome printing follows the same LimitOn-then-Limit rule as color.
            If objCheckObject.BwPrint.LimitOn.ToUpper = "true".ToUpper AndAlso chkDefineItem(objCheckObject.BwPrint.Limit, objDefObject.BwPrint.Limit) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.BwPrint_Limit
                Return False
            End If

            ' As with color, Print is checked independently of the limit switch.
            If chkDefineItem(objCheckObject.BwPrint.Print, objDefObject.BwPrint.Print) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.BwPrint_Print
                Return False
            End If

            'カラー送信枚数
            If chkDefineItem(objCheckObject.ColorSend.Send, objDefObject.ColorSend.Send) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.ColorSend_Send
                Return False
            End If

            'ボックス保存可能数
            If chkDefineItem(objCheckObject.BoxNumberLimit.LimitOn, objDefObject.BoxNumberLimit.LimitOn) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.BoxNumberLimit_LimitOn
                Return False
            End If
            ' Unlike the print limits, the box Limit is checked even when BoxNumberLimit.LimitOn
            ' is not "true".
            If chkDefineItem(objCheckObject.BoxNumberLimit.Limit, objDefObject.BoxNumberLimit.Limit) = False Then
                ErrorItem_TRACK_SETTING = Constant.Fixed.TRACK_SETTING.BoxNumberLimit_Limit
                Return False
            End If

            ' Reached only when the login items for the current mode and all of the limit items
            ' have passed.
            Return True

        End Function

    End Class
End Namespace
