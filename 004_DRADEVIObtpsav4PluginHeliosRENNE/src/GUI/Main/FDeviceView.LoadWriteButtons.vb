' Decides which settings areas of the device view are checked, and gates the Load and Write
' buttons. The Load click confirms through FLoadConfirm, locks the buttons and calls beginReLoad.
' The Write click rejects one VLAN authentication conflict, then calls CheckWriteData.
' CheckWriteData has AskEditedOrError fill one CCheckResult through per-area Check helpers, turns
' its error flags into a message and its edit flags into write targets. The click then confirms,
' shows IPP SSL and IP filtering notices and calls beginWrite. DoAuthSetting, DoAbbrSetting and
' DoAdminSetting pick the areas from the load config in m_DeviceManagementInfo and from
' m_DeviceInfo, which holds the edited DeviceData beside the DeviceDataB01 and DeviceDataB02
' copies it is compared with.
Option Strict Off
Imports DRADEVIO.bt.psa.v2.PluginMain
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Admin

Namespace GUI.Main

    Partial Public Class FDeviceView
        Inherits System.Windows.Forms.Form

#Region "Private属性"

        ''' <summary>
        ''' Searches depth-first in pre-order: a node is tested before its children, and its whole
        ''' subtree is searched before its next sibling. The first match wins, so if two nodes carry
        ''' equal Tags, the one higher up in visiting order is returned. Nothing is returned when no
        ''' node in any level matches.
        ''' </summary>
        Private Function SearchNode(ByVal objTreeNodeCollection As TreeNodeCollection, ByVal objSelectedFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As TreeNode

            Dim objNodeFound As TreeNode

            For Each objItem As TreeNode In objTreeNodeCollection
                ' Each node's Tag is expected to hold a FunctionTreeNodeType. A Tag of another
                ' type makes DirectCast throw, which stops the search.
                If DirectCast(objItem.Tag, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType).Equals(objSelectedFunction) = True Then
                    Return objItem
                End If
                If objItem.Nodes IsNot Nothing Then
                    ' Recurses into the child collection. A match found there is returned at once,
                    ' so the remaining siblings at this level are not visited.
                    objNodeFound = SearchNode(objItem.Nodes, objSelectedFunction)
                    If objNodeFound IsNot Nothing Then
                        Return objNodeFound
                    End If
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' True when the load config entry for the admin function has DoLoad set. AskEditedOrError
        ''' and CheckWriteData both use it to decide whether admin data is checked and IP filtering
        ''' is validated.
        ''' </summary>
        Private Function DoAdminSetting() As Boolean

            '===============================================
            'Topページでの相当部分に相当
            'パラメータ設定データを元に相当部分を判定
            Return m_DeviceManagementInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.FUNCTION_ADMIN).DoLoad

        End Function

        ''' <summary>
        ''' Auth settings take part only when both conditions hold: the device's key mode is one of
        ''' four listed values, and the auth function is marked for loading. For example, KeyMode
        ''' "VendorKM" with DoLoad True gives True. Any other key mode gives False whatever DoLoad
        ''' says.
        ''' </summary>
        Private Function DoAuthSetting() As Boolean

            '===============================================
            'Topページでの相当部分に相当
            'パラメータ設定データを元に相当部分を判定

            ' 認証設定タブ表示　⇒　運用ロール タブ表示
            ' 運用ロール表示条件（かつ）	認証設定表示 
            ' 1.Keyコピー管理	機構キー　の場合   → 認証設定表示(行わない)
            '                             機構キー以外の場合 → 認証設定表示(行う)
            Dim keyMode As String = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode
            ' Or evaluates all four comparisons without short-circuiting. An empty KeyMode counts
            ' as an accepted mode here.
            Return (keyMode = "None" Or keyMode = "AdminMachine" Or keyMode = "" Or keyMode = "VendorKM") AndAlso
                m_DeviceManagementInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.FUNCTION_AUTH).DoLoad

        End Function

        ''' <summary>
        ''' Two conditions must both pass before address book data is checked: the address function
        ''' must be marked for loading, and the device's abbreviation maximum must not be the string
        ''' "0".
        ''' </summary>
        Private Function DoAbbrSetting() As Boolean

            '===============================================
            'Topページでの相当部分に相当
            '読み込み(アドレス帳設定)
            Dim objLoadConfig As CLoadConfig
            objLoadConfig = m_DeviceManagementInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.FUNCTION_ADDRESS)
            ' A load config with DoLoad False ends the test here, before any device address data
            ' is read.
            If objLoadConfig.DoLoad = False Then Return False

            '読込み(機種情報)
            If "0".Equals(m_DeviceInfo.DeviceData.Address.AbbrConfiguration.MaxValue) Then Return False

            ' Reached only when loading is enabled and MaxValue is anything other than "0",
            ' including an empty string.
            Return True

        End Function

#End Region

#Region "読込ボタン実行処理"

        ''' <summary>
        ''' Handles the Load button. The dialog may replace m_DeviceManagementInfo, and only after
        ''' OK. On the path that continues, the buttons are locked before beginReLoad starts.
        ''' </summary>
        Private Sub btnLoad_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            Using objFLoadConfirm As FLoadConfirm = New FLoadConfirm(m_ParameterInfo.HelpFolderPath)

                ' TargetFunction is updated from the current tree selection before the dialog
                ' opens, so it changes even when the user cancels.
                Dim objTargetFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType = SelectedFunction()
                TargetFunction = objTargetFunction

                Try
                    objFLoadConfirm.ManagementInfo = m_DeviceManagementInfo

                    If objFLoadConfirm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                        ' Leaving here disposes the dialog through Using and skips the reload
                        ' entirely, so the buttons keep their state.
                        Exit Sub
                    End If
                    m_DeviceManagementInfo = objFLoadConfirm.ManagementInfo

                Catch
                Finally
                End Try

            End Using

            ' All three buttons are disabled while the reload runs. Cancel is made visible here,
            ' unlike the write path, which hides it.
            btnLoad_AcsD.Enabled = False
            btnWrite_AcsD.Enabled = False
            btnCancel_AcsD.Enabled = False
            btnCancel_AcsD.Visible = True
            beginReLoad()
        End Sub

#End Region

#Region "書込ボタン実行処理"

        ''' <summary>
        ''' Handles the Write button. It passes through these gates in order: VLAN and device
        ''' authentication conflict, CheckWriteData, the confirmation dialog, the IPP SSL notice,
        ''' and the IP filtering warning. Only then are the buttons locked and beginWrite called.
        ''' Any gate that exits leaves the buttons enabled.
        ''' </summary>
        Private Sub btnWrite_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            Using objFWriteConfirm As New FWriteConfirm(m_ParameterInfo.HelpFolderPath)

                ' These five flags are filled through ByRef by CheckWriteData. They start False,
                ' and they stay False if CheckWriteData returns before assigning them.
                Dim blnDoWriteAdmin As Boolean = False
                Dim blnDoWriteAuth As Boolean = False
                Dim blnDoWriteAuthVLAN As Boolean = False
                Dim blnDoWriteAbbr As Boolean = False
                Dim blnDoWriteAbbrVLAN As Boolean = False

                '20120531 START
                Dim blnChangeAddressRangeError As Boolean = False
                '20120531 END
                Dim blnCncfEnabledChangeAdderssRangeError As Boolean = False


                Dim objTargetFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType = SelectedFunction()
                Dim strFunctionWarningMessage As String = ""

                'VLAN設定有効マーク有(慶長) and Auth Mode がDevice
                'or Auth Mode がDevice or Auth Mode がDeviceAndServer
                'or Auth Mode がDeviceAndExtServerの場合は、ダイアログ表示して書込を行わない
                TargetFunction = objTargetFunction
                ' Writing is refused when VLAN is enabled, the VLAN auth type is Device or
                ' DeviceAndServer, and the main auth type is Device, DeviceAndServer or
                ' DeviceAndExtServer. For example, VLAN "DeviceAndServer" with main
                ' "DeviceAndExtServer" is refused. A VLAN type of "DeviceAndExtServer" never
                ' triggers this check.
                If ((m_DeviceInfo.IsVLANEnable = True) AndAlso
                    ((m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device")) Or
                     (m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer"))) AndAlso
                    ((m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device")) Or
                     (m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer")) Or
                     (m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer")))) Then
                    ' The refusal happens before CheckWriteData, so no validation message is shown
                    ' in this case.
                    Call m_MessageBox.ShowErrorMsg("NW1NW2_DeviceAuth_Conflict", "")
                    Exit Sub
                End If

                'データの検証
                If Not CheckWriteData(blnDoWriteAdmin, blnDoWriteAuth, blnDoWriteAuthVLAN, blnDoWriteAbbr, blnDoWriteAbbrVLAN) Then Exit Sub

                Try
                    ' The user box delete setting from the parameters is handed to the
                    ' confirmation dialog before it is shown.
                    objFWriteConfirm.UserBoxDelete = m_ParameterInfo.UserTrackBoxDeleteON
                    objFWriteConfirm.ManagementInfo = m_DeviceManagementInfo
                    If objFWriteConfirm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                        ' Cancelling the confirmation stops the write after validation has passed.
                        ' Nothing has been changed at that point.
                        Exit Sub
                    End If

                Catch
                Finally
                End Try

                'IPP SSL使えませんメッセージ
                If "SslOnly".Equals(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ipp.IppSslSetting) Then
                    ' The notice appears when the DeviceDataB02 copy has IPP set to SslOnly and
                    ' the edited value is Off or SslBoth. For example, SslOnly to SslBoth shows
                    ' the three joined resource lines. The notice is informational only; the write
                    ' continues after it is closed.
                    If "Off".Equals(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.IppSslSetting) OrElse
                        "SslBoth".Equals(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.IppSslSetting) Then
                        strFunctionWarningMessage &= CResource.GetResource("Message_IppSslSettingWriteInformation1", "", "") & Environment.NewLine
                        strFunctionWarningMessage &= CResource.GetResource("Message_IppSslSettingWriteInformation2", "", "") & Environment.NewLine
                        strFunctionWarningMessage &= CResource.GetResource("Message_IppSslSettingWriteInformation3", "", "")
                        Call m_MessageBox.ShowDetailMsg(Me, strFunctionWarningMessage)
                    End If
                End If

                Dim i As Integer
                Dim intIPv6List As Integer

                '20120531 START
                '変更前データを取得
                intIPv6List = m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.AddressRangeList.Count - 1
                ' Compares each IPv6 admission range of the DeviceDataB01 copy with the same index
                ' in the edited data. The loop runs over the B01 count, so it needs the edited
                ' list to have at least that many entries. An empty B01 list runs no iterations
                ' and leaves the flag False.
                For i = 0 To intIPv6List
                    'データが変更されているか確認
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.AddressRangeList(i).EndAddress <> m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.AddressRangeList(i).EndAddress _
                    Or m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.AddressRangeList(i).StartAddress <> m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.AddressRangeList(i).StartAddress _
                    Then
                        ' One differing start or end address is enough, so the loop stops at the
                        ' first change found.
                        blnChangeAddressRangeError = True
                        Exit For
                    End If
                Next
                '変更前データを取得
                intIPv6List = m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.AddressRangeList.Count - 1
                For i = 0 To intIPv6List
                    'データが変更されているか確認
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.AddressRangeList(i).EndAddress <> m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.AddressRangeList(i).EndAddress _
                    Or m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.AddressRangeList(i).StartAddress <> m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.AddressRangeList(i).StartAddress _
                    Then
                        blnCncfEnabledChangeAdderssRangeError = True
                        Exit For
                    End If
                Next
                ' Set when a filtering change is being written that can affect access. It leads to
                ' a Yes/No prompt whose default is No.
                Dim checkFilterLeaveMsg As Boolean = False
                '機器側のIP制限の有効化を判定
                If Not m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable _
                    And m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable Then
                    ' IP address filtering being switched from off in B01 to on in the edited data
                    ' always triggers the warning.
                    checkFilterLeaveMsg = True
                ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable Then
                    ' With filtering already on, the warning is triggered if IPv6 admission or
                    ' rejection is newly enabled, or is enabled with changed ranges. Changed
                    ' ranges on a list that is disabled do not count.
                    If (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.IsEnable _
                            And Not m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.IsEnable) _
                        Or (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.IsEnable _
                            And blnChangeAddressRangeError) _
                        Or (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.IsEnable _
                            And blnCncfEnabledChangeAdderssRangeError) _
                        Or (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.IsEnable _
                            And Not m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.IsEnable) Then
                        checkFilterLeaveMsg = True
                    End If
                End If
                ' Packet filtering follows the same pattern: it warns when filtering is newly
                ' turned on, or when it stays on and Equals reports that the range lists differ.
                If Not m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable _
                    And m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable Then
                    checkFilterLeaveMsg = True
                ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable Then
                    If Not (m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList).Equals(m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList) Then
                        checkFilterLeaveMsg = True
                    End If
                End If

                If checkFilterLeaveMsg Then
                    ' Only an explicit No aborts the write here. Any other dialog result lets it
                    ' continue.
                    If Me.m_MessageBox.ShowYesNoMsgDefaultNo("Message_IPV6IPFilteringDenyWarning") = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    End If
                End If

                ' All buttons are disabled before beginWrite so the user cannot start another load
                ' or write meanwhile. Cancel is also hidden for a write.
                btnLoad_AcsD.Enabled = False
                btnWrite_AcsD.Enabled = False
                btnCancel_AcsD.Enabled = False

                '20120531 END

                btnCancel_AcsD.Visible = False
                ' beginWrite is called inside the Using block, so the confirmation dialog is
                ' disposed only after it returns.
                beginWrite()

            End Using

        End Sub

        ''' <summary>
        ''' Fills objCheckResult.Edited and objCheckResult.Errors for each area that DoAuthSetting,
        ''' DoAbbrSetting and DoAdminSetting enable. Flags of an area that is skipped keep the
        ''' values the object already had. If either info object is Nothing, the method returns
        ''' without setting any flag.
        ''' </summary>
        Private Sub AskEditedOrError(ByRef objCheckResult As CCheckResult)

            If m_DeviceInfo Is Nothing Then Exit Sub
            If m_ParameterInfo Is Nothing Then Exit Sub

            '認証設定データの存在確認
            If DoAuthSetting() Then

                '認証設定変更チェック
                CheckAuthSettingUpdate(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.Auth, objCheckResult.Errors.Auth)

                'IDカード(※別EXEで制御中)データ変更チェック
                CheckTrackUpdate(m_DeviceInfo.DeviceData.Authentication.TrackCollection, objCheckResult.Edited.Track, objCheckResult.Errors.Track)

                'ユーザーID変更チェック
                CheckUserUpdate(m_DeviceInfo.DeviceData.Authentication.UserCollection, objCheckResult.Edited.User, objCheckResult.Errors.User)

                'VLAN設定がＯＮの場合
                If m_DeviceInfo.IsVLANEnable = True Then
                    '認証設定変更チェック
                    CheckAuthSettingUpdate(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, objCheckResult.Edited.AuthVLAN, objCheckResult.Errors.AuthVLAN)

                    'ユーザーID変更チェック
                    CheckUserUpdate(m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection, objCheckResult.Edited.UserVLAN, objCheckResult.Errors.UserVLAN)
                Else
                    ' With VLAN off, the VLAN auth and user flags are forced to False. This way
                    ' values from earlier in the object cannot mark VLAN data for writing or block
                    ' the write.
                    objCheckResult.Edited.AuthVLAN = False
                    objCheckResult.Errors.AuthVLAN = False
                    objCheckResult.Edited.UserVLAN = False
                    objCheckResult.Errors.UserVLAN = False
                End If

                'Auth Server
                CheckAuthServerSettingUpdate(m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting, objCheckResult.Edited.AuthServer, objCheckResult.Errors.AuthServer)
                'REQ-PSA-TTZ-0001 Add Start 2020/08/21
                'OperationLevel設定をチェック
                CheckOperationLevelUpdate(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel, objCheckResult.Edited.OperationLevel, objCheckResult.Errors.OperationLevel)
                'REQ-PSA-TTZ-0001 Add End 2020/08/21
                'Auth Server Nest Detail Setting(Serber Search)
                CheckServerDetailSettingUpdate(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.AuthServerDetail, objCheckResult.Errors.AuthServerDetail)

                'Auth Data Search
                CheckAuthDataSearchUpdate(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch, objCheckResult.Edited.AuthDataSearch, objCheckResult.Errors.AuthDataSearch)
                'Print Easy Auth
                CheckPrintEasyAuthUpdate(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication, objCheckResult.Edited.PrintEasyAuth, objCheckResult.Errors.PrintEasyAuth)

                'Auth Server（ジョブ制御認証）関連チェック.MFP認証 
                If objCheckResult.Edited.AuthServer <> True AndAlso objCheckResult.Errors.AuthServer <> True Then
                    ' The job execution check writes into the same AuthServer flags and begins by
                    ' resetting them to False. Running it only while both flags are False keeps an
                    ' edit or error already found by the server group check from being wiped. The
                    ' strengthened auth check below is gated the same way for the same reason.
                    CheckJobExecutionUpdate(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.AuthServer, objCheckResult.Errors.AuthServer)
                End If


                '強化認証設定関連チェック
                If objCheckResult.Edited.AuthServer <> True AndAlso objCheckResult.Errors.AuthServer <> True Then
                    CheckStrengthenAuthSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.AuthServer, objCheckResult.Errors.AuthServer)
                End If

                ' Each of these write-setting checks runs only while its Edited flag is not yet
                ' True. A True flag therefore survives, while an Errors flag is recomputed
                ' whenever the check runs.
                If objCheckResult.Edited.CardInformationWriteSetting <> True Then
                    CheckAuthLdapCardInformationWriteSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.CardInformationWriteSetting, objCheckResult.Errors.CardInformationWriteSetting)
                End If
                If objCheckResult.Edited.IccServerGroupInfoWriteSetting <> True Then
                    CheckAuthIccServerGroupInfoWriteSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.IccServerGroupInfoWriteSetting, objCheckResult.Errors.IccServerGroupInfoWriteSetting)
                End If
                If objCheckResult.Edited.IccServerGroupServerInfoWriteSetting <> True Then
                    CheckAuthIccServerGroupServerInfoWriteSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.IccServerGroupServerInfoWriteSetting, objCheckResult.Errors.IccServerGroupServerInfoWriteSetting)
                End If
                If objCheckResult.Edited.ServerGroupInfoWriteSetting <> True Then
                    CheckAuthServerGroupInfoWriteSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.ServerGroupInfoWriteSetting, objCheckResult.Errors.ServerGroupInfoWriteSetting)
                End If
                If objCheckResult.Edited.SimpleServerGroupInfoWriteSetting <> True Then
                    CheckAuthSimpleServerGroupInfoWriteSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.SimpleServerGroupInfoWriteSetting, objCheckResult.Errors.SimpleServerGroupInfoWriteSetting)
                End If
                If objCheckResult.Edited.SimpleServerGroupServerInfoWriteSetting <> True Then
                    CheckAuthSimpleServerGroupServerInfoWriteSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.SimpleServerGroupServerInfoWriteSetting, objCheckResult.Errors.SimpleServerGroupServerInfoWriteSetting)
                End If

            End If

            'アドレス帳データの存在確認
            If DoAbbrSetting() Then

                '登録データ変更チェック
                CheckAbbrUpdate(m_DeviceInfo.DeviceData.Address.AbbrCollection, objCheckResult.Edited.Abbr, objCheckResult.Errors.Abbr)

                'グループデータ変更チェック
                CheckGroupAbbrUpdate(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, objCheckResult.Edited.Group, objCheckResult.Errors.Group)

                'プログラムキーデータ変更チェック
                CheckProgramKeyUpdate(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, objCheckResult.Edited.Program, objCheckResult.Errors.Program)

                '登録データ変更チェック
                CheckAbbrUpdate(m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, objCheckResult.Edited.AbbrVLAN, objCheckResult.Errors.AbbrVLAN)

                'グループデータ変更チェック
                CheckGroupAbbrUpdate(m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection, objCheckResult.Edited.GroupVLAN, objCheckResult.Errors.GroupVLAN)

                'プログラムキーデータ変更チェック
                CheckProgramKeyUpdate(m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, objCheckResult.Edited.ProgramVLAN, objCheckResult.Errors.ProgramVLAN)

                'ページ名データの変更チェック
                CheckPageNameUpdate(m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList, objCheckResult.Edited.ProgramPageName, objCheckResult.Errors.ProgramPageName)

                'アドレス帳Subject設定が変更あるかを確認
                CheckSubjectUpdate(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList, _
                                   m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting, _
                                   objCheckResult.Edited.Subject, objCheckResult.Errors.Subject)

                'アドレス帳Content設定が変更あるかを確認
                CheckContentUpdate(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList, _
                                   m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting, _
                                   objCheckResult.Edited.Content, objCheckResult.Errors.Content)

                'メールプレフィックス・サフィックス設定変更チェック(MFPは両方ある)
                CheckPrefixSuffixUpdate(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList, _
                                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList, _
                                        objCheckResult.Edited.PrefixSuffix, objCheckResult.Errors.PrefixSuffix)
            End If

            'パラメータ設定データの存在確認
            If DoAdminSetting() Then
                'Admin変更チェック
                CheckAdminApdate(objCheckResult.Edited.Admin, objCheckResult.Errors.Admin)
            End If

        End Sub

        ''' <summary>
        ''' Returns True only when no blocking error is found, admin IP filtering validation passes
        ''' where admin data is enabled, and at least one area is edited. On True, the five ByRef
        ''' flags tell which data groups to write. Every False return shows its message first.
        ''' </summary>
        Private Function CheckWriteData(ByRef blnDoWriteAdmin As Boolean,
                                        ByRef blnDoWriteAuth As Boolean, ByRef blnDoWriteAuthVLAN As Boolean,
                                        ByRef blnDoWriteAbbr As Boolean, ByRef blnDoWriteAbbrVLAN As Boolean) As Boolean

            ' A new CCheckResult is created for each call, so the results of an earlier write
            ' attempt do not carry over.
            Dim objCheckResult As CCheckResult = New CCheckResult()

            Dim errMsg As String = ""

            '編集チェック
            AskEditedOrError(objCheckResult)

            ' The error texts are joined with ", ", and a separator is added only once errMsg is
            ' non-empty. For example, errors in Auth and User give "AuthText, UserText". The main
            ' and VLAN variants of an area share one resource key, so the same text can appear
            ' twice.
            If objCheckResult.Errors.Auth Then errMsg &= CResource.GetResource("Message_CannotWriteByAuthDataError", "", "")

            If objCheckResult.Errors.AuthServer Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByAuthServerDataError", "", "")
            End If
            If objCheckResult.Errors.Track Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByTrackDataError", "", "")
            End If

            If objCheckResult.Errors.User Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByUserDataError", "", "")
            End If

            If objCheckResult.Errors.AuthVLAN Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByAuthDataError", "", "")
            End If

            If objCheckResult.Errors.UserVLAN Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByUserDataError", "", "")
            End If

            If objCheckResult.Errors.Abbr Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByAddressDataError", "", "")
            End If

            If objCheckResult.Errors.Group Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByGroupDataError", "", "")
            End If

            If objCheckResult.Errors.Program Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByProgramDataError", "", "")
            End If

            If objCheckResult.Errors.AbbrVLAN Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByAddressDataError", "", "")
            End If

            If objCheckResult.Errors.GroupVLAN Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByGroupDataError", "", "")
            End If

            If objCheckResult.Errors.ProgramVLAN Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByProgramDataError", "", "")
            End If

            'アドレス帳Subject設定が変更あるかを確認
            If objCheckResult.Errors.Subject Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteBySubjectDataError", "", "")
            End If

            'アドレス帳Content設定が変更あるかを確認
            If objCheckResult.Errors.Content Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByContentDataError", "", "")
            End If

            'メールプレフィックス・サフィックス設定変更チェック(MFPは両方ある)
            If objCheckResult.Errors.PrefixSuffix Then
                If errMsg <> "" Then errMsg &= ", "
                errMsg &= CResource.GetResource("Message_CannotWriteByPrefixDataError", "", "")
            End If

            '編集チェック終了

            'エラーチェック
            If errMsg <> "" OrElse objCheckResult.Errors.Admin Then
                ' Message_CannotWrite is appended with no separator. An Admin error alone
                ' contributes no text of its own, so the message is only the Message_CannotWrite
                ' text.
                errMsg = errMsg & CResource.GetResource("Message_CannotWrite", "", "")
                Call m_MessageBox.ShowDetailMsg(Me, errMsg)
                Return False
            End If

            ' Reached only with errMsg still empty, so the IP filter message stands alone. This
            ' check is skipped entirely when admin data is not loaded.
            If DoAdminSetting() Then
                'Iｐフィルタのデータを検証する
                If Not CAdmin.IpFilteringValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting) Then
                    errMsg = errMsg & CResource.GetResource("Message_CannotWriteByIpFilterDataError", "", "")
                    Call m_MessageBox.ShowDetailMsg(Me, errMsg)
                    Return False
                End If
            End If

            '書込み対象チェック
            blnDoWriteAuth = objCheckResult.Edited.Auth OrElse objCheckResult.Edited.AuthServer OrElse objCheckResult.Edited.Track OrElse objCheckResult.Edited.User OrElse objCheckResult.Edited.OperationLevel OrElse objCheckResult.Edited.AuthServerDetail OrElse objCheckResult.Edited.AuthDataSearch OrElse objCheckResult.Edited.PrintEasyAuth OrElse objCheckResult.Edited.CardInformationWriteSetting OrElse objCheckResult.Edited.IccServerGroupInfoWriteSetting OrElse objCheckResult.Edited.IccServerGroupServerInfoWriteSetting OrElse objCheckResult.Edited.ServerGroupInfoWriteSetting OrElse objCheckResult.Edited.SimpleServerGroupInfoWriteSetting OrElse objCheckResult.Edited.SimpleServerGroupServerInfoWriteSetting
            ' Each write target is an OrElse over the Edited flags of its group. For example, a
            ' change in only the Subject settings makes blnDoWriteAbbr True and leaves the other
            ' four False.
            blnDoWriteAbbr = objCheckResult.Edited.Abbr OrElse objCheckResult.Edited.Group OrElse objCheckResult.Edited.Program OrElse objCheckResult.Edited.Subject OrElse objCheckResult.Edited.Content OrElse objCheckResult.Edited.PrefixSuffix OrElse objCheckResult.Edited.ProgramPageName
            blnDoWriteAuthVLAN = objCheckResult.Edited.AuthVLAN OrElse objCheckResult.Edited.UserVLAN
            blnDoWriteAbbrVLAN = objCheckResult.Edited.AbbrVLAN OrElse objCheckResult.Edited.GroupVLAN OrElse objCheckResult.Edited.ProgramVLAN
            blnDoWriteAdmin = objCheckResult.Edited.Admin
            ' The empty Then branch means "proceed". The message is shown only when all five
            ' targets are False.
            If blnDoWriteAuth Or blnDoWriteAbbr Or blnDoWriteAdmin Or blnDoWriteAuthVLAN Or blnDoWriteAbbrVLAN Then

            Else
                ' errMsg is still empty here, so the message consists of the Message_NoEdited text
                ' alone.
                errMsg = errMsg & CResource.GetResource("Message_NoEdited", "", "")
                Call m_MessageBox.ShowDetailMsg(Me, errMsg)
                Return False
            End If

            Return True

        End Function

#End Region

#Region "書込データの検証"

        ''' <summary>
        ''' The pattern used by every helper below: reset both flags, then test for an error first
        ''' and exit on it, and only then test for an edit. A record with an error therefore reports
        ''' Edited False. Both outputs are always reassigned, so any earlier value in the caller's
        ''' flags is replaced.
        ''' </summary>
        Private Sub CheckAuthSettingUpdate(ByVal objAuthSetting As UserAuth.CAuthSetting, _
                                       ByRef blnEdited As Boolean, ByRef blnError As Boolean)


            blnEdited = False
            blnError = False

            'データが異常か？
            If CAuthSetting.IsError(objAuthSetting) Then
                ' The error result wins, so IsEdited is not consulted for data that fails IsError.
                blnError = True
                Exit Sub
            End If

            'データが変更されているか？
            If CAuthSetting.IsEdited(objAuthSetting) Then
                blnEdited = True
            Else
                Exit Sub
            End If

        End Sub

        '対象：ジョブ制御認証（合算）
        Private Sub CheckJobExecutionUpdate(ByVal objAuthSetting As UserAuth.CAuthSetting,
                                            ByRef blnEdited As Boolean, ByRef blnError As Boolean)

            ' The flags are reset here too. This is why AskEditedOrError calls this check only
            ' while the shared AuthServer flags are both False.
            blnEdited = False
            blnError = False

            'データが異常か？'異常データーの数が０の場合は正常とする
            If CAuthSetting.IsJobExecutionError(objAuthSetting) Then
                blnError = True
                Exit Sub
            End If

            'データが変更されてる？
            If CAuthSetting.IsJobExecutionEdited(objAuthSetting) Then
                ' Only the combined job execution data is judged here. An edit sets the shared
                ' AuthServer edited flag, which then feeds blnDoWriteAuth in CheckWriteData.
                blnEdited = True
            Else
                Exit Sub
            End If

        End Sub


        ''' <summary>
        ''' Judges the whole track collection at once through CTrack. One Edited/Error pair covers
        ''' all entries.
        ''' </summary>
        Private Sub CheckTrackUpdate(ByVal objTrackCollection As UserAuth.CTrackInfoCollection, _
                                    ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False

            'データが異常か？
            If CTrack.IsError(objTrackCollection) Then
                blnError = True
                Exit Sub
            End If

            'データが変更されているか？
            If CTrack.IsEdited(objTrackCollection) Then
                blnEdited = True
            Else
                Exit Sub
            End If

        End Sub

        ''' <summary>
        ''' Called for both the main and the VLAN user collections. Which flags receive the result
        ''' depends only on the ByRef arguments passed.
        ''' </summary>
        Private Sub CheckUserUpdate(ByVal objUserCollection As UserAuth.CUserInfoCollection, _
                                    ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False

            'データが異常か？
            If CUser.IsError(objUserCollection) Then
                blnError = True
                Exit Sub
            End If

            'データが変更されているか？
            If CUser.IsEdited(objUserCollection) Then
                blnEdited = True
            Else
                Exit Sub
            End If

        End Sub

        ''' <summary>
        ''' Works on the server group setting itself rather than the whole auth setting. It is the
        ''' first check to set the AuthServer flags, which the later gated checks may only add to.
        ''' </summary>
        Private Sub CheckAuthServerSettingUpdate(ByVal objServerGroupSetting As UserAuth.Parameter.CServerGroupSetting, _
                                            ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False

            'データが異常か？
            If CAuthServerSetting.IsError(objServerGroupSetting) Then
                blnError = True
                Exit Sub
            End If

            'データが変更されているか？
            If CAuthServerSetting.IsEdited(objServerGroupSetting) Then
                blnEdited = True
            Else
                Exit Sub
            End If

        End Sub

        '強化認証設定情報のチェックを行。
        Private Sub CheckStrengthenAuthSetting(ByVal objAuthSetting As UserAuth.CAuthSetting, _
                                            ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            ' These flags are also shared with the server group check. The caller runs this check
            ' only while Edited.AuthServer and Errors.AuthServer are not True.
            blnEdited = False
            ' After the reset, an error in the strengthened auth data is reported through the
            ' shared AuthServer error flag. CheckWriteData shows the auth server error text for
            ' it.
            blnError = False

            'データが異常か？
            If objAuthSetting.StrengthenAuthSetting.IsError() Then
                blnError = True
                Exit Sub
            End If

            'データが変更されているか？
            If objAuthSetting.StrengthenAuthSetting.IsEdited() Then
                ' An edit here marks AuthServer as edited, which is enough to make blnDoWriteAuth
                ' True.
                blnEdited = True
            Else
                Exit Sub
            End If

        End Sub

        ''' <summary>
        ''' Judges the card information write setting nested under the auth data search. Its Errors
        ''' flag is not among those CheckWriteData turns into a message.
        ''' </summary>
        Private Sub CheckAuthLdapCardInformationWriteSetting(ByVal objAuthSetting As UserAuth.CAuthSetting, _
                                    ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False

            'データが異常か？
            If objAuthSetting.AuthDataSearch.CardInformationWriteSetting.IsError() Then
                blnError = True
                Exit Sub
            End If

            'データが変更されているか？
            If objAuthSetting.AuthDataSearch.CardInformationWriteSetting.IsEdited() Then
                blnEdited = True
            Else
                Exit Sub
            End If
        End Sub
        ''' <summary>
        ''' Same reset, error and then edit order, applied to the ICC server group info list in the
        ''' server group setting.
        ''' </summary>
        Private Sub CheckAuthIccServerGroupInfoWriteSetting(ByVal objAuthSetting As UserAuth.CAuthSetting, _
                                    ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False

            'データが異常か？
            If objAuthSetting.ServerGroupSetting.IccServerGroupInfoList.IsError() Then
                blnError = True
                Exit Sub
            End If

            'データが変更されているか？
            If objAuthSetting.ServerGroupSetting.IccServerGroupInfoList.IsEdited() Then
                blnEdited = True
            Else
                Exit Sub
            End If
        End Sub
        ''' <summary>
        ''' Applies the same test to the ICC server group server info list. Its Edited flag feeds
        ''' blnDoWriteAuth.
        ''' </summary>
        Private Sub CheckAuthIccServerGroupServerInfoWriteSetting(ByVal objAuthSetting As UserAuth.CAuthSetting, _
                                    ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False

            'データが異常か？
            If objAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.IsError() Then
                blnError = True
                Exit Sub
            End If

            'データが変更されているか？
            If objAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.IsEdited() Then
                blnEdited = True
            Else
                Exit Sub
            End If
        End Sub
        ''' <summary>
        ''' Applies the same test to the simple server group info list. It is called only while that
        ''' area's Edited flag is not already True.
        ''' </summary>
        Private Sub CheckAuthSimpleServerGroupInfoWriteSetting(ByVal objAuthSetting As UserAuth.CAuthSetting, _
                                    ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False

            'データが異常か？
            If objAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.IsError() Then
                blnError = True
                Exit Sub
            End If

            'データが変更されているか？
            If objAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.IsEdited() Then
                blnEdited = True
            Else
                Exit Sub
            End If
        End Sub

#End Region

    End Class

End Namespace
