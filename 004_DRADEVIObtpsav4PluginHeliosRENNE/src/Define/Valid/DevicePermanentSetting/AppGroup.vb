' Validates an OpenAPI application group. The group name must be present and within the length
' limit, and an icon must be supplied when icon registration is on. Errors go to the shared
' Validater.ErrorLists, which is cleared at the start of each call, and Valids returns True only
' when the list stays empty.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant

''' <summary>
''' 入力チェッククラス
''' </summary>
''' <remarks></remarks>
Namespace Define.Valid.DevicePermanentSetting
    Public Class AppGroup
        Inherits Check.CommonCheck

        ''' <summary>
        ''' 入力チェック
        ''' </summary>
        ''' <param name="objCheckObject">チェック値</param>
        ''' <param name="IsVoiceGuidance">ボイスガイドON/OFF</param>
        ''' <param name="IsOpenApiAppli">OpenAPIアプリ有無</param>
        ''' <remarks>入力項目チェックを行う</remarks>
        Public Shared Function Valids(ByVal objCheckObject As COpenapiAppGroup, ByVal IsVoiceGuidance As Boolean, ByVal IsOpenApiAppli As Boolean) As Boolean

            'エラー項目クリア
            Validater.ErrorLists.Clear()

            'グループ名称
            If objCheckObject.GroupName Is Nothing OrElse objCheckObject.GroupName.Trim.Length = 0 Then
                ' A name that is Nothing or only whitespace counts as missing. The length check
                ' below is a separate If, so it still runs after this error.
                setErrorItem(Fixed.APPGROUP.GroupNameNecessary)
            End If

            '文字数チェック
            If Not Check.Checker.IsMaxLength(objCheckObject.GroupName, "16") Then
                '文字列上限チェック
                setErrorItem(Fixed.APPGROUP.GroupNameLength)
            End If


            ' The icon is required only when IsIconRegistration is set. Nothing and
            ' whitespace-only IconData record the same GroupIcon error; the Nothing branch comes
            ' first so that Trim is never called on Nothing.
            If objCheckObject.IsIconRegistration Then

                'アイコン
                If objCheckObject.IconData Is Nothing Then
                    setErrorItem(Fixed.APPGROUP.GroupIcon)
                ElseIf objCheckObject.IconData.Trim.Length = 0 Then
                    setErrorItem(Fixed.APPGROUP.GroupIcon)
                End If

            End If

            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
