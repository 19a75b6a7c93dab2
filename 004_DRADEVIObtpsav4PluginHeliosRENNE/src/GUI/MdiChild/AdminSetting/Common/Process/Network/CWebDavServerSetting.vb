' Links the WebDAV server panel (an MfpWebDavServerSetting control) to the device admin-setting
' object for three settings: the enable flag, the SSL choice and the counter password. Each public
' method receives the panel as a plain Control and casts it through GetControlType. It then
' branches on a TypeAdminSetting value to reach one child control or one field under
' NetworkSetting.Http.WebDavServerSetting. InitControl sets up the three child controls with their
' definitions, item lists and the panel's shared tooltip. GetDisplayData and GetDefaultData build
' value strings in the same shape, GetDisplayValue returns the shown text, and GUIToObject writes
' the panel back into the settings object.
Option Explicit On
Option Strict On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' The class holds no state: every member is Shared and works only on the control and settings
    ''' passed in.
    ''' </summary>
    Public Class CWebDavServerSetting
#Region "Private Method"
        ''' <summary>
        ''' 指定されたコントロール型に変換
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <returns>変換済みコントロールクラス</returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As AdminSetting.Network.MfpWebDavServerSetting
            ' DirectCast throws InvalidCastException when the control is of any other type. A
            ' Nothing argument comes back as Nothing, so the failure then happens at the caller's
            ' first member access.
            Return DirectCast(objControl, AdminSetting.Network.MfpWebDavServerSetting)
        End Function
#End Region

#Region "Publicメソッド"
        ''' <summary>
        ''' 画面表示用データを返す
        ''' </summary>
        ''' <param name="objControl">介在するコントロールクラス</param>
        ''' <param name="enmType">GUI表示名</param>
        ''' <returns>表示する文字列</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strRet As String = ""

            ' The cast happens once, before the branch, so a wrong control type throws whatever
            ' setting type is asked for.
            Dim MfpWebDavServerSetting As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)

            ' Setting types not listed here fall through, and the empty string is returned.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                    ' The value is lowercased here, and GetDefaultData also lowercases its Boolean
                    ' text, so both sides give lowercase text for the enable flag.
                    strRet = MfpWebDavServerSetting.ctlWebDavSvrEnable.GetValue.ToLower

                Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                    strRet = MfpWebDavServerSetting.ctlWebDavSvrSSL.GetValue()

                Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                    ' The password value is the check box state as Boolean text followed by the
                    ' entered text. Checked with "abc" typed gives "Trueabc"; unchecked gives
                    ' "False", and the typed text is left out.
                    If GetControlType(objControl).ctlWebDavSvrPassword.chkData_Acs.Checked = True Then
                        strRet = GetControlType(objControl).ctlWebDavSvrPassword.chkData_Acs.Checked.ToString & MfpWebDavServerSetting.ctlWebDavSvrPassword.txtItem.Text
                    Else
                        strRet = GetControlType(objControl).ctlWebDavSvrPassword.chkData_Acs.Checked.ToString
                    End If
            End Select

            Return strRet

        End Function
        ''' <summary>
        ''' データ取得 set:添字①, add:添字②
        ''' </summary>
        ''' <param name="objControl">介在するコントロールクラス</param>
        ''' <param name="enmType">GUI設定名</param>
        ''' <returns>表示する文字列</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strRet As String = ""

            Dim MfpWebDavServerSetting As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)

            ' Returns each child control's GetText rather than its GetValue; unlisted types give
            ' the empty string.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                    strRet = MfpWebDavServerSetting.ctlWebDavSvrEnable.GetText

                Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                    strRet = MfpWebDavServerSetting.ctlWebDavSvrSSL.GetText

                Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                    strRet = MfpWebDavServerSetting.ctlWebDavSvrPassword.GetText
            End Select

            Return strRet

        End Function
        ''' <summary>
        ''' 各コントロールの実体を指定されたコントロール型にキャストし返す
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <param name="enmType">GUI設定名</param>
        ''' <returns>変換済みコントロールクラス</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

            Dim MfpWebDavServerSetting As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)

            ' Any setting type not listed here gets Nothing back, so a caller must handle a
            ' missing control.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                    Return MfpWebDavServerSetting.ctlWebDavSvrEnable

                Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                    Return MfpWebDavServerSetting.ctlWebDavSvrSSL

                Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                    Return MfpWebDavServerSetting.ctlWebDavSvrPassword

                Case Else
                    Return Nothing

            End Select

        End Function

        ''' <summary>
        ''' デフォルトデータを返す
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">デバイス管理情報</param>
        ''' <param name="enmType">GUI設定名</param>
        ''' <returns>表示する文字列</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting _
                                               , ByVal enmType As CConst.TypeAdminSetting _
                                               , ByVal objControl As System.Windows.Forms.Control) As String
            Dim strRet As String = ""

            ' Values come only from the original device settings, in the same shapes
            ' GetDisplayData builds from the panel.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                    ' Convert.ToString on a Boolean gives "True" or "False", and ToLower turns
                    ' that into "true" or "false".
                    strRet = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsEnable).ToLower
                Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                    strRet = objOriginalDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.Ssl
                Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                    ' Mirrors the password branch of GetDisplayData: "True" plus the stored
                    ' counter password when writing is on; otherwise just "False".
                    If objOriginalDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsCounterPasswordWrite = True Then
                        strRet = objOriginalDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsCounterPasswordWrite.ToString & objOriginalDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.CounterPassword
                    Else
                        strRet = objOriginalDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.IsCounterPasswordWrite.ToString
                    End If
            End Select

            Return strRet

        End Function

        ''' <summary>
        ''' 指定されたtableLayoutPanel(メニュ毎コントロール)のコントロールを表示する
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <param name="enmType">GUI設定名</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

            Dim MfpWebDavServerSetting As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)

            ' Only sets the chosen child visible. It never hides a control, and unlisted types
            ' change nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                    MfpWebDavServerSetting.ctlWebDavSvrEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                    MfpWebDavServerSetting.ctlWebDavSvrSSL.Visible = True

                Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                    MfpWebDavServerSetting.ctlWebDavSvrPassword.Visible = True
            End Select

        End Sub

        ''' <summary>
        ''' GUI⇒オブジェクト変換
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <param name="objDeviceAdminSetting">デバイス管理情報クラス</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' The panel control's own GUIToObject does all the field mapping; the settings object
            ' is handed straight on to it.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' コントロール初期化①
        ''' </summary>
        ''' <param name="objControl">コントロールクラス</param>
        ''' <param name="objParameterInfo">パラメータクラス</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)

            Dim MfpWebDavServerSetting As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)

            ' The enable control is an on/off choice built from the parameter's on and off
            ' messages rather than from a definition item. All three controls share the panel's
            ' ToolTip1 and get DoDispValueOnSpread.Yes.
            MfpWebDavServerSetting.ctlWebDavSvrEnable.InitControl(objParameterInfo.OnMessage _
                                                , objParameterInfo.OffMessage _
                                                , MfpWebDavServerSetting.ToolTip1 _
                                                , objParameterInfo _
                                                , CConst.DoDispValueOnSpread.Yes)

            ' The SSL control gets its validation definition and its list of choices from
            ' CAdmin.GetWebDavSslItemList.
            MfpWebDavServerSetting.ctlWebDavSvrSSL.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavSvrSSL) _
                                                , Utility.CAdmin.GetWebDavSslItemList() _
                                                , MfpWebDavServerSetting.ToolTip1 _
                                                , objParameterInfo _
                                                , CConst.DoDispValueOnSpread.Yes)

            ' The password control is a value-area text input whose check box (chkData_Acs)
            ' GetDisplayData reads. It gets the manage on/off messages and the
            ' ColumnName_WebDavServerPassword resource text, and it is enabled and not read-only.
            MfpWebDavServerSetting.ctlWebDavSvrPassword.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavSvrPassword) _
                                                , GUI.UserComponent.PsaInputText.ControlType.ValueArea _
                                                , MfpWebDavServerSetting.ToolTip1 _
                                                , objParameterInfo _
                                                , objParameterInfo.ManageOnMessage _
                                                , objParameterInfo.ManageOffMessage _
                                                , CResource.GetResource("ColumnName_WebDavServerPassword") _
                                                , CConst.DoControlEnable.Yes _
                                                , CConst.IsReadOnly.No _
                                                , CConst.DoDispValueOnSpread.Yes)

        End Sub

        ''' <summary>
        ''' Maps a setting type to its validation definition under DefDeviceInfoDetail_WebDavServer;
        ''' any other type gives Nothing.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                    Return Define.Validater.DefDeviceInfoDetail_WebDavServer.Enable
                Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                    Return Define.Validater.DefDeviceInfoDetail_WebDavServer.Ssl
                Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                    Return Define.Validater.DefDeviceInfoDetail_WebDavServer.CounterPassword

                Case Else
                    Return Nothing
            End Select
        End Function
#End Region

    End Class
End Namespace
