' Reads the drag-data object that the plugin keeps on the clipboard and reports its device
' management info, its device type, or how many address book, track or user entries it holds. For
' the counts, each known data-object version key is tried in a fixed order, and the legacy V2
' payload is the last fallback. The form also runs the authentication-mode change wizard. If a
' needed restart is confirmed, the device is restarted and the form closes. Otherwise the wizard's
' results are copied into m_DeviceInfo's main, B01, B02 and VLAN data sets, then list columns and
' screens are rebuilt. The clipboard readers share GetFromClipboard; the wizard handler shares
' m_DeviceInfo, m_DeviceManagementInfo and m_ParameterInfo with the rest of the form.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v2.Plugin
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

Namespace GUI.Main
    Partial Public Class FDeviceView
        Inherits Form
#Region "変数宣言"

        'Log Folder

#End Region

        ''' <summary>
        ''' Clipboard上のデバイス管理情報を取得する。
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function ClipBoardDeviceManagementInfo() As InterfaceDefine.DeviceManagement.CDeviceManagementInfo
            ' Any exception raised while reading the clipboard is swallowed, and the caller gets
            ' Nothing, the same result as an empty clipboard.
            Try
                Dim dragData As InterfaceDefine.Transfer.CDragData = GetFromClipboard()
                ' The null-conditional operator yields Nothing when the plugin returned no drag
                ' data, so no explicit null check is needed here.
                Return dragData?.DeviceManagementInfo
            Catch ex As Exception

            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' Clipboard上のデバイスタイプを取得する。
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function ClipBoardDeviceType() As InterfaceDefine.Transfer.CDragData.ETransferDeviceType
            ' This function returns an enum, which is a value type, so every Return Nothing below
            ' gives the enum's default (zero) value rather than a null reference.
            Try
                Dim dragData As InterfaceDefine.Transfer.CDragData = GetFromClipboard()
                If dragData Is Nothing Then
                    ' Callers cannot tell "no drag data" apart from drag data whose DeviceType is
                    ' the zero-valued member.
                    Return Nothing
                End If
                Return dragData.DeviceType
            Catch ex As Exception

            End Try
            ' Reached only when an exception was caught; the result is again the enum's default
            ' value.
            Return Nothing
        End Function

        ''' <summary>
        ''' Clipboard上のDragDataを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetFromClipboard() As InterfaceDefine.Transfer.CDragData
            ' Every clipboard reader in this form goes through this plugin call, so how the
            ' clipboard content is decoded into CDragData is decided by the plugin, not by the
            ' form.
            Return m_HeliosRENNEVOPh21MRPlugin.GetFromClipboard()
        End Function

        ''' <summary>
        ''' Clipboard上のアドレス帳の件数を返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function ClipBoardCountAbbr() As Integer
            ' Returns 0 when there is no drag data, when the data is not address book data, or
            ' when any step throws, so a zero count does not distinguish these cases.
            Try
                Dim dragData As InterfaceDefine.Transfer.CDragData = GetFromClipboard()
                If dragData Is Nothing Then
                    Return 0
                End If
                ' The DataType check keeps a track or user payload from being cast to an address
                ' collection further down.
                If dragData.DataType <> InterfaceDefine.Transfer.CDragData.ETransferDataType.eAbbr Then
                    Return 0
                End If

                ' Each collection is created only to read its VersionKey. Keys are tried newest
                ' first, and the first match wins. For example, a payload holding both V719 and
                ' V422 keys reports the V719 count. V719 data is counted through DataCount on the
                ' stored object without a cast; older versions are cast to their concrete
                ' collection type and counted through Count.
                Dim objCollectionV719 As New DataObjectV719.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollectionV719.VersionKey) Then
                    Return dragData.GetData(objCollectionV719.VersionKey).DataCount
                End If

                Dim objCollectionV422 As New DataObjectV422.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollectionV422.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV422.VersionKey), DataObjectV422.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollectionV421 As New DataObjectV421.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollectionV421.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV421.VersionKey), DataObjectV421.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollectionV42 As New DataObjectV42.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollectionV42.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV42.VersionKey), DataObjectV42.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollectionV41 As New DataObjectV41.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollectionV41.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV41.VersionKey), DataObjectV41.Device.Address.CAbbrCollection).Count
                End If

                ' The order continues V345, then V401, then V34, so a payload carrying more than
                ' one of these reports the first one found in this order.
                Dim objCollection345 As New DataObjectV345.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollection345.VersionKey) Then
                    Return CType(dragData.GetData(objCollection345.VersionKey), DataObjectV345.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollection401 As New DataObjectV401.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollection401.VersionKey) Then
                    Return CType(dragData.GetData(objCollection401.VersionKey), DataObjectV401.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollection34 As New DataObjectV34.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollection34.VersionKey) Then
                    Return CType(dragData.GetData(objCollection34.VersionKey), DataObjectV34.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollection322 As New DataObjectV322.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollection322.VersionKey) Then
                    Return CType(dragData.GetData(objCollection322.VersionKey), DataObjectV322.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollection40 As New DataObjectV40.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollection40.VersionKey) Then
                    Return CType(dragData.GetData(objCollection40.VersionKey), DataObjectV40.Device.Address.CAbbrCollection).Count
                End If

                ' From here on the probed types come from the v3 and then v2 namespaces rather
                ' than the v4 DataObject namespaces used above.
                Dim objCollection32 As New v3.DataObjectV32.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollection32.VersionKey) Then
                    Return CType(dragData.GetData(objCollection32.VersionKey), v3.DataObjectV32.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollection31 As New v3.DataObjectV31.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollection31.VersionKey) Then
                    Return CType(dragData.GetData(objCollection31.VersionKey), v3.DataObjectV31.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollection30 As New v3.DataObjectV30.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollection30.VersionKey) Then
                    Return CType(dragData.GetData(objCollection30.VersionKey), v3.DataObjectV30.Device.Address.CAbbrCollection).Count
                End If

                Dim objCollectionV2 As New v2.DataObjectV23.Device.Address.CAbbrCollection
                If dragData.ContainsData(objCollectionV2.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV2.VersionKey), v2.DataObjectV23.Device.Address.CAbbrCollection).Count
                End If

                ' Last resort when no version key matched. If V2Data is Nothing, .Count throws; if
                ' it holds another type, CType throws. Both are caught, and the method returns 0.
                Return CType(dragData.V2Data, v2.DataObject.Device.Address.CAbbrCollection).Count
            Catch
            End Try

            Return 0
        End Function

        ''' <summary>
        ''' Clipboard上のトラック情報の件数を返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function ClipBoardCountTrack() As Integer
            ' Same pattern as ClipBoardCountAbbr, but only the V719 and V23 track collections are
            ' probed before the V2Data fallback.
            Try
                Dim dragData As InterfaceDefine.Transfer.CDragData = GetFromClipboard()
                If dragData Is Nothing Then
                    Return 0
                End If
                ' Only eTrack payloads are counted; any other data type gives 0 without inspecting
                ' the contents.
                If dragData.DataType <> InterfaceDefine.Transfer.CDragData.ETransferDataType.eTrack Then
                    Return 0
                End If

                Dim objCollectionV719 As New DataObjectV719.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(objCollectionV719.VersionKey) Then
                    ' V719 is read through DataCount on the stored object, with no cast to
                    ' CTrackInfoCollection.
                    Return dragData.GetData(objCollectionV719.VersionKey).DataCount
                End If

                Dim objCollectionV2 As New v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(objCollectionV2.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV2.VersionKey), v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection).Count
                End If

                ' A missing or mismatched V2Data throws inside the Try, and the method returns 0.
                Return CType(dragData.V2Data, v2.DataObject.Device.UserAuth.CTrackInfoCollection).Count
            Catch
            End Try

            Return 0
        End Function

        ''' <summary>
        ''' Clipboard上のユーザー情報の件数を返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function ClipBoardCountUser() As Integer
            ' Same pattern for user data. Probe order is V719, V34, V40, then v3 V32, V31, V30,
            ' then v2 V23, then the V2Data fallback.
            Try
                Dim dragData As InterfaceDefine.Transfer.CDragData = GetFromClipboard()
                If dragData Is Nothing Then
                    Return 0
                End If
                ' Non-user payloads give 0 before any collection is created.
                If dragData.DataType <> InterfaceDefine.Transfer.CDragData.ETransferDataType.eUser Then
                    Return 0
                End If

                Dim objCollectionV719 As New DataObjectV719.Device.UserAuth.CUserInfoCollection()
                If dragData.ContainsData(objCollectionV719.VersionKey) Then
                    Return dragData.GetData(objCollectionV719.VersionKey).DataCount
                End If

                ' V34 is probed before V40 here, so a payload carrying both keys reports the V34
                ' count.
                Dim objCollection34 As New DataObjectV34.Device.UserAuth.CUserInfoCollection()
                If dragData.ContainsData(objCollection34.VersionKey) Then
                    Return CType(dragData.GetData(objCollection34.VersionKey), DataObjectV34.Device.UserAuth.CUserInfoCollection).Count
                End If

                Dim objCollection40 As New DataObjectV40.Device.UserAuth.CUserInfoCollection()
                If dragData.ContainsData(objCollection40.VersionKey) Then
                    Return CType(dragData.GetData(objCollection40.VersionKey), DataObjectV40.Device.UserAuth.CUserInfoCollection).Count
                End If

                Dim objCollectionV3_32 As New v3.DataObjectV32.Device.UserAuth.CUserInfoCollection()
                If dragData.ContainsData(objCollectionV3_32.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV3_32.VersionKey), v3.DataObjectV32.Device.UserAuth.CUserInfoCollection).Count
                End If

                Dim objCollectionV3_31 As New v3.DataObjectV31.Device.UserAuth.CUserInfoCollection()
                If dragData.ContainsData(objCollectionV3_31.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV3_31.VersionKey), v3.DataObjectV31.Device.UserAuth.CUserInfoCollection).Count
                End If

                Dim objCollectionV3_30 As New v3.DataObjectV30.Device.UserAuth.CUserInfoCollection()
                If dragData.ContainsData(objCollectionV3_30.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV3_30.VersionKey), v3.DataObjectV30.Device.UserAuth.CUserInfoCollection).Count
                End If

                Dim objCollectionV2 As New v2.DataObjectV23.Device.UserAuth.CUserInfoCollection()
                If dragData.ContainsData(objCollectionV2.VersionKey) Then
                    Return CType(dragData.GetData(objCollectionV2.VersionKey), v2.DataObjectV23.Device.UserAuth.CUserInfoCollection).Count
                End If

                ' Any failure in the cast or the Count call is caught, and the method returns 0.
                Return CType(dragData.V2Data, v2.DataObject.Device.UserAuth.CUserInfoCollection).Count
            Catch
            End Try

            Return 0
        End Function

        ''' <summary>
        ''' Has no Handles clause and an empty body, so this declaration alone does nothing when the
        ''' form is activated.
        ''' </summary>
        Private Sub FDeviceView_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        End Sub

        ''' <summary>
        ''' 認証関連のバリデータ（ウィザード機能用）
        ''' </summary>
        ''' <param name="objDeviceData">[IO]検証前後の認証情報</param>
        ''' <param name="objDeviceInfo">[I] デバイスデータ</param>
        ''' <remarks></remarks>
        Private Sub AuthValidatorAfterWizard(ByRef objDeviceData As DataObjectV719.Device.CDeviceData, ByVal objDeviceInfo As DataObjectV719.CDevice)

            '認証
            '認証バリデーション
            '認証方式チェック
            Dim ErrMessage_Auth As String = ""
            ' These three locals receive the outputs of CAuthSetting.Validator. They are not
            ' returned or passed on, so only changes the validators make to objDeviceData reach
            ' the caller.
            Dim ErrItemName_Auth() As String = Nothing
            Dim AuthSetting_Auth() As Define.Constant.Fixed.AUTH_SETTING = Nothing

            ' Validates the authentication settings against the security settings and the device's
            ' SupportFunction list, both taken from objDeviceData.
            Call Utility.CAuthSetting.Validator(objDeviceData.Authentication.AuthSetting _
                                                , objDeviceData.DeviceAdminSetting.PermanentSetting.Security _
                                                , ErrMessage_Auth _
                                                , ErrItemName_Auth _
                                                , AuthSetting_Auth _
                                                , objDeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction)

            ' Track validation takes the edited track collection from objDeviceData. It also takes
            ' the B02 track collection and mono flag from objDeviceInfo, so both arguments must be
            ' non-null.
            Call Utility.CTrack.AllValidator(objDeviceData.Authentication.AuthSetting _
                                    , objDeviceData.DeviceAdminSetting.PermanentSetting.Security _
                                    , objDeviceData.Authentication.TrackCollection _
                                    , objDeviceInfo.DeviceDataB02.Authentication.TrackCollection _
                                    , objDeviceInfo.IsMonoMachine)
            ' User validation depends on the track collection validated in the previous call, plus
            ' the track-visibility result computed from objDeviceInfo. That is why it runs after
            ' the track validator.
            Call Utility.CUser.AllValidator(objDeviceData.Authentication.AuthSetting _
                                    , objDeviceData.DeviceAdminSetting.PermanentSetting.Security _
                                    , objDeviceData.Authentication.TrackCollection _
                                    , Utility.CUser.IsVisibleTrackSetting(objDeviceInfo) _
                                    , objDeviceData.Authentication.UserCollection _
                                    , objDeviceInfo.DeviceDataB02.Authentication.UserCollection _
                                    , objDeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting _
                                    , objDeviceInfo.IsMonoMachine)

        End Sub

        ''' <summary>
        ''' 認証方式切り替えボタン押下時の処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub mnuAuthModeChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' Has no Handles clause, so it runs only if the menu's Click event is wired to it
            ' elsewhere in the form.
            Dim rennevoWizard As GUI.Main.ChangeAuthMode.CWizardControl
            Dim isVLAN As Boolean = False
            Dim oldPwType As Boolean = False

            'Hide Vlan Screen in Wizard
            isVLAN = False

            ' The selected tree node decides which branch applies the wizard's result: the VLAN
            ' authentication root selects the VLAN branch; any other node selects the normal
            ' branch.
            If SelectedFunction() = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN Then
                isVLAN = True
            End If

            ' The wizard receives the current management and device info, the plugin's template,
            ' folders, crypto key, title and help path, and this form. It works on these and
            ' exposes its output through ResultDevice and ResultManagementInfo.
            rennevoWizard = New GUI.Main.ChangeAuthMode.CWizardControl(m_DeviceManagementInfo, m_DeviceInfo, m_HeliosRENNEVOPh21MRPlugin.Template, Me, m_LogFolderPath, m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, m_HeliosRENNEVOPh21MRPlugin.CryptoKey, m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath, isVLAN)

            'Check Printer Function enable
            Dim enableUbiquitous As Boolean = False
            ' enableUbiquitous is True when either the client or the storage function of the
            ' ubiquitous print setting is enabled. It is passed to CheckRestartRequired in both
            ' branches.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.UbiquitousPrintSetting.ClientFuncSetting.IsEnable OrElse m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.UbiquitousPrintSetting.StorageFuncSetting.IsEnable Then
                enableUbiquitous = True
            Else
                enableUbiquitous = False
            End If

            '認証設定ウィザード実行
            oldPwType = IsTrackTypePassword()
            ' When Execute returns False, nothing in m_DeviceInfo, m_DeviceManagementInfo or
            ' m_ParameterInfo is touched.
            If rennevoWizard.Execute() Then
                If isVLAN = True Then
                    If isVLAN = True Then
                        oldPwType = False
                    End If
                    ' Compares the VLAN authentication mode still held in m_DeviceInfo with the
                    ' wizard's result. This must run before the copies below, because they
                    ' overwrite the old mode.
                    If CheckRestartRequired(enableUbiquitous, m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthenticateMode, rennevoWizard.ResultDevice.DeviceDataVLAN.Authentication.AuthSetting.AuthenticateMode) Then
                        ' If the user answers No, no restart is done, and execution falls through
                        ' to apply the wizard result as if no restart were required.
                        If m_MessageBox.ShowYesNoMsg("Message_RestartConfirm") = DialogResult.Yes Then
                            '本体再起動呼出し
                            Dim deviceRestart As New SdkLibV719.ComSequence.CDeviceRestartSequence(m_DeviceInfo, m_LogFolderPath, m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, m_HeliosRENNEVOPh21MRPlugin.CryptoKey)
                            ' The restart sequence is built from m_DeviceInfo and
                            ' m_DeviceManagementInfo, which still hold the values from before the
                            ' wizard at this point.
                            deviceRestart.DeviceManagementInfo = m_DeviceManagementInfo
                            deviceRestart.Execute()
                            ' A failed restart only shows an error; the form is still closed
                            ' below.
                            If Not deviceRestart.ExecuteResult Then
                                m_MessageBox.ShowErrorMsg("Message_RestartError", "")
                            End If
                            '再起動が必要な設定を変更した場合 連続で設定変更出来ないようにするため ClosedForm
                            Me.Close()
                            ' Returning after Close skips applying the wizard's result to this
                            ' form's data.
                            Return
                        End If
                    End If

                    '認証設定を反映する
                    m_DeviceInfo.AdminDeviceInfo = rennevoWizard.ResultDevice.AdminDeviceInfo.Copy
                    ' The main data set takes the wizard's authentication. B01 and B02 then each
                    ' get their own Copy() of the main set rather than a shared reference, so the
                    ' three stay equal but separate.
                    m_DeviceInfo.DeviceData.Authentication = rennevoWizard.ResultDevice.DeviceData.Authentication.Copy()
                    m_DeviceInfo.DeviceDataB01.Authentication = m_DeviceInfo.DeviceData.Authentication.Copy()
                    m_DeviceInfo.DeviceDataB02.Authentication = m_DeviceInfo.DeviceData.Authentication.Copy()
                    ' Both branches apply the normal and the VLAN authentication results; the
                    ' branches differ in which restart check, address book, columns and screens
                    ' they handle.
                    m_DeviceInfo.DeviceDataVLAN.Authentication = rennevoWizard.ResultDevice.DeviceDataVLAN.Authentication.Copy()
                    m_DeviceInfo.DeviceDataB01VLAN.Authentication = m_DeviceInfo.DeviceDataVLAN.Authentication.Copy()
                    m_DeviceInfo.DeviceDataB02VLAN.Authentication = m_DeviceInfo.DeviceDataVLAN.Authentication.Copy()

                    ' DeviceBox and OperationLevel are applied only to the main, B01 and B02 sets,
                    ' never to the VLAN sets.
                    m_DeviceInfo.DeviceData.DeviceBox = rennevoWizard.ResultDevice.DeviceData.DeviceBox.Copy()
                    m_DeviceInfo.DeviceDataB01.DeviceBox = m_DeviceInfo.DeviceData.DeviceBox.Copy()
                    m_DeviceInfo.DeviceDataB02.DeviceBox = m_DeviceInfo.DeviceData.DeviceBox.Copy()

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel = rennevoWizard.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()
                    m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.OperationLevel = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()
                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()

                    ' In the VLAN branch the address book is copied into the three VLAN sets only,
                    ' and only when the wizard's management info marks the address function as
                    ' loaded.
                    If rennevoWizard.ResultManagementInfo.IsLoadFunction(CEnumDefine.EFunction.eFunc_Address) Then
                        'アドレス帳の読込みを行っていた場合、アドレス帳を反映
                        m_DeviceInfo.DeviceDataVLAN.Address = rennevoWizard.ResultDevice.DeviceDataVLAN.Address.Copy()
                        m_DeviceInfo.DeviceDataB01VLAN.Address = m_DeviceInfo.DeviceDataVLAN.Address.Copy()
                        m_DeviceInfo.DeviceDataB02VLAN.Address = m_DeviceInfo.DeviceDataVLAN.Address.Copy()
                    End If

                    ' When device admin settings were loaded, the whole DeviceAdminSetting is
                    ' replaced. This also replaces the OperationLevel assigned a few lines above
                    ' with the wizard's value.
                    If rennevoWizard.ResultManagementInfo.IsLoadFunction(CEnumDefine.EFunction.eFunc_DeviceAdmin) Then
                        'デバイス管理の読込みを行っていた場合、デバイス管理を反映
                        m_DeviceInfo.DeviceData.DeviceAdminSetting = rennevoWizard.ResultDevice.DeviceData.DeviceAdminSetting.Copy()
                        m_DeviceInfo.DeviceDataB01.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy()
                        m_DeviceInfo.DeviceDataB02.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy()
                    End If

                    'デバイス管理情報を反映
                    m_DeviceManagementInfo = rennevoWizard.ResultManagementInfo.Copy()
                    '操作日時を更新
                    m_HeliosRENNEVOPh21MRPlugin.NotifyLastAccessDate(m_DeviceManagementInfo)

                    ' CreateListColumn rebuilds column layouts from the device data. The user VLAN
                    ' columns are saved first and restored afterwards, so the user's layout
                    ' survives the refresh.
                    Dim oldUserListVLANColumn As MainControl.CListView.CListColumnCollection
                    oldUserListVLANColumn = m_ParameterInfo.UserVLANListColumn
                    'パラメータに反映
                    m_ParameterInfo.CreateListColumn(m_DeviceInfo)
                    ' Only the user VLAN column layout is restored in this branch; the other
                    ' rebuilt columns are kept as CreateListColumn produced them.
                    m_ParameterInfo.UserVLANListColumn = oldUserListVLANColumn

                    '書込みボタンをEnableにする
                    m_ParameterInfo.SetEnabledWriteButton(False)

                    '画面更新
                    FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInfoRootType)

                    'VLAN authentication page　Refresh
                    FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN)

                    'ツリービューを展開
                    treFunc.SelectedNode.ExpandAll()

                Else
                    ' The normal branch checks the restart need from the main data set's
                    ' authentication mode instead of the VLAN one. The check again runs before the
                    ' copies overwrite it.
                    If CheckRestartRequired(enableUbiquitous, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthenticateMode, rennevoWizard.ResultDevice.DeviceData.Authentication.AuthSetting.AuthenticateMode) Then
                        If m_MessageBox.ShowYesNoMsg("Message_RestartConfirm") = DialogResult.Yes Then
                            '本体再起動呼出し
                            Dim deviceRestart As New SdkLibV719.ComSequence.CDeviceRestartSequence(m_DeviceInfo, m_LogFolderPath, m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, m_HeliosRENNEVOPh21MRPlugin.CryptoKey)
                            deviceRestart.DeviceManagementInfo = m_DeviceManagementInfo
                            ' Same restart sequence as the VLAN branch, built from the values
                            ' still in m_DeviceInfo before the wizard result is applied.
                            deviceRestart.Execute()
                            If Not deviceRestart.ExecuteResult Then
                                m_MessageBox.ShowErrorMsg("Message_RestartError", "")
                            End If
                            '再起動が必要な設定を変更した場合 連続で設定変更出来ないようにする
                            Me.Close()
                            ' Closing and returning here leaves m_DeviceInfo without the wizard's
                            ' changes.
                            Return
                        End If
                    End If

                    '認証設定を反映する
                    m_DeviceInfo.AdminDeviceInfo = rennevoWizard.ResultDevice.AdminDeviceInfo.Copy
                    ' Same copying scheme as the VLAN branch: main from the wizard, then B01 and
                    ' B02 from the main set, and the VLAN sets likewise.
                    m_DeviceInfo.DeviceData.Authentication = rennevoWizard.ResultDevice.DeviceData.Authentication.Copy()
                    m_DeviceInfo.DeviceDataB01.Authentication = m_DeviceInfo.DeviceData.Authentication.Copy()
                    m_DeviceInfo.DeviceDataB02.Authentication = m_DeviceInfo.DeviceData.Authentication.Copy()
                    m_DeviceInfo.DeviceDataVLAN.Authentication = rennevoWizard.ResultDevice.DeviceDataVLAN.Authentication.Copy()
                    m_DeviceInfo.DeviceDataB01VLAN.Authentication = m_DeviceInfo.DeviceDataVLAN.Authentication.Copy()
                    m_DeviceInfo.DeviceDataB02VLAN.Authentication = m_DeviceInfo.DeviceDataVLAN.Authentication.Copy()

                    m_DeviceInfo.DeviceData.DeviceBox = rennevoWizard.ResultDevice.DeviceData.DeviceBox.Copy()
                    m_DeviceInfo.DeviceDataB01.DeviceBox = m_DeviceInfo.DeviceData.DeviceBox.Copy()
                    m_DeviceInfo.DeviceDataB02.DeviceBox = m_DeviceInfo.DeviceData.DeviceBox.Copy()

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel = rennevoWizard.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()
                    m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.OperationLevel = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()
                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()

                    ' In the normal branch the address book goes to the main, B01 and B02 sets
                    ' instead of the VLAN sets.
                    If rennevoWizard.ResultManagementInfo.IsLoadFunction(CEnumDefine.EFunction.eFunc_Address) Then
                        'アドレス帳の読込みを行っていた場合、アドレス帳を反映
                        m_DeviceInfo.DeviceData.Address = rennevoWizard.ResultDevice.DeviceData.Address.Copy()
                        m_DeviceInfo.DeviceDataB01.Address = m_DeviceInfo.DeviceData.Address.Copy()
                        m_DeviceInfo.DeviceDataB02.Address = m_DeviceInfo.DeviceData.Address.Copy()
                    End If

                    If rennevoWizard.ResultManagementInfo.IsLoadFunction(CEnumDefine.EFunction.eFunc_DeviceAdmin) Then
                        'デバイス管理の読込みを行っていた場合、デバイス管理を反映
                        m_DeviceInfo.DeviceData.DeviceAdminSetting = rennevoWizard.ResultDevice.DeviceData.DeviceAdminSetting.Copy()
                        m_DeviceInfo.DeviceDataB01.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy()
                        m_DeviceInfo.DeviceDataB02.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy()
                    End If

                    'デバイス管理情報を反映
                    m_DeviceManagementInfo = rennevoWizard.ResultManagementInfo.Copy()
                    '操作日時を更新
                    m_HeliosRENNEVOPh21MRPlugin.NotifyLastAccessDate(m_DeviceManagementInfo)

                    ' Track and user column layouts are saved before CreateListColumn rebuilds
                    ' them.
                    Dim oldTrackListColumn As MainControl.CListView.CListColumnCollection
                    Dim oldUserListColumn As MainControl.CListView.CListColumnCollection
                    oldTrackListColumn = m_ParameterInfo.TrackListColumn
                    oldUserListColumn = m_ParameterInfo.UserListColumn
                    'パラメータに反映
                    m_ParameterInfo.CreateListColumn(m_DeviceInfo)
                    ' The saved track columns are restored only if the password-type result is
                    ' unchanged. For example, if oldPwType was True and the wizard switched away
                    ' from the password type, this reads False, the values differ, and the freshly
                    ' built track columns are kept.
                    If Me.IsTrackTypePassword = oldPwType Then
                        m_ParameterInfo.TrackListColumn = oldTrackListColumn
                    End If
                    ' User columns are restored unconditionally in this branch.
                    m_ParameterInfo.UserListColumn = oldUserListColumn

                    '書込みボタンをEnableにする
                    m_ParameterInfo.SetEnabledWriteButton(False)

                    '画面更新
                    FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInfoRootType)
                    ' Refreshes the normal authentication page, where the VLAN branch refreshes
                    ' the VLAN authentication page.
                    FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType)

                    'ツリービューを展開
                    treFunc.SelectedNode.ExpandAll()
                End If
            End If
        End Sub

    End Class
End Namespace
