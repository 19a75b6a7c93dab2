' Two menu handlers of the device view form load settings from files into the form's in-memory
' device model. The auth-restore handler has CFileImport read a file into a copy of m_DeviceInfo
' and hands the merged copy to AuthRestoreControl. Only when that control's Execute returns True
' are its results copied into the form's data sets; m_DeviceManagementInfo is then replaced, list
' columns are rebuilt and the function tree is refreshed. The old-device-file handler builds a
' register date from the device clock and picks a CFileAccess loader by the selected tree node. It
' then refreshes the list and tree on success, or shows the returned message key.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main.AuthRestore
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main.FileIO
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl

Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits System.Windows.Forms.Form
    Implements Global.DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction

#Region "Declares"

#End Region

#Region "Import DeviceFile Command"

#Region "AuthRestore"
    ''' <summary>
    ''' Works on a copy of m_DeviceInfo, so if the import fails, is cancelled or
    ''' AuthRestoreControl.Execute returns False, the form's device data is left as it was.
    ''' </summary>
    Private Sub mnuAuthRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim clsImport As New CFileImport(Me)
        Dim OutputData As CDevice = Nothing
        ' Copy() gives DeviceData its own instance, so the imported values merged into it below do
        ' not reach m_DeviceInfo until the restore step succeeds.
        Dim DeviceData As CDevice = m_DeviceInfo.Copy()

        ' The VLAN branch is taken only for AuthRootTypeVLAN or AuthUserTypeVLAN. Every other
        ' node, including ones unrelated to authentication, falls through to the non-VLAN branch.
        Dim FunctionType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType = SelectedFunction()

        If FunctionType.Equals(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN) _
                Or FunctionType.Equals(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN) Then

            ' OutputData starts as Nothing and is dereferenced only after a True return, so the
            ' code relies on the import assigning it whenever it reports success. The trailing
            ' True is the same flag later given to AuthRestoreControl in this branch.
            Dim bImported As Boolean = clsImport.ExecuteImportAuthSetting(OutputData, DeviceData, m_DeviceManagementInfo, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath, True)
            Dim MessageBox As CMessageBox = New CMessageBox(m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)

            If bImported = True Then

                ' Only the B02 sets of the imported device are used. Their authentication and
                ' admin settings overwrite both the VLAN and plain sets of the working copy.
                DeviceData.DeviceDataVLAN.Authentication = OutputData.DeviceDataB02VLAN.Authentication
                DeviceData.DeviceDataVLAN.DeviceAdminSetting = OutputData.DeviceDataB02VLAN.DeviceAdminSetting

                DeviceData.DeviceData.Authentication = OutputData.DeviceDataB02.Authentication
                DeviceData.DeviceData.DeviceAdminSetting = OutputData.DeviceDataB02.DeviceAdminSetting


                ' The track type is read before the restore so it can be compared afterwards; that
                ' comparison decides whether the saved track list columns are put back.
                Dim bTrackType As Boolean = IsTrackTypePassword()

                ' The control gets the merged copy plus the conflict and auth-device results from
                ' the import step and the form's current IP-filter and vendor checks. The final
                ' True matches the VLAN import flag.
                Dim AuthRestoreControl As AuthRestoreControl = _
                    New AuthRestoreControl( _
                                            m_DeviceManagementInfo, _
                                            DeviceData, _
                                            Me, _
                                            m_LogFolderPath, _
                                            m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, _
                                            m_HeliosRENNEVOPh21MRPlugin.CryptoKey, _
                                            m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle, _
                                            m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath, _
                                             clsImport.bDeviceConflict, _
                                             clsImport.CanUseAuthDevice, _
                                             CanIpfilterNow(), _
                                             IsVendorKM(), _
                                             True _
                                            )
                ' When Execute returns False nothing is applied and no message is shown here.
                If AuthRestoreControl.Execute() Then

                    ' Authentication, AuthDeviceSetting and Address are read from the VLAN set of
                    ' the result, while DeviceBox and OperationLevel come from the plain set.
                    Dim auth As CAuthentication = AuthRestoreControl.ResultDevice.DeviceDataVLAN.Authentication.Copy()
                    Dim devBox As CDeviceBox = AuthRestoreControl.ResultDevice.DeviceData.DeviceBox.Copy()
                    Dim auth_az As AdminSetting.Permanent.CAuthDeviceSetting = AuthRestoreControl.ResultDevice.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()

                    Dim resultAddress As CAddress = AuthRestoreControl.ResultDevice.DeviceDataVLAN.Address.Copy()

                    Dim resultOPeLv As AdminSetting.Permanent.COperationLevel = AuthRestoreControl.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()

                    ' Each target gets a separate Copy() of the saved value, so the three sets
                    ' never share one instance and a later edit to one cannot change the others.
                    m_DeviceInfo.DeviceDataVLAN.Authentication = auth.Copy()
                    m_DeviceInfo.DeviceDataB01VLAN.Authentication = auth.Copy()
                    m_DeviceInfo.DeviceDataB02VLAN.Authentication = auth.Copy()

                    m_DeviceInfo.DeviceData.DeviceBox = devBox.Copy()
                    m_DeviceInfo.DeviceDataB01.DeviceBox = devBox.Copy()
                    m_DeviceInfo.DeviceDataB02.DeviceBox = devBox.Copy()

                    m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = auth_az.Copy()
                    m_DeviceInfo.DeviceDataB01VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = auth_az.Copy()
                    m_DeviceInfo.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = auth_az.Copy()

                    m_DeviceInfo.DeviceDataVLAN.Address = resultAddress.Copy()
                    m_DeviceInfo.DeviceDataB01VLAN.Address = resultAddress.Copy()
                    m_DeviceInfo.DeviceDataB02VLAN.Address = resultAddress.Copy()

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel = resultOPeLv.Copy()
                    m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.OperationLevel = resultOPeLv.Copy()
                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel = resultOPeLv.Copy()

                    ' The refer-licence setting is written only when the control reports that it
                    ' may be restored; otherwise the form keeps its current value.
                    If AuthRestoreControl.ResultCanRestoreReferLicence = True Then
                        Dim resultReferLicence As AdminSetting.Permanent.CReferLicenceSetting = AuthRestoreControl.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = resultReferLicence.Copy()
                        m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = resultReferLicence.Copy()
                        m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = resultReferLicence.Copy()
                    End If
                    ' When FunctionRestrict is loaded, the whole admin setting of the three plain
                    ' sets is replaced. This overrides the OperationLevel and ReferLicence values
                    ' written just above, while the AuthDeviceSetting written to the VLAN sets
                    ' stays as set.
                    If AuthRestoreControl.ResultManagementInfo.IsLoadFunction(CEnumDefine.EFunction.FunctionRestrict) Then
                        ' B01 and B02 are copied from DeviceData rather than from the result, so
                        ' all three plain sets end up with equal but separate objects.
                        m_DeviceInfo.DeviceData.DeviceAdminSetting = AuthRestoreControl.ResultDevice.DeviceData.DeviceAdminSetting.Copy()
                        m_DeviceInfo.DeviceDataB01.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy()
                        m_DeviceInfo.DeviceDataB02.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy()
                    End If
                    ' The management info is replaced only after all device data is applied, and
                    ' the plugin is then notified with the new object.
                    m_DeviceManagementInfo = AuthRestoreControl.ResultManagementInfo.Copy()
                    m_HeliosRENNEVOPh21MRPlugin.NotifyLastAccessDate(m_DeviceManagementInfo)

                    ' The current column layouts are kept because CreateListColumn rebuilds all of
                    ' them from the new device data.
                    Dim bkUserVLANListColumn As CListView.CListColumnCollection = m_ParameterInfo.UserVLANListColumn
                    Dim bkTrackListColumn As CListView.CListColumnCollection = m_ParameterInfo.TrackListColumn
                    Dim bkUserListColumn As CListView.CListColumnCollection = m_ParameterInfo.UserListColumn
                    m_ParameterInfo.CreateListColumn(m_DeviceInfo)
                    ' The track columns are put back only when the track type is unchanged. If
                    ' restoring switched the password type, the freshly built track columns stay.
                    ' The user and user-VLAN columns are always put back.
                    If Me.IsTrackTypePassword = bTrackType Then
                        m_ParameterInfo.TrackListColumn = bkTrackListColumn
                    End If
                    m_ParameterInfo.UserListColumn = bkUserListColumn
                    m_ParameterInfo.UserVLANListColumn = bkUserVLANListColumn

                    ' The write button is turned off and both the device-info node and the VLAN
                    ' auth node are redrawn, then the selected node is expanded again.
                    m_ParameterInfo.SetEnabledWriteButton(False)
                    Me.FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInfoRootType)
                    Me.FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN)
                    treFunc.SelectedNode.ExpandAll()
                End If
            Else
                ' No message is shown when the user cancelled. Otherwise the flags are tested in a
                ' fixed order and the first match wins; for example, with both bDeviceConflict and
                ' bAuthType set, only Error_DeviceConflict appears.
                If clsImport.UserCancel = False Then
                    If clsImport.bDeviceConflict Then
                        MessageBox.ShowErrorMsg(("Error_DeviceConflict"), "")
                    ElseIf clsImport.bOptionConflict Then
                        MessageBox.ShowErrorMsg(("Error_OptionConflict"), "")
                    ElseIf clsImport.OnSecurity Then
                        MessageBox.ShowErrorMsg(("Error_SecurityModeUnmatch"), "")
                    ElseIf clsImport.bAuthType Then
                        MessageBox.ShowErrorMsg(("Error_AuthType"), "")
                    Else
                        MessageBox.ShowErrorMsg(("Error_FailedImport"), "")
                    End If
                End If
            End If

        Else
            ' In the non-VLAN branch the same import runs with False, and only the plain B02
            ' authentication and admin settings are merged into the working copy.
            Dim bImported As Boolean = clsImport.ExecuteImportAuthSetting(OutputData, DeviceData, m_DeviceManagementInfo, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath, False)
            Dim MessageBox As CMessageBox = New CMessageBox(m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)

            If bImported = True Then

                DeviceData.DeviceData.Authentication = OutputData.DeviceDataB02.Authentication
                DeviceData.DeviceData.DeviceAdminSetting = OutputData.DeviceDataB02.DeviceAdminSetting


                Dim bTrackType As Boolean = IsTrackTypePassword()

                ' The constructor arguments match the VLAN branch except the final flag, which is
                ' False here.
                Dim AuthRestoreControl As AuthRestoreControl = _
                    New AuthRestoreControl( _
                                            m_DeviceManagementInfo, _
                                            DeviceData, _
                                            Me, _
                                            m_LogFolderPath, _
                                            m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, _
                                            m_HeliosRENNEVOPh21MRPlugin.CryptoKey, _
                                            m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle, _
                                            m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath, _
                                             clsImport.bDeviceConflict, _
                                             clsImport.CanUseAuthDevice, _
                                             CanIpfilterNow(), _
                                             IsVendorKM(), _
                                             False _
                                            )
                ' The result is read only from the plain DeviceData set and written only to the
                ' three plain sets; the VLAN sets of m_DeviceInfo are not touched.
                If AuthRestoreControl.Execute() Then

                    Dim auth As CAuthentication = AuthRestoreControl.ResultDevice.DeviceData.Authentication.Copy()
                    Dim devBox As CDeviceBox = AuthRestoreControl.ResultDevice.DeviceData.DeviceBox.Copy()
                    Dim auth_az As AdminSetting.Permanent.CAuthDeviceSetting = AuthRestoreControl.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()

                    Dim resultAddress As CAddress = AuthRestoreControl.ResultDevice.DeviceData.Address.Copy()

                    Dim resultOPeLv As AdminSetting.Permanent.COperationLevel = AuthRestoreControl.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()

                    ' Each plain set receives its own Copy() of every restored value, as in the
                    ' VLAN branch.
                    m_DeviceInfo.DeviceData.Authentication = auth.Copy()
                    m_DeviceInfo.DeviceDataB01.Authentication = auth.Copy()
                    m_DeviceInfo.DeviceDataB02.Authentication = auth.Copy()

                    m_DeviceInfo.DeviceData.DeviceBox = devBox.Copy()
                    m_DeviceInfo.DeviceDataB01.DeviceBox = devBox.Copy()
                    m_DeviceInfo.DeviceDataB02.DeviceBox = devBox.Copy()

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = auth_az.Copy()
                    m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = auth_az.Copy()
                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = auth_az.Copy()

                    m_DeviceInfo.DeviceData.Address = resultAddress.Copy()
                    m_DeviceInfo.DeviceDataB01.Address = resultAddress.Copy()
                    m_DeviceInfo.DeviceDataB02.Address = resultAddress.Copy()

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel = resultOPeLv.Copy()
                    m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.OperationLevel = resultOPeLv.Copy()
                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel = resultOPeLv.Copy()

                    ' Refer-licence data is restored only when the control allows it.
                    If AuthRestoreControl.ResultCanRestoreReferLicence = True Then
                        Dim resultReferLicence As AdminSetting.Permanent.CReferLicenceSetting = AuthRestoreControl.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = resultReferLicence.Copy()
                        m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = resultReferLicence.Copy()
                        m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = resultReferLicence.Copy()
                    End If
                    ' When FunctionRestrict is loaded, this full replacement overrides the
                    ' AuthDeviceSetting, OperationLevel and ReferLicence values written above.
                    If AuthRestoreControl.ResultManagementInfo.IsLoadFunction(CEnumDefine.EFunction.FunctionRestrict) Then
                        m_DeviceInfo.DeviceData.DeviceAdminSetting = AuthRestoreControl.ResultDevice.DeviceData.DeviceAdminSetting.Copy()
                        m_DeviceInfo.DeviceDataB01.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy()
                        m_DeviceInfo.DeviceDataB02.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy()
                    End If
                    ' The new management info is stored and the plugin is notified, as in the VLAN
                    ' branch.
                    m_DeviceManagementInfo = AuthRestoreControl.ResultManagementInfo.Copy()
                    m_HeliosRENNEVOPh21MRPlugin.NotifyLastAccessDate(m_DeviceManagementInfo)

                    Dim bkUserVLANListColumn As CListView.CListColumnCollection = m_ParameterInfo.UserVLANListColumn
                    Dim bkTrackListColumn As CListView.CListColumnCollection = m_ParameterInfo.TrackListColumn
                    Dim bkUserListColumn As CListView.CListColumnCollection = m_ParameterInfo.UserListColumn
                    m_ParameterInfo.CreateListColumn(m_DeviceInfo)
                    ' Same column handling as the VLAN branch: track columns survive only if the
                    ' track type did not change.
                    If Me.IsTrackTypePassword = bTrackType Then
                        m_ParameterInfo.TrackListColumn = bkTrackListColumn
                    End If
                    m_ParameterInfo.UserListColumn = bkUserListColumn
                    m_ParameterInfo.UserVLANListColumn = bkUserVLANListColumn

                    m_ParameterInfo.SetEnabledWriteButton(False)
                    Me.FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInfoRootType)
                    ' The non-VLAN branch redraws AuthRootType instead of AuthRootTypeVLAN.
                    Me.FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType)
                    treFunc.SelectedNode.ExpandAll()
                End If
            Else
                ' Error selection follows the same order as in the VLAN branch, and nothing is
                ' shown on a user cancel.
                If clsImport.UserCancel = False Then
                    If clsImport.bDeviceConflict Then
                        MessageBox.ShowErrorMsg(("Error_DeviceConflict"), "")
                    ElseIf clsImport.bOptionConflict Then
                        MessageBox.ShowErrorMsg(("Error_OptionConflict"), "")
                    ElseIf clsImport.OnSecurity Then
                        MessageBox.ShowErrorMsg(("Error_SecurityModeUnmatch"), "")
                    ElseIf clsImport.bAuthType Then
                        MessageBox.ShowErrorMsg(("Error_AuthType"), "")
                    Else
                        MessageBox.ShowErrorMsg(("Error_FailedImport"), "")
                    End If
                End If
            End If
        End If

    End Sub
#End Region

#Region "Command: File import from old devicefile"

    ''' <summary>
    ''' The data is loaded into m_DeviceInfo through CFileAccess, and the loader's return string
    ''' decides the result: an empty string means success, anything else is a message key.
    ''' </summary>
    Private Sub mnuFileImportFromOldDeviceFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim StringRegisterDate As String = ""
        Dim strErrorMessage As String = ""

#Region "Get current register date from mfp"

        ' The B02 clock is used when its Year is present. A missing or empty Year falls back to
        ' the local current time.
        If Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year Is Nothing _
            OrElse Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0 Then

            StringRegisterDate = DateTime.Now.ToString()

        Else
            ' Year, Month and Day are converted with Convert.ToInt32, so non-numeric text throws a
            ' FormatException and an impossible date throws from the DateTime constructor. The
            ' built value has a midnight time and is formatted with the current culture.
            StringRegisterDate = New DateTime(Convert.ToInt32(Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), _
                                              Convert.ToInt32(Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), _
                                              Convert.ToInt32(Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day)).ToString()
        End If

#End Region

        strErrorMessage = ""

        ' The register date string is handed to CFileAccess when it is created, so it must be
        ' worked out before this line.
        Dim FileAccess As CFileAccess = New CFileAccess(Me, m_ParameterInfo, StringRegisterDate)

        ' curView is captured once and used for the row and count queries, while the list refresh
        ' calls GetTargetView again.
        Dim curView As AbstractMfpView = GetTargetView()
        Dim iRow As Integer
        ' Only three node types are handled. For any other node strErrorMessage stays empty, so
        ' the tree update below still runs even though nothing was loaded.
        Select Case SelectedFunction()
            Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
                ' On success the track list of the target view is rebuilt from m_DeviceInfo.
                strErrorMessage = FileAccess.LoadTrackFromOldDeviceFile(Me.m_DeviceInfo)

                If strErrorMessage = "" Then
                    AbstractMfpView.ListViewTrack(GetTargetView())
                End If

            Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                ' The focused row is saved before loading so it can be restored after the list is
                ' rebuilt; -1 means there was none.
                iRow = AbstractMfpView.GetFocusRowAbbr(curView)

                ' The app options are reloaded from their path before each speed-dial import, so
                ' the loader sees the current saved options.
                m_AppOption = CAppOption.CreateInstance(GetAppOptionPath())

                ' The loader gets the view's total and trailing empty-slot counts and the selected
                ' row, which tell it where the loaded entries may be placed.
                strErrorMessage = FileAccess.LoadAbbrFromOldDeviceFile(AbstractMfpView.AllEmptyCountAbbr4Import(curView), _
                                                                        AbstractMfpView.LaterEmptyCountAbbr4Import(curView), _
                                                                        Me.m_DeviceInfo, _
                                                                        AbstractMfpView.GetSelectRowAbbr(curView), _
                                                                        m_AppOption)
                If strErrorMessage = "" Then
                    ' The list is rebuilt with True, and focus goes back to the saved row only if
                    ' there was one.
                    AbstractMfpView.ListViewAbbr(GetTargetView(), True)
                    If iRow > -1 Then
                        AbstractMfpView.SetFocusRowAbbr(curView, iRow)
                    End If

                End If
            Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN
                ' The VLAN speed-dial case follows the same steps, using the VLAN queries and the
                ' VLAN loader.
                iRow = AbstractMfpView.GetFocusRowAbbrVLAN(curView)
                m_AppOption = CAppOption.CreateInstance(GetAppOptionPath())

                strErrorMessage = FileAccess.LoadVLANAbbrFromOldDeviceFile(AbstractMfpView.AllEmptyCountAbbr4ImportVLAN(curView), _
                                                                        AbstractMfpView.LaterEmptyCountAbbr4ImportVLAN(curView), _
                                                                        Me.m_DeviceInfo, _
                                                                        AbstractMfpView.GetSelectRowAbbrVLAN(curView), _
                                                                        m_AppOption)
                If strErrorMessage = "" Then
                    ' The VLAN list is rebuilt and focus is restored only when a row had been
                    ' focused.
                    AbstractMfpView.ListViewAbbrVLAN(GetTargetView(), True)
                    If iRow > -1 Then
                        AbstractMfpView.SetFocusRowAbbrVLAN(curView, iRow)
                    End If

                End If
        End Select

        ' The tree is updated from m_DeviceInfo only when no error key was returned.
        If strErrorMessage = "" Then

            Me.m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        Else
            ' The key Message_CancelDataLoad is treated as a cancel and produces no dialog. Any
            ' other key is shown as an error.
            If strErrorMessage <> "Message_CancelDataLoad" Then
                Dim MessageBox As CMessageBox = New CMessageBox(Me.m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)
                MessageBox.ShowErrorMsg(strErrorMessage, "")
            End If
        End If

    End Sub

#End Region


#End Region


End Class
End Namespace
