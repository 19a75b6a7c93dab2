' Routes each S/MIME admin-setting kind, a CConst.TypeAdminSetting value, to the matching child
' control of an MfpSmimeSetting panel. Generic admin-setting code can then read stored keys,
' display text, controls, visibility and defaults through one set of shared entry points. Each
' public method that takes the panel as a plain Control casts it with GetControlType and then
' branches with a Select Case over the same nine setting kinds. GetDefaultData reads from the
' device's original setting object instead of the panel. Its only exception is the
' certificate-check case, which needs the panel to combine four flags into one value. InitControl
' builds every child control in one call, taking validation definitions from GetDefineItem.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
''' <summary>
''' Has no fields and every member is Shared, so no instance is ever needed and calls share no
''' state.
''' </summary>
Public Class CSmimeSetting

    ''' <summary>
    ''' CType throws InvalidCastException when the control is not an MfpSmimeSetting or a type
    ''' derived from it. Nothing casts to Nothing, so a null control fails later, at the first
    ''' member access in the caller.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpSmimeSetting
        Return CType(objControl, MfpSmimeSetting)
    End Function

    ''' <summary>表示用データ（キー）取得処理</summary>
    ''' <param name="objControl">取得対象のコントロール</param>
    ''' <param name="enmType">対象のコントロール区分</param>
    ''' <returns>表示用データ(キー)</returns>
    ''' <remarks>表示用データ(キー)を取得する</remarks>
    Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Starts as an empty string, so a kind that matches none of the nine cases returns ""
        ' rather than Nothing.
        Dim strRet As String = ""

        ' The cast happens before the Select. Passing the wrong control therefore throws even when
        ' enmType matches no case.
        Dim objMfpSmimeSetting As MfpSmimeSetting = GetControlType(objControl)
        ' Each case asks the child control for its stored value through GetValue. GetDisplayValue
        ' uses GetText on the same controls to return the shown text instead.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSmimeCondition
                'S/MIME設定
                strRet = objMfpSmimeSetting.ctlSmimeCondition.GetValue()
            Case CConst.TypeAdminSetting.ctlSmimeEnable
                'S/MIME機能
                strRet = objMfpSmimeSetting.ctlSmimeEnable.GetValue()
            Case CConst.TypeAdminSetting.ctlSmimeSignature
                '認証局の署名
                strRet = objMfpSmimeSetting.ctlSmimeSignature.GetValue()
            Case CConst.TypeAdminSetting.ctlSmimeSignatureMethod
                '署名方式
                strRet = objMfpSmimeSetting.ctlSmimeSignatureMethod.GetValue()
            Case CConst.TypeAdminSetting.ctlSmimeEncryption
                '暗号アルゴリズム
                strRet = objMfpSmimeSetting.ctlSmimeEncryption.GetValue()
            Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                '信頼されていない受信メール
                strRet = objMfpSmimeSetting.ctlSmimeUntrustedMail.GetValue()
            Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                '証明書の自動取得
                strRet = objMfpSmimeSetting.ctlSmimeAutomaticObtain.GetValue()
            Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                '受信メール情報の印刷
                strRet = objMfpSmimeSetting.ctlSmimePrintInfomation.GetValue()
            Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                '証明書の検証強度
                strRet = objMfpSmimeSetting.ctlSmimeCheckCertificate.GetValue()
        End Select

        ' Assigning to the function name sets the return value. Only the matched case ever changes
        ' strRet.
        GetDisplayData = strRet
    End Function

    ''' <summary>リスト表示用データ取得処理</summary>
    ''' <param name="objControl">取得対象のコントロール</param>
    ''' <param name="enmType">対象のコントロール区分</param>
    ''' <returns>リスト表示用データ</returns>
    ''' <remarks>リスト表示用データを取得する<br/>
    ''' ※表示と値が異なっている場合のみ実装すれば良い</remarks>
    Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Stays "" for any kind outside the nine S/MIME cases, the same as in GetDisplayData.
        Dim strRet As String = ""

        Dim objMfpSmimeSetting As MfpSmimeSetting = GetControlType(objControl)
        ' Follows the same case list and order as GetDisplayData. Only the accessor differs
        ' (GetText instead of GetValue), so a kind added to one method needs the matching case in
        ' the other.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSmimeCondition
                'S/MIME設定
                strRet = objMfpSmimeSetting.ctlSmimeCondition.GetText()
            Case CConst.TypeAdminSetting.ctlSmimeEnable
                'S/MIME機能
                strRet = objMfpSmimeSetting.ctlSmimeEnable.GetText()
            Case CConst.TypeAdminSetting.ctlSmimeSignature
                '認証局の署名
                strRet = objMfpSmimeSetting.ctlSmimeSignature.GetText()
            Case CConst.TypeAdminSetting.ctlSmimeSignatureMethod
                '署名方式
                strRet = objMfpSmimeSetting.ctlSmimeSignatureMethod.GetText()
            Case CConst.TypeAdminSetting.ctlSmimeEncryption
                '暗号アルゴリズム
                strRet = objMfpSmimeSetting.ctlSmimeEncryption.GetText()
            Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                '信頼されていない受信メール
                strRet = objMfpSmimeSetting.ctlSmimeUntrustedMail.GetText()
            Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                '証明書の自動取得
                strRet = objMfpSmimeSetting.ctlSmimeAutomaticObtain.GetText()
            Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                '受信メール情報の印刷
                strRet = objMfpSmimeSetting.ctlSmimePrintInfomation.GetText()
            Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                '証明書の検証強度
                strRet = objMfpSmimeSetting.ctlSmimeCheckCertificate.GetText()
        End Select

        ' The result is the text that GetText returns for the matched control, or "" when no case
        ' matched.
        GetDisplayValue = strRet
    End Function

    ''' <summary>コントロール取得処理</summary>
    ''' <param name="objControl">取得対象のコントロール</param>
    ''' <param name="enmType">対象のコントロール区分</param>
    ''' <returns>コントロール</returns>
    ''' <remarks>対象コントロールを返す</remarks>
    Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

        ' The cast comes first, so the wrong panel type throws before any kind is checked.
        Dim objMfpSmimeSetting As MfpSmimeSetting = GetControlType(objControl)
        ' Each matching case returns the child control itself, typed as a plain Control, so
        ' callers must cast it back to use type-specific members.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSmimeCondition
                'S/MIME設定
                Return objMfpSmimeSetting.ctlSmimeCondition
            Case CConst.TypeAdminSetting.ctlSmimeEnable
                'S/MIME機能
                Return objMfpSmimeSetting.ctlSmimeEnable
            Case CConst.TypeAdminSetting.ctlSmimeSignature
                '認証局の署名
                Return objMfpSmimeSetting.ctlSmimeSignature
            Case CConst.TypeAdminSetting.ctlSmimeSignatureMethod
                '署名方式
                Return objMfpSmimeSetting.ctlSmimeSignatureMethod
            Case CConst.TypeAdminSetting.ctlSmimeEncryption
                '暗号アルゴリズム
                Return objMfpSmimeSetting.ctlSmimeEncryption
            Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                '信頼されていない受信メール
                Return objMfpSmimeSetting.ctlSmimeUntrustedMail
            Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                '証明書の自動取得
                Return objMfpSmimeSetting.ctlSmimeAutomaticObtain
            Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                '受信メール情報の印刷
                Return objMfpSmimeSetting.ctlSmimePrintInfomation
            Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                '証明書の検証強度
                Return objMfpSmimeSetting.ctlSmimeCheckCertificate
        End Select

        ' Kinds outside the nine cases return Nothing, and the caller must check for it. This
        ' includes the four certificate sub-kinds, which only GetDefineItem knows.
        GetControl = Nothing

    End Function

    ''' <summary>初期値(0件目）データ取得処理</summary>
    ''' <param name="objOriginalDeviceAdminSetting">初期値設定対象のオブジェクト</param>
    ''' <param name="enmType">対象のコントロール区分</param>
    ''' <param name="objControl">対象のコントロール（表示値を使用するコントロール）</param>
    ''' <returns>初期化データ</returns>
    ''' <remarks>指定されたコントロールに対する初期化データ（初期表示データ）を返す
    ''' 初期化処理以外では使用しない</remarks>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String
        ' Stays "" for any unmatched kind.
        Dim strRet As String = ""
        ' Only the certificate-check case touches objControl. For the other eight kinds the
        ' control is never cast, so a Nothing or unrelated control is accepted there.
        Select Case enmType
            ' The flag-style settings are turned into strings with ToString, while Signature,
            ' SignatureMethod and Encryption are assigned without it. Every value therefore comes
            ' from NetworkSetting.Smime on the original device object, not from the panel.
            Case CConst.TypeAdminSetting.ctlSmimeCondition
                'S/MIME設定
                strRet = objOriginalDeviceAdminSetting.NetworkSetting.Smime.IsCondition.ToString()
            Case CConst.TypeAdminSetting.ctlSmimeEnable
                'S/MIME機能
                strRet = objOriginalDeviceAdminSetting.NetworkSetting.Smime.IsEnable.ToString()
            Case CConst.TypeAdminSetting.ctlSmimeSignature
                '認証局の署名
                strRet = objOriginalDeviceAdminSetting.NetworkSetting.Smime.Signature
            Case CConst.TypeAdminSetting.ctlSmimeSignatureMethod
                '署名方式
                strRet = objOriginalDeviceAdminSetting.NetworkSetting.Smime.SignatureMethod
            Case CConst.TypeAdminSetting.ctlSmimeEncryption
                '暗号アルゴリズム
                strRet = objOriginalDeviceAdminSetting.NetworkSetting.Smime.Encryption
            Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                '信頼されていない受信メール
                strRet = objOriginalDeviceAdminSetting.NetworkSetting.Smime.IsUntrustedMail.ToString()
            Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                '証明書の自動取得
                strRet = objOriginalDeviceAdminSetting.NetworkSetting.Smime.IsAutomaticObtain.ToString()
            Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                '受信メール情報の印刷
                strRet = objOriginalDeviceAdminSetting.NetworkSetting.Smime.IsPrintInfomation.ToString()
            ' The four VerificationStrength flags are passed in a fixed order to the panel's
            ' CreateValueList: expiration date, key directions, chain, then lapse confirmation.
            ' That list builds the single value for this control. This line casts objControl, so
            ' here it must be the MfpSmimeSetting panel.
            Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                '証明書の検証強度
                strRet = GetControlType(objControl).ctlSmimeCheckCertificate.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsExpirationDate, objOriginalDeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsKeyDirections, objOriginalDeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsChain, objOriginalDeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsLapseConfirmation)
        End Select

        ' Returns the matched default, or "" when enmType is not one of the nine S/MIME kinds.
        GetDefaultData = strRet
    End Function

    ''' <summary>表示設定</summary>
    ''' <param name="objControl">表示対象のコントロール</param>
    ''' <param name="enmType">対象のコントロール区分</param>
    ''' <remarks>表示するコントロールに対し、表示設定を行う<br />
    ''' 個別グループ作成時にコントロール可視設定を追加する</remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
        ' The cast happens even for unmatched kinds, so the wrong control type throws here too.
        Dim objMfpSmimeSetting As MfpSmimeSetting = GetControlType(objControl)
        ' Only the one matching child control is made visible. Nothing is ever hidden here, and an
        ' unmatched kind changes nothing. To show several controls, the method must be called once
        ' per kind.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSmimeCondition
                'S/MIME設定
                objMfpSmimeSetting.ctlSmimeCondition.Visible = True
            Case CConst.TypeAdminSetting.ctlSmimeEnable
                'S/MIME機能
                objMfpSmimeSetting.ctlSmimeEnable.Visible = True
            Case CConst.TypeAdminSetting.ctlSmimeSignature
                '認証局の署名
                objMfpSmimeSetting.ctlSmimeSignature.Visible = True
            Case CConst.TypeAdminSetting.ctlSmimeSignatureMethod
                '署名方式
                objMfpSmimeSetting.ctlSmimeSignatureMethod.Visible = True
            Case CConst.TypeAdminSetting.ctlSmimeEncryption
                '暗号アルゴリズム
                objMfpSmimeSetting.ctlSmimeEncryption.Visible = True
            Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                '信頼されていない受信メール
                objMfpSmimeSetting.ctlSmimeUntrustedMail.Visible = True
            Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                '証明書の自動取得
                objMfpSmimeSetting.ctlSmimeAutomaticObtain.Visible = True
            Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                '受信メール情報の印刷
                objMfpSmimeSetting.ctlSmimePrintInfomation.Visible = True
            Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                '証明書の検証強度
                objMfpSmimeSetting.ctlSmimeCheckCertificate.Visible = True
        End Select

    End Sub

    ''' <summary>GUIデータをオブジェクトへ設定</summary>
    ''' <param name="objControl">対象コントロール</param>
    ''' <param name="objDeviceAdminSetting">設定対象のデバイス設定情報オブジェクト</param>
    ''' <remarks>対象コントロールに設定されているデータをオブジェクトに設定する</remarks>
    Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        ' Everything is delegated to the panel's own GUIToObject, and the ByRef setting object is
        ' passed straight through. This method does no branching by kind and writes nothing
        ' itself.
        Call GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub

    ''' <summary>画面のコントロールに定義に基づいた情報を設定する</summary>
    ''' <param name="objControl">対象コントロール</param>
    ''' <param name="objParameterInfo">設定内容を行う管理項目一覧情報</param>
    ''' <remarks>画面のコントロールに定義に基づいた情報を設定する<br />
    ''' 個別グループ作成時に、パラメーターのコントロール初期化処理を記載する</remarks>
    Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice)

        ' Initializes all nine child controls in one call, whatever their kind. The S/MIME
        ' condition control gets its define item plus EnabledMessage and DisabledMessage, and it
        ' is the only one initialized without ToolTip1. The S/MIME function toggle uses OnMessage
        ' and OffMessage. The three mail and certificate toggles use ManageOnMessage and
        ' ManageOffMessage. The three list-style controls get a define item and an item list from
        ' CAdmin; the signature-method and encryption lists are built from objDevice, while the
        ' signature list takes no device. The certificate-check control gets four define items,
        ' one per verification sub-flag. Every call passes objParameterInfo and
        ' DoDispValueOnSpread.Yes.
        Dim objMfpSmimeSetting As MfpSmimeSetting = GetControlType(objControl)

        'S/MIME設定
        objMfpSmimeSetting.ctlSmimeCondition.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSmimeCondition), _
                            objParameterInfo.EnabledMessage, _
                            objParameterInfo.DisabledMessage, _
                            objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        'S/MIME機能
        objMfpSmimeSetting.ctlSmimeEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                                                      objMfpSmimeSetting.ToolTip1, _
                                                      objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '認証局の署名
        objMfpSmimeSetting.ctlSmimeSignature.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSmimeSignature), _
                                                         CAdmin.GetSmimeSignatureItemList(), _
                                                         objMfpSmimeSetting.ToolTip1, _
                                                         objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        '署名方式
        objMfpSmimeSetting.ctlSmimeSignatureMethod.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSmimeSignatureMethod), _
                                                               CAdmin.GetSmimeSignatureMethodItemList(objDevice), _
                                                               objMfpSmimeSetting.ToolTip1, _
                                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '暗号アルゴリズム
        objMfpSmimeSetting.ctlSmimeEncryption.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSmimeEncryption), _
                                                          CAdmin.GetSmimeEncryptionItemList(objDevice), _
                                                          objMfpSmimeSetting.ToolTip1, _
                                                          objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '信頼されていない受信メール
        objMfpSmimeSetting.ctlSmimeUntrustedMail.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, _
                                                             objMfpSmimeSetting.ToolTip1, _
                                                             objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '証明書の自動取得
        objMfpSmimeSetting.ctlSmimeAutomaticObtain.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, _
                                                               objMfpSmimeSetting.ToolTip1, _
                                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '受信メール情報の印刷
        objMfpSmimeSetting.ctlSmimePrintInfomation.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, _
                                                               objMfpSmimeSetting.ToolTip1, _
                                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '証明書の検証強度
        objMfpSmimeSetting.ctlSmimeCheckCertificate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSmimeExpirationDate), _
                                                                GetDefineItem(CConst.TypeAdminSetting.ctlSmimeKeyDirections), _
                                                                GetDefineItem(CConst.TypeAdminSetting.ctlSmimeChain), _
                                                                GetDefineItem(CConst.TypeAdminSetting.ctlSmimeLapseConfirmation), _
                                                                objMfpSmimeSetting.ToolTip1, _
                                                                objParameterInfo, CConst.DoDispValueOnSpread.Yes)

    End Sub

    ''' <summary>
    ''' Maps a setting kind to its validation definition in
    ''' Define.Validater.DefDeviceInfoDetail_SMime. InitControl is its only caller here, and it
    ''' never asks for ctlSmimeEnable.
    ''' </summary>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
        ' Eight of the nine panel kinds have a case, along with four certificate sub-kinds.
        ' ctlSmimeCheckCertificate itself has no case, so InitControl asks for the four sub-kinds
        ' instead.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSmimeCondition
                'S/MIME設定
                Return Define.Validater.DefDeviceInfoDetail_SMime.Condition
            Case CConst.TypeAdminSetting.ctlSmimeEnable
                'S/MIME機能
                Return Define.Validater.DefDeviceInfoDetail_SMime.Enable
            Case CConst.TypeAdminSetting.ctlSmimeSignature
                '認証局の署名
                Return Define.Validater.DefDeviceInfoDetail_SMime.Signature
            Case CConst.TypeAdminSetting.ctlSmimeSignatureMethod
                '署名方式
                Return Define.Validater.DefDeviceInfoDetail_SMime.SignatureMethod
            Case CConst.TypeAdminSetting.ctlSmimeEncryption
                '暗号アルゴリズム
                Return Define.Validater.DefDeviceInfoDetail_SMime.Encryption
            Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                '信頼されていない受信メール
                Return Define.Validater.DefDeviceInfoDetail_SMime.UntrustedMail
            Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                '証明書の自動取得
                Return Define.Validater.DefDeviceInfoDetail_SMime.AutomaticObtain
            Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                '受信メール情報の印刷
                Return Define.Validater.DefDeviceInfoDetail_SMime.PrintInfomation

            ' These four sub-kinds are requested in InitControl in this same order: expiration
            ' date, key directions, chain, lapse confirmation. GetDefaultData passes the matching
            ' VerificationStrength flags to CreateValueList in that order too, so the three places
            ' need to stay aligned when changed.
            Case CConst.TypeAdminSetting.ctlSmimeExpirationDate
                '証明書の検証強度（有効期限）
                Return Define.Validater.DefDeviceInfoDetail_SMime.VerificationStrength.ExpirationDate
            Case CConst.TypeAdminSetting.ctlSmimeKeyDirections
                '証明書の検証強度（キーの用法)
                Return Define.Validater.DefDeviceInfoDetail_SMime.VerificationStrength.KeyDirections
            Case CConst.TypeAdminSetting.ctlSmimeChain
                '証明書の検証強度（チェーン）
                Return Define.Validater.DefDeviceInfoDetail_SMime.VerificationStrength.Chain
            Case CConst.TypeAdminSetting.ctlSmimeLapseConfirmation
                '証明書の検証強度（経過の確認）
                Return Define.Validater.DefDeviceInfoDetail_SMime.VerificationStrength.LapseConfirmation
        End Select

        ' Reached for any kind without a case here, such as ctlSmimeCheckCertificate. The Nothing
        ' would then be handed on to the control's InitControl.
        Return Nothing

    End Function

End Class
End Namespace
