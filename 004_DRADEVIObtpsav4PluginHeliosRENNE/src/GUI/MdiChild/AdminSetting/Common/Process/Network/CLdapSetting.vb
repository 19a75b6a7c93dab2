' Routes LDAP admin-setting requests for the enable flag, default server and default display to
' the children of an MfpLdapSetting container. The public methods cast the passed Control with
' GetControlType and select a child by its CConst.TypeAdminSetting value. GetDefaultData is the
' exception: it reads only the original device's Ldap settings. InitControl prepares the three
' children, and the default-server child gets its validation definition from GetDefineItem and its
' choices from Utility.CAdmin. No state is kept between calls.
Imports System.Windows.Forms

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' LDAP関連設定
    ''' </summary>
    Public Class CLdapSetting

#Region "ControlType"
        ''' <summary>
        ''' DirectCast throws InvalidCastException for any other control type, and Nothing passes
        ''' through unchanged.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting
            Return DirectCast(objControl, Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting)
        End Function
#End Region

        ''' <summary>
        ''' 表示データの取得
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

#Region "DECLARE"
            ' Returned only for an enmType outside the three LDAP cases, and the cast below still
            ' runs first.
            Dim strRet As String = ""
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
#End Region

            ' Returns each child's GetValue. GetDisplayValue below uses GetText on the same
            ' children, so the two Selects must list the same cases.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    Return objCtrl.ctlLdapEnable.GetValue()

                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    Return objCtrl.ctlLdapDefaultServer.GetValue()

                Case CConst.TypeAdminSetting.ctlLdapDefaultDisplay
                    Return objCtrl.ctlLdapDefaultDisplay.GetValue()

            End Select

            Return strRet
        End Function

        ''' <summary>
        ''' 表示値の取得
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

#Region "DECLARE"
            Dim strRet As String = ""
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
#End Region

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    Return objCtrl.ctlLdapEnable.GetText()

                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    Return objCtrl.ctlLdapDefaultServer.GetText()

                Case CConst.TypeAdminSetting.ctlLdapDefaultDisplay
                    Return objCtrl.ctlLdapDefaultDisplay.GetText()

            End Select

            Return strRet
        End Function

        ''' <summary>
        ''' コントロールの取得
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
            ' An enmType outside the three cases yields Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    Return objCtrl.ctlLdapEnable
                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    Return objCtrl.ctlLdapDefaultServer
                Case CConst.TypeAdminSetting.ctlLdapDefaultDisplay
                    Return objCtrl.ctlLdapDefaultDisplay
            End Select

            Return Nothing
        End Function

        ''' <summary>
        ''' デフォルトデータの取得
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Control) As String
            ' objControl is not read here, so the defaults depend only on
            ' objOriginalDeviceAdminSetting.NetworkSetting.Ldap. An unmatched enmType returns this
            ' empty string.
            Dim strRet As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    Return objOriginalDeviceAdminSetting.NetworkSetting.Ldap.IsEnable.ToString()

                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    Return objOriginalDeviceAdminSetting.NetworkSetting.Ldap.DefaultServer

                Case CConst.TypeAdminSetting.ctlLdapDefaultDisplay
                    ' Joins IsDefaultDispEmail, IsDefaultDispFax and IsDefaultDispIfax in that
                    ' order, each followed by a comma and a space except the last. For Boolean
                    ' flags True, False and True, the default is "True, False, True". Anything
                    ' comparing against this string depends on that order and separator.
                    Return objOriginalDeviceAdminSetting.NetworkSetting.Ldap.IsDefaultDispEmail.ToString() + ", " + _
                    objOriginalDeviceAdminSetting.NetworkSetting.Ldap.IsDefaultDispFax.ToString() + ", " + _
                    objOriginalDeviceAdminSetting.NetworkSetting.Ldap.IsDefaultDispIfax.ToString()

            End Select

            Return strRet
        End Function

        ''' <summary>
        ''' 表示パネルの制御
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
#Region "DECLARE"
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
#End Region

            ' Sets the chosen child visible and hides nothing. Unlisted values leave all children
            ' as they were.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    objCtrl.ctlLdapEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    objCtrl.ctlLdapDefaultServer.Visible = True

                Case CConst.TypeAdminSetting.ctlLdapDefaultDisplay
                    objCtrl.ctlLdapDefaultDisplay.Visible = True
            End Select
        End Sub

        ''' <summary>
        ''' CGUI -> Object
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
#Region "DECLARE"
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
#End Region

            ' The container's GUIToObject does all the copying back into the setting object.
            objCtrl.GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' コントロールの初期化
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, _
                                      ByVal objParameterInfo As CParameterInfo)

#Region "DECLARE"
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
#End Region

            ' The enable child receives the On and Off message texts from the parameter info, plus
            ' the shared ToolTip1.
            objCtrl.ctlLdapEnable.InitControl(objParameterInfo.OnMessage, _
                                              objParameterInfo.OffMessage, _
                                              objCtrl.ToolTip1, _
                                              objParameterInfo, _
                                              CConst.DoDispValueOnSpread.Yes)

            ' The default-server child gets its validation definition from GetDefineItem. Its item
            ' list comes from Utility.CAdmin.GetLdapDefaultServerItemList, called again on every
            ' InitControl.
            objCtrl.ctlLdapDefaultServer.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlLdapDefaultServer), _
                                                     Utility.CAdmin.GetLdapDefaultServerItemList(), _
                                                     objCtrl.ToolTip1, _
                                                     objParameterInfo, _
                                                     CConst.DoDispValueOnSpread.Yes)

            ' The display child takes only the tooltip, the parameter info and
            ' DoDispValueOnSpread.Yes.
            objCtrl.ctlLdapDefaultDisplay.InitControl(objCtrl.ToolTip1, _
                                                      objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
        End Sub

        ''' <summary>
        ''' Definesの取得
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Covers only the enable and default-server settings. ctlLdapDefaultDisplay and any
            ' other value return Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    Return Define.Validater.DefDeviceInfoDetail_Ldap.Enable

                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    Return Define.Validater.DefDeviceInfoDetail_Ldap.DefaultServer

            End Select
            Return Nothing
        End Function
    End Class
End Namespace
