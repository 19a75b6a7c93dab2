' Checks a mail-receive settings object against a definition object, field by field, using
' chkDefineItem and setErrorItem inherited from CommonCheck and the shared Validater state. The
' first Valids clears Validater.ErrorLists and runs every check without stopping early. It records
' a MAIL_RECEIVE item for each failure and returns False if the list ends non-empty. The second
' Valids checks one print-limit address and turns the Validater.ErrorStatus left by a failed check
' into a message key. Callers read Validater after the first overload, and its list is rebuilt on
' each call.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' Holds only shared functions and an empty constructor, so all results pass through Validater
    ''' and the ByRef message.
    ''' </summary>
    Public Class MailReceive

        Inherits CommonCheck

        ''' <summary>
        ''' メール受信複合項目チェック
        ''' </summary>
        ''' <param name="objCheckObject">チェック対象オブジェクト</param>
        ''' <returns>True：全てが成功時 False：一つでも失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(ByVal objCheckObject As CMailReceive,
                                      ByVal objDefObject As Objects.DeviceInfoDetail.CMailReceive) As Boolean

            'チェックエラー時、必ずクリアする
            Validater.ErrorLists.Clear()

            ' Each failing field adds its own item, and checking continues, so one call reports
            ' every bad field at once.
            If chkDefineItem(objCheckObject.Enable, objDefObject.Enable) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.Enable)
            End If

            'サーバーアドレス
            If chkDefineItem(objCheckObject.ServerAddress, objDefObject.ServerAddress) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.ServerAddress)
            Else
                ' The hyphen and underscore rule runs only after the definition check has passed
                ' and only for a non-empty address, so "-host" or "host_" fails while an empty
                ' address is left to chkDefineItem.
                If String.IsNullOrEmpty(objCheckObject.ServerAddress) = False Then
                    If _
                        objCheckObject.ServerAddress.StartsWith("-") OrElse objCheckObject.ServerAddress.StartsWith("_") _
                        OrElse objCheckObject.ServerAddress.EndsWith("-") OrElse objCheckObject.ServerAddress.EndsWith("_") Then

                        ' Sets the status to FormatPattern before recording, replacing whatever
                        ' status earlier checks left.
                        Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.FormatPattern
                        setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.ServerAddress)
                    End If
                End If
            End If

            'ポート番号
            If chkDefineItem(objCheckObject.PortNo, objDefObject.PortNo) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.PortNo)
            End If

            'ログイン名
            If chkDefineItem(objCheckObject.User, objDefObject.User) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.User)
            End If

            'パスワード
            If objCheckObject.IsPasswordEnable = True Then
                ' The password is checked only when IsPasswordEnable is True; otherwise any
                ' password value passes.
                If chkDefineItem(objCheckObject.Password, objDefObject.Password) = False Then
                    setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.Password)
                End If
            End If

            'タイムアウト
            If chkDefineItem(objCheckObject.TimeOut, objDefObject.TimeOut) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.TimeOut)
            End If

            'APOP
            If chkDefineItem(objCheckObject.Apop, objDefObject.Apop) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.Apop)
            End If

            '暗号化設定
            If chkDefineItem(objCheckObject.UserSslTsl, objDefObject.UserSslTsl) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.UserSslTsl)
            End If

            '有効期限
            If chkDefineItem(objCheckObject.VerificationStrength.ExpirationDate, objDefObject.VerificationStrength.ExpirationDate) = False Then
                ' VerificationStrength is read without a Nothing check on both objects, so a
                ' missing section throws instead of recording an error.
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.ExpirationDate)
            End If

            '共通名
            If chkDefineItem(objCheckObject.VerificationStrength.CN, objDefObject.VerificationStrength.CN) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.CN)
            End If

            '鍵拡張
            If chkDefineItem(objCheckObject.VerificationStrength.KeyDirections, objDefObject.VerificationStrength.KeyDirections) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.KeyDirections)
            End If

            '証明書チェーン
            If chkDefineItem(objCheckObject.VerificationStrength.Chain, objDefObject.VerificationStrength.Chain) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.Chain)
            End If

            '失効確認
            If chkDefineItem(objCheckObject.VerificationStrength.LapseConfirmation, objDefObject.VerificationStrength.LapseConfirmation) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.LapseConfirmation)
            End If

            'SSL/TLSポート番号
            If chkDefineItem(objCheckObject.SslTslPortNo, objDefObject.SslTslPortNo) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.SslTslPortNo)
            End If

            'MDN送信
            If chkDefineItem(objCheckObject.MdnResult, objDefObject.MdnResult) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.MdnResult)
            End If

            '自動受信
            If chkDefineItem(objCheckObject.AutoReceiveCheck.Enable, objDefObject.AutoReceiveCheck.Enable) = False Then
                ' AutoReceiveCheck is also dereferenced directly, so it must be set on both
                ' objects.
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.AutoReceiveCheck_Enable)
            End If

            'ポーリング間隔
            If chkDefineItem(objCheckObject.AutoReceiveCheck.PollingInterval, objDefObject.AutoReceiveCheck.PollingInterval) = False Then
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.AutoReceiveCheck_PollingInterval)
            End If

            '強制保存ボックス名
            If _
                objCheckObject.MailReceivePrint.CompulsionBox.IsEnable = True _
                And objCheckObject.MailReceivePrint.CompulsionBox.BoxDesignationNumber.Trim.Length = 0 _
                AndAlso chkDefineItem(objCheckObject.MailReceivePrint.CompulsionBox.BoxDesignationName, objDefObject.MailReceivePrint.CompulsionBox.BoxDesignationName) = False Then
                ' This is reached only when the box is enabled, no designation number is given and
                ' the box name fails its check. And does not short-circuit, so
                ' BoxDesignationNumber is trimmed even when the box is disabled and must not be
                ' Nothing.
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.MailReceivePrint_CompulsionBox)
            End If

            'バリデーション
            '以下の２つを条件に追加[2023年1月16日]
            If _
                objCheckObject.MailReceivePrint.CompulsionBox.IsEnable = True _
                And objCheckObject.MailReceivePrint.CompulsionBox.IsSmbEncryption = True AndAlso (objCheckObject.MailReceivePrint.CompulsionBox.Password.Equals("") Or objCheckObject.MailReceivePrint.CompulsionBox.Password.Equals(String.Empty)) Then
                ' With the box enabled and SMB encryption on, an empty password records the same
                ' item as the box-name check. The caller cannot tell the two apart, and the item
                ' can be added twice.
                setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.MailReceivePrint_CompulsionBox)
            End If

            '印刷可能アドレスリスト
            If objCheckObject.MailReceivePrint.MailReceivePrintLimit.PermissionAddressList IsNot Nothing Then
                ' Every address is checked against the one definition entry, and each bad address
                ' adds the same item again. With three bad addresses, the list gains three
                ' identical entries.
                For no = 0 To objCheckObject.MailReceivePrint.MailReceivePrintLimit.PermissionAddressList.Count - 1
                    If chkDefineItem(objCheckObject.MailReceivePrint.MailReceivePrintLimit.PermissionAddressList(no).Address, objDefObject.MailReceivePrint.PermissionAddressList.PermissionAddress.Address) = False Then
                        setErrorItem(Define.Constant.Fixed.MAIL_RECEIVE.MailReceivePrint_PermissionAddress)
                    End If
                Next
            End If

            ' The list was cleared at the start, so its count reflects only this call's checks.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True

        End Function

        ''' <summary>
        ''' メール受信印刷-登録可能アドレスリストチェック
        ''' </summary>
        ''' <param name="objCheckObject">チェック対象オブジェクト</param>
        ''' <param name="ErrorMessage">エラーメッセージ</param>
        ''' <returns>True：成功 False：失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(ByVal objCheckObject As CPrintLimit,
                                      ByVal objDefObject As Objects.DeviceInfoDetail.CMailReceive,
                                      ByRef ErrorMessage As String) As Boolean

            'リスト内の各値に対して共通チェックを行う
            'アドレス
            If chkDefineItem(objCheckObject.Address, objDefObject.MailReceivePrint.PermissionAddressList.PermissionAddress.Address) = False Then
                ' Only MaxLength and FormatPattern set a message key. Any other status leaves the
                ' caller's ErrorMessage as it was, though the function still returns False.
                Select Case Validater.ErrorStatus
                    Case Define.Constant.Fixed.ERR_STATUS.MaxLength
                        ErrorMessage = "ValidateError_OverLength"

                    Case Define.Constant.Fixed.ERR_STATUS.FormatPattern
                        ErrorMessage = "ValidateError_Unavailable"

                End Select

                Return False
            End If

            ' This overload neither clears nor adds to Validater.ErrorLists, so it leaves the list
            ' from an earlier full check untouched.
            Return True

        End Function

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()

        End Sub

    End Class
End Namespace
