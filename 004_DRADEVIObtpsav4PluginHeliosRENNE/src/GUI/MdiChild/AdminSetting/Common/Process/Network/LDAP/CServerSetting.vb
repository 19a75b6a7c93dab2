' Static helper that links each LDAP server setting type in CConst.TypeAdminSetting to the
' matching child control of an MfpServerSetting panel, so that shared admin-setting code can work
' with the panel through just a control and an enum value. Every public method first casts the
' passed control with GetControlType, then switches on the type to read a child's stored value or
' shown text, return the child itself, or make it visible. GetDefaultData builds the same kind of
' string from a stored LDAP server entry, using the panel's composite controls to pack settings
' that have several fields. InitControl sets up every child from definition items picked by
' GetDefineItem and from the parameter info, and GUIToObject leaves writing back to the panel.
Namespace GUI.MdiChild.AdminSetting.Common.Process.Network.LDAP
Public Class CServerSetting

    ''' <summary>
    ''' Casts with CType, so a control that is not an MfpServerSetting raises InvalidCastException,
    ''' while Nothing comes back as Nothing and the caller fails on its first member access.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting
        Dim ctlControl As GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = _
            CType(objControl, GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting)
        Return ctlControl
    End Function


    ''' <summary>
    ''' get value for checking changed 
    ''' </summary>
    Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, ByVal enmType As Common.CConst.TypeAdminSetting) As String
        ' Starts empty, so an unlisted type, or ctlLdapConnectTest whose branch assigns nothing,
        ' returns the empty string.
        Dim strConstValue As String = ""
        Dim ctlControl As GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
        ' Reads each child's GetValue, the stored form that is compared for changes, whereas
        ' GetDisplayValue reads GetText; note that the enum member ctlLdapAutoLdapSerch maps to
        ' the control ctlLdapAutoLdapSearch.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLdapServerName
                strConstValue = ctlControl.ctlLdapServerName.GetValue
            Case CConst.TypeAdminSetting.ctlLdapServerAddress
                strConstValue = ctlControl.ctlLdapServerAddress.GetValue
            Case CConst.TypeAdminSetting.ctlLdapPortNo
                strConstValue = ctlControl.ctlLdapPortNo.GetValue
            Case CConst.TypeAdminSetting.ctlLdapSslOn
                ' SslOn and the other composite children return one string from GetValue that
                ' stands for several fields; GetDefaultData builds its counterpart from the stored
                ' server entry through the same child's CreateValueList.
                strConstValue = ctlControl.ctlLdapSslOn.GetValue
            Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                strConstValue = ctlControl.ctlLdapCheckCertificate.GetValue
            Case CConst.TypeAdminSetting.ctlLdapSearchBase
                strConstValue = ctlControl.ctlLdapSearchBase.GetValue
            Case CConst.TypeAdminSetting.ctlLdapMaxResult
                strConstValue = ctlControl.ctlLdapMaxResult.GetValue
            Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                strConstValue = ctlControl.ctlLdapAuthSetting.GetValue
            Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                strConstValue = ctlControl.ctlLdapServerAuthMethod.GetValue
            Case CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth
                strConstValue = ctlControl.ctlLdapSearchAttributeAuth.GetValue
            Case CConst.TypeAdminSetting.ctlLdapReferral
                strConstValue = ctlControl.ctlLdapReferral.GetValue
            Case CConst.TypeAdminSetting.ctlLdapSearch
                strConstValue = ctlControl.ctlLdapSearch.GetValue
            Case CConst.TypeAdminSetting.ctlLdapAutoLdapSerch
                strConstValue = ctlControl.ctlLdapAutoLdapSearch.GetValue
            Case CConst.TypeAdminSetting.ctlLdapTimeOut
                strConstValue = ctlControl.ctlLdapTimeOut.GetValue
            ' Matched but left empty, so the connection test control contributes the empty string
            ' rather than reaching another branch.
            Case CConst.TypeAdminSetting.ctlLdapConnectTest
        End Select

        Return strConstValue
    End Function
    ''' <summary>
    ''' get display value 
    ''' </summary>
    Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, ByVal enmType As Common.CConst.TypeAdminSetting) As String
        ' Same branch table as GetDisplayData, but it reads GetText, the text the control shows,
        ' so the result can differ from the stored value; unlisted types and ctlLdapConnectTest
        ' again give the empty string.
        Dim strConstValue As String = ""
        Dim ctlControl As GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLdapServerName
                strConstValue = ctlControl.ctlLdapServerName.GetText
            Case CConst.TypeAdminSetting.ctlLdapServerAddress
                strConstValue = ctlControl.ctlLdapServerAddress.GetText
            Case CConst.TypeAdminSetting.ctlLdapPortNo
                strConstValue = ctlControl.ctlLdapPortNo.GetText
            Case CConst.TypeAdminSetting.ctlLdapSslOn
                strConstValue = ctlControl.ctlLdapSslOn.GetText
            Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                strConstValue = ctlControl.ctlLdapCheckCertificate.GetText
            Case CConst.TypeAdminSetting.ctlLdapSearchBase
                strConstValue = ctlControl.ctlLdapSearchBase.GetText
            Case CConst.TypeAdminSetting.ctlLdapMaxResult
                strConstValue = ctlControl.ctlLdapMaxResult.GetText
            Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                strConstValue = ctlControl.ctlLdapAuthSetting.GetText
            Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                strConstValue = ctlControl.ctlLdapServerAuthMethod.GetText
            Case CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth
                strConstValue = ctlControl.ctlLdapSearchAttributeAuth.GetText
            Case CConst.TypeAdminSetting.ctlLdapReferral
                strConstValue = ctlControl.ctlLdapReferral.GetText
            Case CConst.TypeAdminSetting.ctlLdapSearch
                strConstValue = ctlControl.ctlLdapSearch.GetText
            Case CConst.TypeAdminSetting.ctlLdapAutoLdapSerch
                strConstValue = ctlControl.ctlLdapAutoLdapSearch.GetText
            Case CConst.TypeAdminSetting.ctlLdapTimeOut
                strConstValue = ctlControl.ctlLdapTimeOut.GetText
            Case CConst.TypeAdminSetting.ctlLdapConnectTest
        End Select

        Return strConstValue
    End Function
    ''' <summary>
    ''' get original control
    ''' </summary>
    Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, ByVal enmType As Common.CConst.TypeAdminSetting) As Windows.Forms.Control
        ' Unlike the two readers, this table does return the ctlLdapConnectTest control, and every
        ' other unlisted type returns Nothing, so callers must check for Nothing before using the
        ' result.
        Dim ctlControl As GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLdapServerName
                Return ctlControl.ctlLdapServerName
            Case CConst.TypeAdminSetting.ctlLdapServerAddress
                Return ctlControl.ctlLdapServerAddress
            Case CConst.TypeAdminSetting.ctlLdapPortNo
                Return ctlControl.ctlLdapPortNo
            Case CConst.TypeAdminSetting.ctlLdapSslOn
                Return ctlControl.ctlLdapSslOn
            Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                Return ctlControl.ctlLdapCheckCertificate
            Case CConst.TypeAdminSetting.ctlLdapSearchBase
                Return ctlControl.ctlLdapSearchBase
            Case CConst.TypeAdminSetting.ctlLdapMaxResult
                Return ctlControl.ctlLdapMaxResult
            Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                Return ctlControl.ctlLdapAuthSetting
            Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                Return ctlControl.ctlLdapServerAuthMethod
            Case CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth
                Return ctlControl.ctlLdapSearchAttributeAuth
            Case CConst.TypeAdminSetting.ctlLdapReferral
                Return ctlControl.ctlLdapReferral
            Case CConst.TypeAdminSetting.ctlLdapSearch
                Return ctlControl.ctlLdapSearch
            Case CConst.TypeAdminSetting.ctlLdapAutoLdapSerch
                Return ctlControl.ctlLdapAutoLdapSearch
            Case CConst.TypeAdminSetting.ctlLdapTimeOut
                Return ctlControl.ctlLdapTimeOut
            Case CConst.TypeAdminSetting.ctlLdapConnectTest
                Return ctlControl.ctlLdapConnectTest
            Case Else : Return Nothing
        End Select
    End Function


    ''' <summary>
    ''' Get default data of DeviceAdminSetting
    ''' </summary>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, ByVal enmType As Common.CConst.TypeAdminSetting, ByVal objControl As Windows.Forms.Control, ByVal intIndex As Integer) As String
        ' Reads from the device setting passed in rather than from the panel; intIndex picks the
        ' entry in ServerList and must be a valid position in that list.
        Dim strConstValue As String = ""
        ' Covers the same types as GetDisplayData, including the empty ctlLdapConnectTest branch,
        ' so for a given type the two strings can be compared to detect an edit.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLdapServerName
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).ServerName

            Case CConst.TypeAdminSetting.ctlLdapServerAddress
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).ServerAddress

            Case CConst.TypeAdminSetting.ctlLdapPortNo
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).PortNo

            Case CConst.TypeAdminSetting.ctlLdapSslOn
                ' SSL needs both the on/off flag and the SSL port, so the panel's ctlLdapSslOn
                ' packs them into one string; objControl is cast only in this branch and the three
                ' other composite branches, so a non-panel control fails only for those four
                ' types.
                strConstValue = GetControlType(objControl).ctlLdapSslOn.CreateValueList( _
                        objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).IsSslOn _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).SslPortNo _
                        )

            Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                ' The five certificate check flags are passed in a fixed order: expiration date,
                ' CN, key directions, chain, lapse confirmation. InitControl passes the five
                ' definition items to the same control in that same order.
                strConstValue = GetControlType(objControl).ctlLdapCheckCertificate.CreateValueList( _
                        objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).VerificationStrength.IsExpirationDate _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).VerificationStrength.IsCN _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).VerificationStrength.IsKeyDirections _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).VerificationStrength.IsChain _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).VerificationStrength.IsLapseConfirmation _
                        )

            Case CConst.TypeAdminSetting.ctlLdapSearchBase
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).SearchBase

            Case CConst.TypeAdminSetting.ctlLdapMaxResult
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).MaxResult

            Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                ' Combines the authentication method with the user, password-enable flag, password
                ' and domain of the first AuthenticationUserList entry only, so that list must
                ' hold at least one entry whenever this type is requested.
                strConstValue = GetControlType(objControl).ctlLdapAuthSetting.CreateValueList( _
                        objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).AuthenticationMethod _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).AuthenticationUserList.Item(0).User _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).AuthenticationUserList.Item(0).IsPasswordEnable _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).AuthenticationUserList.Item(0).Password _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).AuthenticationUserList.Item(0).DomainName _
                        )

            Case CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth
                ' Packs the enable flag together with the search attribute text into the control's
                ' value string.
                strConstValue = GetControlType(objControl).ctlLdapSearchAttributeAuth.CreateValueList( _
                        objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).SearchAttributeAuth.IsEnable _
                        , objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).SearchAttributeAuth.SearchAttribute _
                        )

            Case CConst.TypeAdminSetting.ctlLdapReferral
                ' Referral and the auto-search enable flag become text through ToString rather
                ' than through a control's value list.
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).IsReferral.ToString()

            Case CConst.TypeAdminSetting.ctlLdapSearch
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).LdapSearch

            Case CConst.TypeAdminSetting.ctlLdapAutoLdapSerch
                ' Only the IsEnable flag of AutoLdapSearch stands for the whole auto-search
                ' setting here.
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).AutoLdapSearch.IsEnable.ToString

            Case CConst.TypeAdminSetting.ctlLdapTimeOut
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).TimeOut
            Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                ' Case order carries no meaning here, because each type matches exactly one
                ' branch; this one corresponds to the ctlLdapServerAuthMethod branch of the
                ' readers.
                strConstValue = objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList.Item(intIndex).ServerAuthenticationMethod
            Case CConst.TypeAdminSetting.ctlLdapConnectTest
        End Select
        Return strConstValue
    End Function

    ''' <summary>
    ''' VisibleTargetPanel
    ''' </summary>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, ByVal enmType As Common.CConst.TypeAdminSetting)
        ' Only switches the chosen child on; the other children keep whatever Visible state they
        ' had, and an unlisted type changes nothing.
        Dim ctlControl As GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLdapServerName
                ctlControl.ctlLdapServerName.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapServerAddress
                ctlControl.ctlLdapServerAddress.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapPortNo
                ctlControl.ctlLdapPortNo.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapSslOn
                ctlControl.ctlLdapSslOn.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                ctlControl.ctlLdapCheckCertificate.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapSearchBase
                ctlControl.ctlLdapSearchBase.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapMaxResult
                ctlControl.ctlLdapMaxResult.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                ctlControl.ctlLdapAuthSetting.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                ctlControl.ctlLdapServerAuthMethod.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth
                ctlControl.ctlLdapSearchAttributeAuth.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapReferral
                ctlControl.ctlLdapReferral.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapSearch
                ctlControl.ctlLdapSearch.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapAutoLdapSerch
                ctlControl.ctlLdapAutoLdapSearch.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapTimeOut
                ctlControl.ctlLdapTimeOut.Visible = True
            Case CConst.TypeAdminSetting.ctlLdapConnectTest
                ctlControl.ctlLdapConnectTest.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' deliver data on GUI objects to object ( DeviceAdminSetting will be saved as a result )
    ''' </summary>
    Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
        ' Copying the GUI values into the setting object is done entirely by the panel's own
        ' GUIToObject; this wrapper adds only the cast.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub
    ''' <summary>
    ''' Initialize control
    ''' </summary>
    Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV719.CDevice)
        ' Every child is initialised in one pass with the panel's shared ToolTip1 and
        ' objParameterInfo; objDevice is read only for the FIPS-mode flag passed to
        ' GetLdapAuthMethodItemList.
        Dim ctlControl As GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
        ctlControl.ctlLdapServerName.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapServerName), _
        GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
        ctlControl.ToolTip1, _
        objParameterInfo, CConst.IsReadOnly.No _
        , CConst.DoDispValueOnSpread.Yes)
        ctlControl.ctlLdapServerAddress.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapServerAddress), _
        GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
        ctlControl.ToolTip1, _
        objParameterInfo, CConst.IsReadOnly.No _
        , CConst.DoDispValueOnSpread.Yes)
        ctlControl.ctlLdapPortNo.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapPortNo), _
        GUI.UserComponent.PsaInputText.ControlType.PortNumber, _
        ctlControl.ToolTip1, _
        objParameterInfo, CConst.IsReadOnly.No _
        , CConst.DoDispValueOnSpread.Yes)
        ' The SSL control receives the SSL port definition item with the PortNumber input type,
        ' pairing its on/off switch with a port entry; the Manage on/off messages label the switch
        ' and the port title comes from the resource ColumnName_LdapPortNo.
        ctlControl.ctlLdapSslOn.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapSslPortNo), _
        GUI.UserComponent.PsaInputText.ControlType.PortNumber, _
        ctlControl.ToolTip1, _
        objParameterInfo, _
        objParameterInfo.ManageOnMessage, _
        objParameterInfo.ManageOffMessage, _
        Library.CResource.GetResource("ColumnName_LdapPortNo", "", ""), _
        CConst.DoControlEnable.No, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        ' Receives one definition item per certificate check flag, in the order GetDefaultData
        ' uses for the VerificationStrength flags.
        ctlControl.ctlLdapCheckCertificate.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapExpirationDate), _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapCN), _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapKeyDirections), _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapChain), _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapLapseConfirmation), _
        ctlControl.ToolTip1, _
        objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        ' Uses input type All, unlike the AlphabetAndNumeric text fields, and the general On/Off
        ' messages rather than the Manage messages used for SSL.
        ctlControl.ctlLdapSearchAttributeAuth.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth), _
        GUI.UserComponent.PsaInputText.ControlType.All, _
        ctlControl.ToolTip1, _
        objParameterInfo, _
        objParameterInfo.OnMessage, _
        objParameterInfo.OffMessage, _
        Library.CResource.GetResource("GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapSearchAttributeAuth_lblTitleName_Acs", "", ""), _
        CConst.DoControlEnable.No, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        ctlControl.ctlLdapSearchBase.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapSearchBase), _
        GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
        ctlControl.ToolTip1, _
        objParameterInfo, CConst.IsReadOnly.No _
        , CConst.DoDispValueOnSpread.Yes)
        ' MaxResult and TimeOut both use the ValueArea input type, unlike the text and port
        ' fields.
        ctlControl.ctlLdapMaxResult.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapMaxResult), _
        GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
        ctlControl.ToolTip1, _
        objParameterInfo, CConst.IsReadOnly.No _
         , CConst.DoDispValueOnSpread.Yes)

        ' Receives the whole Server definition object rather than a single item, since
        ' GetDefineItem has no branch for ctlLdapAuthSetting; the choice list depends on the
        ' device's IsFipsModeEnable flag.
        ctlControl.ctlLdapAuthSetting.InitControl( _
        Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server, _
        Utility.CAdmin.GetLdapAuthMethodItemList( _
        objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable), _
        objParameterInfo, _
        ctlControl.ToolTip1, _
         CConst.DoDispValueOnSpread.Yes)
        ' Server authentication method and LDAP search are choice controls fed by item lists from
        ' Utility.CAdmin, each with its own definition item.
        ctlControl.ctlLdapServerAuthMethod.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapServerAuthMethod), _
        Utility.CAdmin.GetLdapServerAuthMethodItemList, _
        ctlControl.ToolTip1, _
        objParameterInfo _
        , CConst.DoDispValueOnSpread.Yes)
        ' Referral and auto search are switches built only from message pairs, with no definition
        ' item; Referral uses MsgFuncON and MsgFuncOFF, while auto search uses OnMessage and
        ' OffMessage.
        ctlControl.ctlLdapReferral.InitControl( _
        objParameterInfo.MsgFuncON, _
        objParameterInfo.MsgFuncOFF, _
        ctlControl.ToolTip1, _
        objParameterInfo _
         , CConst.DoDispValueOnSpread.Yes)
        ctlControl.ctlLdapSearch.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapSearch), _
        Utility.CAdmin.GetLdapSearchItemList, _
        ctlControl.ToolTip1, _
        objParameterInfo _
         , CConst.DoDispValueOnSpread.Yes)

        ctlControl.ctlLdapTimeOut.InitControl( _
        GetDefineItem(CConst.TypeAdminSetting.ctlLdapTimeOut), _
        GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
        ctlControl.ToolTip1, _
        objParameterInfo, CConst.IsReadOnly.No _
         , CConst.DoDispValueOnSpread.Yes)

        ctlControl.ctlLdapAutoLdapSearch.InitControl( _
        objParameterInfo.OnMessage, _
        objParameterInfo.OffMessage, _
        ctlControl.ToolTip1, _
        objParameterInfo _
         , CConst.DoDispValueOnSpread.Yes)
    End Sub
    ''' <summary>
    ''' Get defined infomation
    ''' </summary>
    Private Shared Function GetDefineItem(ByVal enmType As Common.CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
        ' Maps a setting type to its validation definition under
        ' DefDeviceInfoDetail_Ldap.ServerList.Server. It also covers sub-item types, the SSL port
        ' and the five certificate flags, that the panel readers do not. It returns Nothing for
        ' ctlLdapConnectTest and for every other type, including ctlLdapAuthSetting and
        ' ctlLdapAutoLdapSerch.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLdapServerName
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.ServerName
            Case CConst.TypeAdminSetting.ctlLdapServerAddress
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.ServerAddress
            Case CConst.TypeAdminSetting.ctlLdapPortNo
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.PortNo
            Case CConst.TypeAdminSetting.ctlLdapSslOn
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.SslOn
            Case CConst.TypeAdminSetting.ctlLdapSslPortNo
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.SslPortNo
            Case CConst.TypeAdminSetting.ctlLdapExpirationDate
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.VerificationStrength.ExpirationDate
            Case CConst.TypeAdminSetting.ctlLdapCN
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.VerificationStrength.CN
            Case CConst.TypeAdminSetting.ctlLdapKeyDirections
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.VerificationStrength.KeyDirections
            Case CConst.TypeAdminSetting.ctlLdapChain
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.VerificationStrength.Chain
            Case CConst.TypeAdminSetting.ctlLdapLapseConfirmation
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.VerificationStrength.LapseConfirmation
            Case CConst.TypeAdminSetting.ctlLdapSearchBase
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.SearchBase
            Case CConst.TypeAdminSetting.ctlLdapMaxResult
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.MaxResult
            Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.ServerAuthenticationMethod
            Case CConst.TypeAdminSetting.ctlLdapSearchAttributeAuth
                ' For the search attribute type only the SearchAttribute item is returned, not the
                ' definition of its enable flag.
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.SearchAttributeAuth.SearchAttribute
            Case CConst.TypeAdminSetting.ctlLdapReferral
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.Referral
            Case CConst.TypeAdminSetting.ctlLdapSearch
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.LdapSearch
            Case CConst.TypeAdminSetting.ctlLdapTimeOut
                Return Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server.TimeOut
            Case CConst.TypeAdminSetting.ctlLdapConnectTest
                Return Nothing
            Case Else : Return Nothing
        End Select
    End Function
End Class
End Namespace
