' Validates the four application key slots, each pairing KeyN with ApplicationIdN. Three
' independent rule sets run over all slots in turn. An OpenapiAppliAndIws key needs a non-blank
' application ID, a VoiceGuidance key is rejected when voice guidance is off, and
' OpenapiAppliAndIws or OpenApiApplication keys are rejected when there is no OpenAPI application.
' Because the rules are separate Ifs, one slot can be reported more than once. Errors collect in
' the shared Validater.ErrorLists, which is cleared at the start, and the result is True only when
' it stays empty.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant

''' <summary>
''' 入力チェッククラス
''' </summary>
''' <remarks></remarks>
Namespace Define.Valid.DevicePermanentSetting
    Public Class AppKey
        Inherits Check.CommonCheck

        ''' <summary>
        ''' 入力チェック
        ''' </summary>
        ''' <param name="objCheckObject">チェック値</param>
        ''' <param name="IsVoiceGuidance">ボイスガイドON/OFF</param>
        ''' <remarks>入力項目チェックを行う</remarks>
        Public Shared Function Valids(ByVal objCheckObject As CApplicationKey, ByVal IsVoiceGuidance As Boolean, ByVal IsOpenApiAppli As Boolean) As Boolean

            'エラー項目クリア
            Validater.ErrorLists.Clear()

            'アイコン登録の場合
            If objCheckObject.Key1.Equals("OpenapiAppliAndIws") Then

                'アイコン
                If objCheckObject.ApplicationId1 Is Nothing Then
                    ' Key1 to Key4 must not be Nothing, since Equals is called on them as
                    ' instances. A Nothing ApplicationId1 is tested before Trim so that Trim is
                    ' only reached on a real string, and both cases record ApplicationKey_1.
                    setErrorItem(Fixed.APPKEY.ApplicationKey_1)

                    'IWSキー
                ElseIf objCheckObject.ApplicationId1.Trim.Length = 0 Then
                    setErrorItem(Fixed.APPKEY.ApplicationKey_1)
                End If

            End If

            'アイコン登録の場合
            If objCheckObject.Key2.Equals("OpenapiAppliAndIws") Then

                'アイコン
                If objCheckObject.ApplicationId2 Is Nothing Then
                    setErrorItem(Fixed.APPKEY.ApplicationKey_2)

                    'IWSキー
                ElseIf objCheckObject.ApplicationId2.Trim.Length = 0 Then
                    setErrorItem(Fixed.APPKEY.ApplicationKey_2)
                End If

            End If

            'アイコン登録の場合
            If objCheckObject.Key3.Equals("OpenapiAppliAndIws") Then

                'アイコン
                If objCheckObject.ApplicationId3 Is Nothing Then
                    setErrorItem(Fixed.APPKEY.ApplicationKey_3)

                    'IWSキー
                ElseIf objCheckObject.ApplicationId3.Trim.Length = 0 Then
                    setErrorItem(Fixed.APPKEY.ApplicationKey_3)
                End If

            End If

            'アイコン登録の場合
            If objCheckObject.Key4.Equals("OpenapiAppliAndIws") Then

                'アイコン
                If objCheckObject.ApplicationId4 Is Nothing Then
                    setErrorItem(Fixed.APPKEY.ApplicationKey_4)

                    'IWSキー
                ElseIf objCheckObject.ApplicationId4.Trim.Length = 0 Then
                    setErrorItem(Fixed.APPKEY.ApplicationKey_4)
                End If

            End If
            'OpenApi有り、ボイスガイドOFFで非表示アプリ登録する場合、エラー
            If IsVoiceGuidance = False And objCheckObject.Key1.Equals("VoiceGuidance") Then

                ' With voice guidance off, a slot holding VoiceGuidance is invalid. The operator
                ' is And, not AndAlso, so Key1.Equals is evaluated even when the flag is True.
                setErrorItem(Fixed.APPKEY.ApplicationKey_1)

            End If
            If IsVoiceGuidance = False And objCheckObject.Key2.Equals("VoiceGuidance") Then

                setErrorItem(Fixed.APPKEY.ApplicationKey_2)

            End If
            If IsVoiceGuidance = False And objCheckObject.Key3.Equals("VoiceGuidance") Then

                setErrorItem(Fixed.APPKEY.ApplicationKey_3)

            End If
            If IsVoiceGuidance = False And objCheckObject.Key4.Equals("VoiceGuidance") Then

                setErrorItem(Fixed.APPKEY.ApplicationKey_4)

            End If
            'OpenApiなしで非表示アプリを登録する場合、エラー
            If IsOpenApiAppli = False And objCheckObject.Key1.Equals("OpenapiAppliAndIws") Then

                ' Without an OpenAPI application, OpenapiAppliAndIws is rejected again under the
                ' same item key. For example, Key1 = OpenapiAppliAndIws with a blank
                ' ApplicationId1 and IsOpenApiAppli False adds ApplicationKey_1 twice: once from
                ' the ID check above and once here.
                setErrorItem(Fixed.APPKEY.ApplicationKey_1)

            End If
            If IsOpenApiAppli = False And objCheckObject.Key2.Equals("OpenapiAppliAndIws") Then

                setErrorItem(Fixed.APPKEY.ApplicationKey_2)

            End If
            If IsOpenApiAppli = False And objCheckObject.Key3.Equals("OpenapiAppliAndIws") Then

                setErrorItem(Fixed.APPKEY.ApplicationKey_3)

            End If
            If IsOpenApiAppli = False And objCheckObject.Key4.Equals("OpenapiAppliAndIws") Then

                setErrorItem(Fixed.APPKEY.ApplicationKey_4)

            End If

            If IsOpenApiAppli = False And objCheckObject.Key1.Equals("OpenApiApplication") Then

                ' OpenApiApplication keys need no application ID, but they too are rejected when
                ' IsOpenApiAppli is False.
                setErrorItem(Fixed.APPKEY.ApplicationKey_1)

            End If
            If IsOpenApiAppli = False And objCheckObject.Key2.Equals("OpenApiApplication") Then

                setErrorItem(Fixed.APPKEY.ApplicationKey_2)

            End If
            If IsOpenApiAppli = False And objCheckObject.Key3.Equals("OpenApiApplication") Then

                setErrorItem(Fixed.APPKEY.ApplicationKey_3)

            End If
            If IsOpenApiAppli = False And objCheckObject.Key4.Equals("OpenApiApplication") Then

                setErrorItem(Fixed.APPKEY.ApplicationKey_4)

            End If
            ' The result depends only on whether any slot rule fired; the entries themselves stay
            ' in ErrorLists for the caller to read.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
