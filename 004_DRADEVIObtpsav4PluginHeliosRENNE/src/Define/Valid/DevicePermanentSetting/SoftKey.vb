' Validates the five soft key slots of a device's permanent settings against feature availability
' and returns whether all pass. Valids clears the error list shared with the other CommonCheck
' validators. When the list has entries, it runs three rounds over slots 0 to 4. An
' OpenapiAppliAndIws key needs a non-blank ApplicationId. A VoiceGuidance key is rejected when
' voice guidance is off. Either Open API key is rejected when the Open API flag is off. Each
' failure records that slot's SOFTKEY constant through setErrorItem, and the result is True only
' when nothing was recorded.
Namespace Define.Valid.DevicePermanentSetting
    Public Class SoftKey
        Inherits Define.Valid.Check.CommonCheck

        ''' <summary>
        ''' 検査処理
        ''' </summary>
        ''' <param name="objCheckObject">検査対象データ(CSoftKeySettingオブジェクト)</param>
        ''' <param name="IsVoiceGuidance">ボイスガイド機能フラグ</param>
        ''' <param name="IsOpenApiAppli">OpenApiアプリケーション表示フラグ</param>
        ''' <returns>検査結果(True:成功,False:失敗)</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting, ByVal IsVoiceGuidance As Boolean, ByVal IsOpenApiAppli As Boolean, ByVal PanelSize As Double) As Boolean

            ' The list is shared, so clearing it first drops errors left by any earlier validator
            ' call and makes the result reflect this call alone.
            ErrorLists.Clear()

            '配列数が0(データが存在しない場合)はValid不要
            If objCheckObject.SoftkeyList.Count > 0 Then
                ' Once the list is non-empty, indexes 0 through 4 are read directly, so it must
                ' hold at least five entries, each with a non-null Key. Index 0 to 4 map in order
                ' to SoftKey_1 through SoftKey_5.
                If objCheckObject.SoftkeyList(0).Key.Equals("OpenapiAppliAndIws") Then
                    ' The Nothing test comes first because Trim on a null ApplicationId would
                    ' throw. A whitespace-only value such as two spaces trims to length 0 and is
                    ' rejected just like a missing one.
                    If objCheckObject.SoftkeyList(0).ApplicationId Is Nothing Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_1)
                    ElseIf objCheckObject.SoftkeyList(0).ApplicationId.Trim.Length = 0 Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_1)
                    End If
                End If
                If objCheckObject.SoftkeyList(1).Key.Equals("OpenapiAppliAndIws") Then
                    If objCheckObject.SoftkeyList(1).ApplicationId Is Nothing Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_2)
                    ElseIf objCheckObject.SoftkeyList(1).ApplicationId.Trim.Length = 0 Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_2)
                    End If
                End If
                If objCheckObject.SoftkeyList(2).Key.Equals("OpenapiAppliAndIws") Then
                    If objCheckObject.SoftkeyList(2).ApplicationId Is Nothing Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_3)
                    ElseIf objCheckObject.SoftkeyList(2).ApplicationId.Trim.Length = 0 Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_3)
                    End If
                End If
                If objCheckObject.SoftkeyList(3).Key.Equals("OpenapiAppliAndIws") Then
                    If objCheckObject.SoftkeyList(3).ApplicationId Is Nothing Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_4)
                    ElseIf objCheckObject.SoftkeyList(3).ApplicationId.Trim.Length = 0 Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_4)
                    End If
                End If
                If objCheckObject.SoftkeyList(4).Key.Equals("OpenapiAppliAndIws") Then
                    If objCheckObject.SoftkeyList(4).ApplicationId Is Nothing Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_5)
                    ElseIf objCheckObject.SoftkeyList(4).ApplicationId.Trim.Length = 0 Then
                        setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_5)
                    End If
                End If

                ' When voice guidance is off, any slot whose key is exactly VoiceGuidance is an
                ' error; when it is on, this round records nothing.
                If Not IsVoiceGuidance And objCheckObject.SoftkeyList(0).Key.Equals("VoiceGuidance") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_1)
                End If
                If Not IsVoiceGuidance And objCheckObject.SoftkeyList(1).Key.Equals("VoiceGuidance") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_2)
                End If
                If Not IsVoiceGuidance And objCheckObject.SoftkeyList(2).Key.Equals("VoiceGuidance") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_3)
                End If
                If Not IsVoiceGuidance And objCheckObject.SoftkeyList(3).Key.Equals("VoiceGuidance") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_4)
                End If
                If Not IsVoiceGuidance And objCheckObject.SoftkeyList(4).Key.Equals("VoiceGuidance") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_5)
                End If

                ' With the Open API flag off, an OpenapiAppliAndIws slot can be recorded twice.
                ' For example, slot 0 with a blank ApplicationId gets SoftKey_1 from the first
                ' round and again here.
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(0).Key.Equals("OpenapiAppliAndIws") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_1)
                End If
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(1).Key.Equals("OpenapiAppliAndIws") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_2)
                End If
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(2).Key.Equals("OpenapiAppliAndIws") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_3)
                End If
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(3).Key.Equals("OpenapiAppliAndIws") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_4)
                End If
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(4).Key.Equals("OpenapiAppliAndIws") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_5)
                End If
                ' OpenApiApplication is a second key gated by the same flag. It has no
                ' ApplicationId check, so only the flag decides whether it fails.
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(0).Key.Equals("OpenApiApplication") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_1)
                End If
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(1).Key.Equals("OpenApiApplication") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_2)
                End If
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(2).Key.Equals("OpenApiApplication") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_3)
                End If
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(3).Key.Equals("OpenApiApplication") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_4)
                End If
                If Not IsOpenApiAppli And objCheckObject.SoftkeyList(4).Key.Equals("OpenApiApplication") Then
                    setErrorItem(Define.Constant.Fixed.SOFTKEY.SoftKey_5)
                End If
            End If

            ' An empty list skips every check and returns True, as does a list whose five slots
            ' raise no errors.
            If ErrorLists.Count > 0 Then
                Return False
            Else
                Return True
            End If
        End Function

    End Class

End Namespace
