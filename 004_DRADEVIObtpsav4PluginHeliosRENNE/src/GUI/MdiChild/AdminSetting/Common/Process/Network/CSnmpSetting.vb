' Connects the SNMP admin-setting kinds of CConst.TypeAdminSetting to the child controls of an
' MfpSnmpSetting panel, so shared admin-setting code can read, show, default, initialize and save
' each SNMP item by passing one enum value. Each public method first narrows the given Control to
' MfpSnmpSetting through GetControlType and then picks the matching child in a Select Case. A kind
' with no case gives an empty string, Nothing or no change. InitControl prepares every child with
' an item definition from GetDefineItem, the panel's tooltip and device-dependent choice lists.
' Defaults are read from a separate original CDeviceAdminSetting, and GUIToObject passes the
' panel's current entries to the panel's own GUIToObject.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Holds no fields and only Shared members, so it keeps no state between calls and works only
    ''' on the panel and setting objects passed to each method.
    ''' </summary>
    Public Class CSnmpSetting

#Region "メソッド"

#Region "共通メソッド(GUI表示・設定用)"

        ''' <summary>
        ''' オブジェクトの型を返します
        ''' </summary>
        ''' <param name="objControl">対象のコントロール</param>
        ''' <returns>コントロールの型</returns>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpSnmpSetting
            ' Relies on implicit narrowing from Control to MfpSnmpSetting, which Option Strict Off
            ' allows. Any other control type raises InvalidCastException at run time. Nothing
            ' passes through as Nothing, and the caller's first member access then raises
            ' NullReferenceException.
            Return objControl
        End Function

#End Region
#Region "取得"

        ''' <summary>
        '''  GUI表示用の選択値を返します
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">タイプ</param>
        ''' <returns>対象のGUIでの選択値(GUI表示用)</returns>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting _
                                              ) As String
            ' Starts empty so that a kind this method does not handle, such as
            ' ctlSnmpReadAuthPassword (known only to GetDefineItem), returns "" instead of
            ' Nothing.
            Dim strDisplayValue As String = ""
            ' The narrowing runs before the Select Case, so a wrong control type throws even for a
            ' kind that has no case below.
            Dim objControlPhysical As MfpSnmpSetting = GetControlType(objControl)
            With objControlPhysical
                ' Each case reads the child's GetValue(), while GetDisplayValue reads GetText()
                ' from the same child. The two methods therefore return different strings wherever
                ' a control's value accessor and text accessor differ.
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlSnmpEnable
                        strDisplayValue = .ctlSnmpEnable.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpV1V2
                        strDisplayValue = .ctlSnmpV1V2.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpV3
                        strDisplayValue = .ctlSnmpV3.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                        strDisplayValue = .ctlSnmpUdpPortNo.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                        strDisplayValue = .ctlSnmpWriteCommunityPermission.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                        strDisplayValue = .ctlSnmpReadCommunityName.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                        strDisplayValue = .ctlSnmpWriteCommunityName.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpContextName
                        strDisplayValue = .ctlSnmpContextName.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                        strDisplayValue = .ctlSnmpDiscoveryUser.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                        strDisplayValue = .ctlSnmpReadUserName.GetValue()
                    Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                        strDisplayValue = .ctlSnmpWriteUserName.GetValue()
                    ' The V3 authentication-type and encryption children are read in the same way
                    ' as the SNMP flags and names above them.
                    Case CConst.TypeAdminSetting.ctlV3AuthType
                        strDisplayValue = .ctlV3AuthType.GetValue()
                    Case CConst.TypeAdminSetting.ctlV3Encryption
                        strDisplayValue = .ctlV3Encryption.GetValue()
                End Select
            End With
            ' Returns "" for an unhandled kind. A returned "" can also be a child's own empty
            ' value, so it does not prove that the kind was handled.
            Return strDisplayValue
        End Function

        ''' <summary>
        ''' GUI表示用の項目値を返します
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">タイプ</param>
        ''' <returns>対象のGUIでの選択値(GUI表示用)</returns>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Same empty-string default as GetDisplayData, so an unhandled kind is told apart only
            ' by the caller knowing the kind list.
            Dim strDisplayValue As String = ""
            Dim objControlPhysical As MfpSnmpSetting = GetControlType(objControl)
            With objControlPhysical
                ' Uses GetText() where GetDisplayData uses GetValue(). The kinds and their order
                ' match GetDisplayData case for case, so a kind added to one method should be
                ' added to the other.
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlSnmpEnable
                        strDisplayValue = .ctlSnmpEnable.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpV1V2
                        strDisplayValue = .ctlSnmpV1V2.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpV3
                        strDisplayValue = .ctlSnmpV3.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                        strDisplayValue = .ctlSnmpUdpPortNo.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                        strDisplayValue = .ctlSnmpWriteCommunityPermission.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                        strDisplayValue = .ctlSnmpReadCommunityName.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                        strDisplayValue = .ctlSnmpWriteCommunityName.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpContextName
                        strDisplayValue = .ctlSnmpContextName.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                        strDisplayValue = .ctlSnmpDiscoveryUser.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                        strDisplayValue = .ctlSnmpReadUserName.GetText()
                    Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                        strDisplayValue = .ctlSnmpWriteUserName.GetText()
                    Case CConst.TypeAdminSetting.ctlV3AuthType
                        strDisplayValue = .ctlV3AuthType.GetText()
                    Case CConst.TypeAdminSetting.ctlV3Encryption
                        strDisplayValue = .ctlV3Encryption.GetText()
                End Select
            End With
            ' Returns "" for any kind outside the thirteen handled cases.
            Return strDisplayValue
        End Function

        ''' <summary>
        ''' GUI表示用のコントロールを返します
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">タイプ</param>
        ''' <returns>対象のGUI表示用コントロール</returns>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            ' Unlike the two string getters, this method hands back the child control itself, so a
            ' caller can work on the control directly.
            Dim objControlPhysical As MfpSnmpSetting = GetControlType(objControl)
            With objControlPhysical
                ' Covers the same thirteen kinds as GetDisplayData and GetDisplayValue, in the
                ' same order.
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlSnmpEnable
                        Return .ctlSnmpEnable
                    Case CConst.TypeAdminSetting.ctlSnmpV1V2
                        Return .ctlSnmpV1V2
                    Case CConst.TypeAdminSetting.ctlSnmpV3
                        Return .ctlSnmpV3
                    Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                        Return .ctlSnmpUdpPortNo
                    Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                        Return .ctlSnmpWriteCommunityPermission
                    Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                        Return .ctlSnmpReadCommunityName
                    Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                        Return .ctlSnmpWriteCommunityName
                    Case CConst.TypeAdminSetting.ctlSnmpContextName
                        Return .ctlSnmpContextName
                    Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                        Return .ctlSnmpDiscoveryUser
                    Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                        Return .ctlSnmpReadUserName
                    Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                        Return .ctlSnmpWriteUserName
                    Case CConst.TypeAdminSetting.ctlV3AuthType
                        Return .ctlV3AuthType
                    Case CConst.TypeAdminSetting.ctlV3Encryption
                        Return .ctlV3Encryption
                    ' Kinds without a child here, such as the password and security-level kinds
                    ' used only by GetDefineItem, return Nothing. A caller that passes such a kind
                    ' gets no control and has to handle Nothing.
                    Case Else
                        Return Nothing
                End Select
            End With
        End Function

        ''' <summary>
        ''' デフォルトのデータを返す
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">Original端末情報</param>
        ''' <param name="enmType">設定値</param>
        ''' <param name="objControl">コントロール</param>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting,
                                              ByVal enmType As CConst.TypeAdminSetting,
                                              ByVal objControl As Control) As String
            ' Reads only the passed original setting object and never reads the panel's children.
            ' Edits made in the panel therefore do not change this result, and the result can be
            ' compared against what the panel now holds.
            Dim strDefaultValue As String = ""

            ' Only the discovery, read-user and write-user cases touch objControl. For the other
            ' kinds the control argument is ignored, and a non-panel control does not throw.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSnmpEnable
                    ' The flag cases return the ToString() text of the stored property rather than
                    ' the text shown by the check control.
                    strDefaultValue = objOriginalDeviceAdminSetting.NetworkSetting.Snmp.IsEnable.ToString()
                Case CConst.TypeAdminSetting.ctlSnmpV1V2
                    strDefaultValue = objOriginalDeviceAdminSetting.NetworkSetting.Snmp.IsEnableSnmpV1V2.ToString()
                Case CConst.TypeAdminSetting.ctlSnmpV3
                    strDefaultValue = objOriginalDeviceAdminSetting.NetworkSetting.Snmp.IsEnableSnmpV3.ToString()
                Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                    ' The port number is assigned without ToString(). If the property is not a
                    ' String, the implicit conversion that Option Strict Off allows produces the
                    ' text.
                    strDefaultValue = objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UdpPortNo
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                    strDefaultValue =
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.IsWriteCommunityPermission.ToString()
                Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                    ' Picks the community entry by access right: "ReadOnly" here and "ReadWrite"
                    ' in the next case. GetDefineItem gives both names the same CommunityName
                    ' definition, so only this access-right string tells the read community from
                    ' the write community.
                    strDefaultValue = objOriginalDeviceAdminSetting.NetworkSetting.Snmp.CommunityList _
                        .GetItemByAccessRight("ReadOnly") _
                        .CommunityName
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                    strDefaultValue = objOriginalDeviceAdminSetting.NetworkSetting.Snmp.CommunityList _
                        .GetItemByAccessRight("ReadWrite") _
                        .CommunityName
                Case CConst.TypeAdminSetting.ctlSnmpContextName
                    strDefaultValue = objOriginalDeviceAdminSetting.NetworkSetting.Snmp.ContextName
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                    ' The discovery user is not a single property. It is built by the child
                    ' control's CreateValueList from two parts: the discovery-enable flag and the
                    ' name of the "Discovery" entry in UserList.
                    strDefaultValue = GetControlType(objControl).ctlSnmpDiscoveryUser.CreateValueList(
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.IsEnableDiscoveryUser,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("Discovery") _
                            .UserName)
                ' The read-user default is built from six parts: ReadUserSecurityLevel, and from
                ' the "ReadOnly" user entry the name, auth-password flag, auth password,
                ' privacy-password flag and privacy password. GetItemByAccessType is called
                ' separately for each of the five entry fields.
                Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                    strDefaultValue = GetControlType(objControl).ctlSnmpReadUserName.CreateValueList(
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.ReadUserSecurityLevel,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadOnly") _
                            .UserName,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadOnly") _
                            .IsEnableAuthPassword,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadOnly") _
                            .AuthPassword,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadOnly") _
                            .IsEnablePrivacyPassword,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadOnly") _
                            .PrivacyPassword)

                ' Uses the same six-part layout as the read user, taken from
                ' WriteUserSecurityLevel and the "ReadWrite" user entry, again with one
                ' GetItemByAccessType call per field.
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                    strDefaultValue = GetControlType(objControl).ctlSnmpReadUserName.CreateValueList(
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.WriteUserSecurityLevel,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadWrite") _
                            .UserName,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadWrite") _
                            .IsEnableAuthPassword,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadWrite") _
                            .AuthPassword,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadWrite") _
                            .IsEnablePrivacyPassword,
                        objOriginalDeviceAdminSetting.NetworkSetting.Snmp.UserList _
                            .GetItemByAccessType("ReadWrite") _
                            .PrivacyPassword)
                ' The V3 authentication type and encryption are returned as stored, with no
                ' conversion.
                Case CConst.TypeAdminSetting.ctlV3AuthType
                    strDefaultValue = objOriginalDeviceAdminSetting.NetworkSetting.Snmp.Snmpv3AuthType
                Case CConst.TypeAdminSetting.ctlV3Encryption
                    strDefaultValue = objOriginalDeviceAdminSetting.NetworkSetting.Snmp.Snmpv3Encryption
            End Select

            ' Returns "" for unhandled kinds, for example ctlSnmpWriteAuthPassword, just as the
            ' display getters do.
            Return strDefaultValue
        End Function

#End Region
#Region "設定"

        ''' <summary>
        ''' GUI表示用のパネル表示を設定します
        ''' </summary>
        ''' <param name="objControl">設定したいControl</param>
        ''' <param name="enmType">設定値</param>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            ' As in the getters, the narrowing happens first, so a non-panel control throws
            ' whatever kind is passed.
            Dim objControlPhysical As MfpSnmpSetting = GetControlType(objControl)
            With objControlPhysical
                ' Only ever sets Visible to True on the chosen child. Nothing here hides a child,
                ' so visibility set by earlier calls stays, and repeated calls can leave several
                ' children visible at once. An unhandled kind changes nothing.
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlSnmpEnable
                        .ctlSnmpEnable.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpV1V2
                        .ctlSnmpV1V2.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpV3
                        .ctlSnmpV3.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                        .ctlSnmpUdpPortNo.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                        .ctlSnmpWriteCommunityPermission.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                        .ctlSnmpReadCommunityName.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                        .ctlSnmpWriteCommunityName.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpContextName
                        .ctlSnmpContextName.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                        .ctlSnmpDiscoveryUser.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                        .ctlSnmpReadUserName.Visible = True
                    Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                        .ctlSnmpWriteUserName.Visible = True
                    Case CConst.TypeAdminSetting.ctlV3AuthType
                        .ctlV3AuthType.Visible = True
                    Case CConst.TypeAdminSetting.ctlV3Encryption
                        ' The V3 encryption combo is the last of the thirteen children this method
                        ' can show.
                        .ctlV3Encryption.Visible = True
                End Select
            End With
        End Sub

#End Region
#Region "GUIからオブジェクトへセット"

        ''' <summary>
        '''  コントロールに入力されている内容をオブジェクトにセットする
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="objDeviceAdminSetting">MFP設定格納オブジェクト</param>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' Saves the whole panel in one call, with no per-kind selection. Which settings object
            ' fields are written is decided by MfpSnmpSetting.GUIToObject, and the parameter is
            ' passed on to that method.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

#End Region
#Region "初期化処理"

        ''' <summary>
        ''' 画面表示時にコントロール初期化するのに用いる
        ''' </summary>
        ''' <param name="objControl">対象のコントロール</param>
        ''' <param name="objParameterInfo">設定値情報</param>
        Public Shared Sub InitControl(ByVal objControl As Control,
                                      ByVal objParameterInfo As CParameterInfo,
                                      ByVal objDevice As CDevice)
            ' Casts each child with CType to its concrete admin user-control type before calling
            ' InitControl: check, text, check-with-text, name/password V3, the V3 ReInput variant
            ' for the write user, and combo. A child of another type raises InvalidCastException.
            ' All children share the panel's ToolTip1 and objParameterInfo, and every child gets
            ' DoDispValueOnSpread.Yes. The check controls take their on and off labels from
            ' OnMessage and OffMessage.
            Dim objControlPhysical As MfpSnmpSetting = GetControlType(objControl)
            ' Some choice lists depend on the device. The write user's security levels come from
            ' the device's IsSerurityLevelHigh() result, and the V3 auth-type and encryption lists
            ' come from its IsFipsModeEnable flag, so objDevice and its whole
            ' DeviceData.DeviceAdminSetting.PermanentSetting.Security chain must be non-Nothing.
            ' The read user's level list takes no device input. The discovery user's text part
            ' uses the ctlSnmpDiscoveryUserName definition and a resource column name.
            With objControlPhysical

                '「SNMP機能」
                CType(.ctlSnmpEnable, _
                      UCtlAdminCheck).InitControl _
                    (objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, _
                     CConst.DoDispValueOnSpread.Yes)

                '「SNMP V1/V2」
                CType(.ctlSnmpV1V2,
                      UCtlAdminCheck).InitControl _
                    (objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, _
                     CConst.DoDispValueOnSpread.Yes)

                '「SNMP V3」
                CType(.ctlSnmpV3,
                      UCtlAdminCheck).InitControl _
                    (objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, _
                     CConst.DoDispValueOnSpread.Yes)

                '「UDPポート番号」
                CType(.ctlSnmpUdpPortNo,
                      UCtlAdminText).InitControl _
                    (GetDefineItem(CConst.TypeAdminSetting.ctlSnmpUdpPortNo), _
                     PsaInputText.ControlType.PortNumber, _
                     .ToolTip1, _
                     objParameterInfo, CConst.IsReadOnly.No, _
                     CConst.DoDispValueOnSpread.Yes)

                '「Write権限」
                CType(.ctlSnmpWriteCommunityPermission,
                      UCtlAdminCheck).InitControl _
                    (objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, _
                     CConst.DoDispValueOnSpread.Yes)

                '「Read Community Name」
                CType(.ctlSnmpReadCommunityName,
                      UCtlAdminText).InitControl _
                    (GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadCommunityName), _
                     PsaInputText.ControlType.AlphabetAndNumeric, _
                     .ToolTip1, _
                     objParameterInfo, CConst.IsReadOnly.No, _
                     CConst.DoDispValueOnSpread.Yes)

                '「Write Community Name」
                CType(.ctlSnmpWriteCommunityName,
                      UCtlAdminText).InitControl _
                    (GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWriteCommunityName), _
                     PsaInputText.ControlType.AlphabetAndNumeric, _
                     .ToolTip1, _
                     objParameterInfo, CConst.IsReadOnly.No, _
                     CConst.DoDispValueOnSpread.Yes)

                '「Context Name」
                CType(.ctlSnmpContextName,
                      UCtlAdminText).InitControl _
                    (GetDefineItem(CConst.TypeAdminSetting.ctlSnmpContextName), _
                     PsaInputText.ControlType.AlphabetAndNumeric, _
                     .ToolTip1, _
                     objParameterInfo, CConst.IsReadOnly.No, _
                     CConst.DoDispValueOnSpread.Yes)

                '「Discovery User」
                CType(.ctlSnmpDiscoveryUser,
                      UCtlAdminCheckText).InitControl _
                    (GetDefineItem(CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName), PsaInputText.ControlType.AlphabetAndNumeric, _
                     .ToolTip1, objParameterInfo, _
                     objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                     CResource.GetResource("ColumnName_SnmpDiscoveryUserName", "", ""), _
                     CConst.DoControlEnable.Yes, _
                     CConst.IsReadOnly.No, _
                     CConst.DoDispValueOnSpread.Yes)

                '「Read User Name」
                CType(.ctlSnmpReadUserName,
                      UCtlAdminNamePasswordV3).InitControl _
                    (GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadUserName),
                     GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadAuthPassword),
                     GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword),
                     GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel),
                     CAdmin.GetSnmpReadUserSecurityLevelItemList(),
                     .ToolTip1,
                     objParameterInfo,
                     UCtlAdminNamePasswordV3.AccessType.AccessRead, _
                     CConst.DoDispValueOnSpread.Yes)

                '「Write User Name」
                CType(.ctlSnmpWriteUserName,
                      UCtlAdminNamePasswordV3ReInput).InitControl _
                    (GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWriteUserName),
                     GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword),
                     GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword),
                     GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel),
                     CAdmin.GetSnmpWriteUserSecurityLevelItemList(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh()),
                     .ToolTip1,
                     objParameterInfo,
                     UCtlAdminNamePasswordV3ReInput.AccessType.AccessWrite, _
                     CConst.DoDispValueOnSpread.Yes)

                '「V3 Authentication Type」
                CType(.ctlV3AuthType,
                      UCtlAdminCombo).InitControl _
                    (GetDefineItem(CConst.TypeAdminSetting.ctlV3AuthType),
                     CAdmin.GetV3AuthTypeItemList(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable),
                     .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

                '「V3 Encryption」
                CType(.ctlV3Encryption,
                      UCtlAdminCombo).InitControl _
                    (GetDefineItem(CConst.TypeAdminSetting.ctlV3Encryption),
                     CAdmin.GetV3EncryptionItemList(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable),
                     .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

        ''' <summary>
        ''' 項目定義を返す
        ''' </summary>
        ''' <param name="enmType">設定タイプ</param>
        ''' <returns>項目定義</returns>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As _
            CDefineItem
            ' Maps a kind to the CDefineItem in DefDeviceInfoDetail_Snmp that describes its field.
            ' Several kinds share one definition. The read and write community names both return
            ' CommunityList.Community.CommunityName, and the discovery, read and write user names
            ' all return UserList.User.UserName, so a definition does not say which list entry is
            ' meant.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSnmpEnable
                    Return DefDeviceInfoDetail_Snmp.Enable
                Case CConst.TypeAdminSetting.ctlSnmpV1V2
                    Return DefDeviceInfoDetail_Snmp.EnableSnmpV1V2
                Case CConst.TypeAdminSetting.ctlSnmpV3
                    Return DefDeviceInfoDetail_Snmp.EnableSnmpV3
                Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                    Return DefDeviceInfoDetail_Snmp.UdpPortNo
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                    Return DefDeviceInfoDetail_Snmp.WriteCommunityPermission
                Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                    Return DefDeviceInfoDetail_Snmp.CommunityList.Community.CommunityName
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                    Return DefDeviceInfoDetail_Snmp.CommunityList.Community.CommunityName
                Case CConst.TypeAdminSetting.ctlSnmpContextName
                    Return DefDeviceInfoDetail_Snmp.ContextName
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                    Return DefDeviceInfoDetail_Snmp.EnableDiscoveryUser
                ' The discovery user name and the security-level and password kinds below have no
                ' child of their own. InitControl passes their definitions into the composite
                ' check-text and name/password controls.
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName
                    Return DefDeviceInfoDetail_Snmp.UserList.User.UserName
                Case CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel
                    Return DefDeviceInfoDetail_Snmp.ReadUserSecurityLevel
                Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                    Return DefDeviceInfoDetail_Snmp.UserList.User.UserName
                ' The read and write passwords also share the AuthPassword and PrivacyPassword
                ' definitions. Read or write is told apart only by the AccessType passed to the
                ' composite control in InitControl.
                Case CConst.TypeAdminSetting.ctlSnmpReadAuthPassword
                    Return DefDeviceInfoDetail_Snmp.UserList.User.AuthPassword
                Case CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword
                    Return DefDeviceInfoDetail_Snmp.UserList.User.PrivacyPassword
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel
                    Return DefDeviceInfoDetail_Snmp.WriteUserSecurityLevel
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                    Return DefDeviceInfoDetail_Snmp.UserList.User.UserName
                Case CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword
                    Return DefDeviceInfoDetail_Snmp.UserList.User.AuthPassword
                Case CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword
                    Return DefDeviceInfoDetail_Snmp.UserList.User.PrivacyPassword
                ' The two V3 combos get their own Snmpv3AuthType and Snmpv3Encryption definitions.
                ' Their choice lists come separately from CAdmin in InitControl.
                Case CConst.TypeAdminSetting.ctlV3AuthType
                    Return DefDeviceInfoDetail_Snmp.Snmpv3AuthType
                Case CConst.TypeAdminSetting.ctlV3Encryption
                    Return DefDeviceInfoDetail_Snmp.Snmpv3Encryption
                ' An unhandled kind returns Nothing, which InitControl would then pass to a child
                ' as its definition.
                Case Else
                    Return Nothing
            End Select
        End Function

#End Region

#End Region

    End Class
End Namespace
