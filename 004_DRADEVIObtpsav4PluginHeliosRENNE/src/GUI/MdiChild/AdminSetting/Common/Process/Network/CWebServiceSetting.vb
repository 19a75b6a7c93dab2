' Maps four web-service admin settings (SSL, friendly name, publication and certificate checking)
' onto the child controls of a MfpWebServiceSetting panel, so that generic admin-setting code can
' work on them by passing the panel and a CConst.TypeAdminSetting kind. Each public method that
' touches the panel first casts the Control it receives, then picks one child control by kind and
' reads its value or text, returns it, shows it or initializes it. GetDefaultData reads the same
' four settings from an original CDeviceAdminSetting so they can be compared with what the
' controls hold. InitControl binds each child to its definition item from GetDefineItem, the
' shared tooltip and the parameter info. GUIToObject hands the write-back to the panel itself.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
Public Class CWebServiceSetting

    ''' <summary>
    ''' コントロールの型に変換する
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpWebServiceSetting
        ' DirectCast accepts only a MfpWebServiceSetting or a derived type and throws
        ' InvalidCastException for any other control, so a wrong panel fails here rather than at a
        ' later member access.
        Return DirectCast(objControl, MfpWebServiceSetting)
    End Function

    ''' <summary>
    ''' Spread表示用データの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

        ' Stays empty for any kind outside the four web-service kinds, for example a proxy kind
        ' passed by mistake.
        Dim strReturn As String = ""
        Dim objMfpWebServiceSettingType As MfpWebServiceSetting = GetControlType(objControl)

        ' Each case reads GetValue, the form used for the Spread grid, while GetDisplayValue reads
        ' GetText from the same child controls.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
                strReturn = objMfpWebServiceSettingType.ctlWebServiceEnableSsl.GetValue
            Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
                strReturn = objMfpWebServiceSettingType.ctlWebServiceFriendlyName.GetValue()
            Case CConst.TypeAdminSetting.ctlWebServicePublicationService
                strReturn = objMfpWebServiceSettingType.ctlWebServicePublicationService.GetValue
            Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
                strReturn = objMfpWebServiceSettingType.ctlWebServiceCheckCertificate.GetValue
        End Select

        Return strReturn

    End Function

    ''' <summary>
    ''' ダイアログ表示用データの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

        ' Same dispatch as GetDisplayData, but it reads GetText, the form shown in the dialog;
        ' unmatched kinds return an empty string.
        Dim strReturn As String = ""
        Dim objMfpWebServiceSettingType As MfpWebServiceSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
                strReturn = objMfpWebServiceSettingType.ctlWebServiceEnableSsl.GetText
            Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
                strReturn = objMfpWebServiceSettingType.ctlWebServiceFriendlyName.GetText()
            Case CConst.TypeAdminSetting.ctlWebServicePublicationService
                strReturn = objMfpWebServiceSettingType.ctlWebServicePublicationService.GetText
            Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
                strReturn = objMfpWebServiceSettingType.ctlWebServiceCheckCertificate.GetText
        End Select

        Return strReturn

    End Function

    ''' <summary>
    ''' コントロールの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control

        Dim objMfpWebServiceSettingType As MfpWebServiceSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
                Return objMfpWebServiceSettingType.ctlWebServiceEnableSsl
            Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
                Return objMfpWebServiceSettingType.ctlWebServiceFriendlyName
            Case CConst.TypeAdminSetting.ctlWebServicePublicationService
                Return objMfpWebServiceSettingType.ctlWebServicePublicationService
            Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
                Return objMfpWebServiceSettingType.ctlWebServiceCheckCertificate
        End Select

        ' Reached for any kind not matched above, so callers must check for Nothing before using
        ' the returned control.
        Return Nothing

    End Function

    ''' <summary>
    ''' デフォルトデータの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>比較用のデフォルトの取得</remarks>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String

        ' Stays empty when the kind is not one of the four web-service kinds.
        Dim strReturn As String = ""

        'オリジナルデータを設定
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
                ' Convert.ToString turns the flag into its string form so that it fits the same
                ' String result as the friendly name.
                strReturn = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WebService.WebService.IsEnableSsl)
            Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
                strReturn = objOriginalDeviceAdminSetting.NetworkSetting.WebService.WebService.FriendlyName
            Case CConst.TypeAdminSetting.ctlWebServicePublicationService
                strReturn = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WebService.WebService.IsPublicationService)
            Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
                ' Certificate checking is stored as four separate flags, and the child control's
                ' CreateValueList folds them into one string. The flags are passed in the order
                ' expiration date, key direction, chain and lapse check, which is the order
                ' InitControl uses for their definition items. This is the only case that casts
                ' objControl, so for the other three kinds the control argument is not touched.
                strReturn = GetControlType(objControl).ctlWebServiceCheckCertificate.CreateValueList( _
                             objOriginalDeviceAdminSetting.NetworkSetting.WebService.WebService.VerificationStrength.IsExpirationDate _
                           , objOriginalDeviceAdminSetting.NetworkSetting.WebService.WebService.VerificationStrength.IsKeyDirections _
                           , objOriginalDeviceAdminSetting.NetworkSetting.WebService.WebService.VerificationStrength.IsChain _
                           , objOriginalDeviceAdminSetting.NetworkSetting.WebService.WebService.VerificationStrength.IsLapseConfirmation)
        End Select

        Return strReturn

    End Function

    ''' <summary>
    ''' 表示非表示制御
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)

        ' Only sets one child's Visible to True; no case here hides a control, and an unmatched
        ' kind changes nothing.
        Dim objMfpWebServiceSettingType As MfpWebServiceSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
                objMfpWebServiceSettingType.ctlWebServiceEnableSsl.Visible = True
            Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
                objMfpWebServiceSettingType.ctlWebServiceFriendlyName.Visible = True
            Case CConst.TypeAdminSetting.ctlWebServicePublicationService
                objMfpWebServiceSettingType.ctlWebServicePublicationService.Visible = True
            Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
                objMfpWebServiceSettingType.ctlWebServiceCheckCertificate.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' オブジェクトに値を設定する
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <param name="objDeviceAdminSetting"></param>
    ''' <remarks></remarks>
    Public Shared Sub GUIToObject(ByVal objControl As Control _
                                  , ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

        ' The setting object is taken ByRef and passed straight to the panel's own GUIToObject; no
        ' per-field mapping happens in this class.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <param name="objParameterInfo"></param>
    ''' <remarks></remarks>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)

        Dim objMfpWebServiceSettingType As MfpWebServiceSetting = GetControlType(objControl)

        ' The two on/off controls take their captions from the parameter info: SSL uses the Manage
        ' on/off messages, while publication uses the plain on/off messages. All four controls
        ' share the panel's ToolTip1 and pass DoDispValueOnSpread.Yes.
        objMfpWebServiceSettingType.ctlWebServiceEnableSsl.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, objMfpWebServiceSettingType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        ' The friendly name is an editable ValueArea text input, validated by the definition item
        ' that GetDefineItem returns for its kind.
        objMfpWebServiceSettingType.ctlWebServiceFriendlyName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceFriendlyName), UserComponent.PsaInputText.ControlType.ValueArea, objMfpWebServiceSettingType.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        objMfpWebServiceSettingType.ctlWebServicePublicationService.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objMfpWebServiceSettingType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        ' The certificate control gets one definition item per flag, in the same order in which
        ' GetDefaultData passes the flags to CreateValueList.
        objMfpWebServiceSettingType.ctlWebServiceCheckCertificate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceExpirationDate) _
                                                                          , GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceKeyDirections) _
                                                                          , GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceChain) _
                                                                          , GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceLapseConfirmation) _
                                                                          , objMfpWebServiceSettingType.ToolTip1 _
                                                                          , objParameterInfo _
                                                                          , CConst.DoDispValueOnSpread.Yes)
    End Sub

    ''' <summary>
    ''' 定義情報の取得
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem

        ' Returns the validation definition for a kind. This includes the four certificate
        ' sub-flags, which have no child control of their own; any other kind returns Nothing.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
                Return Define.Validater.DefDeviceInfoDetail_WebService.WebService.EnableSsl
            Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
                Return Define.Validater.DefDeviceInfoDetail_WebService.WebService.FriendlyName
            Case CConst.TypeAdminSetting.ctlWebServicePublicationService
                Return Define.Validater.DefDeviceInfoDetail_WebService.WebService.PublicationService
            Case CConst.TypeAdminSetting.ctlWebServiceExpirationDate
                Return Define.Validater.DefDeviceInfoDetail_WebService.WebService.VerificationStrength.ExpirationDate
            Case CConst.TypeAdminSetting.ctlWebServiceKeyDirections
                Return Define.Validater.DefDeviceInfoDetail_WebService.WebService.VerificationStrength.KeyDirections
            Case CConst.TypeAdminSetting.ctlWebServiceChain
                Return Define.Validater.DefDeviceInfoDetail_WebService.WebService.VerificationStrength.Chain
            Case CConst.TypeAdminSetting.ctlWebServiceLapseConfirmation
                Return Define.Validater.DefDeviceInfoDetail_WebService.WebService.VerificationStrength.LapseConfirmation
            Case Else
                Return Nothing
        End Select

    End Function

End Class
End Namespace
