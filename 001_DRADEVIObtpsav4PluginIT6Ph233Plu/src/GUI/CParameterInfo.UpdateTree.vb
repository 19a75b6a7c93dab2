' Refreshes a device's settings tree and its open setting views after the device data changes, and
' decides whether the Write button may be used. UpdateTree refreshes the authentication, address,
' VLAN and box areas plus the admin settings, while UpdateTree_Admin repeats only the admin part.
' Both then store the admin edited and error state in myAdminSettingEdited and
' myAdminSettingOnError. UpdateAdminTree fills a per-function flag array, folds each child's state
' into its ancestors, shows every node as normal, edited or error, and hands the admin root's flag
' back by reference. A view is refreshed only when myAbstractMfpView holds an open view for that
' tree item.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.CommandBase
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine

Namespace GUI

    Partial Public Class CParameterInfo


        '  'MFPごとの情報を設定・保持するクラス

        ''' <summary>
        ''' UpdateTree(Admin Settingを含む)
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <param name="blnUpdateTrackList"></param>
        ''' <param name="blnUpdateUserList"></param>
        ''' <param name="blnUpdateUserBoxList"></param>
        ''' <remarks></remarks>
        Public Sub UpdateTree(ByVal objDevice As CDevice, Optional ByVal blnUpdateTrackList As Boolean = False, _
                              Optional ByVal blnUpdateUserList As Boolean = False, Optional ByVal blnUpdateUserBoxList As Boolean = False)
            ' The update counter is reset before any tree update runs, so whatever the Update*
            ' calls below record starts from zero for this refresh.
            ClearUpdateCounter()
            '**************************************************
            ' 機能ごとにツリーと画面を更新
            '**************************************************
            UpdateAuthTree(objDevice)                '認証設定を更新

            ' The VLAN authentication and address trees are refreshed together with their non-VLAN
            ' counterparts; their edited and error states are checked separately when the Write
            ' button is decided.
            UpdateAuthTreeVLAN(objDevice)            '認証設定(VLAN)を更新
            UpdateAddressTreeVLAN(objDevice)            'アドレス帳設定(VLAN)更新

            UpdateAddressTree(objDevice)             'アドレス帳設定を更新

            '**************************************************
            'アドレス帳画面を更新
            '**************************************************
            If myAbstractMfpView(TreeItem_AddressInfo) IsNot Nothing Then
                ' Address views are redrawn whenever they are open, unlike the track, user and box
                ' lists, which also need the caller's flag.
                DirectCast(myAbstractMfpView(TreeItem_AddressInfo), MdiChild.AddressSetting.MfpAddressInfo).DispData()
            End If

            '**************************************************
            '追跡設定と認証ユーザは必要時のみ画面更新
            '**************************************************
            If blnUpdateTrackList AndAlso myAbstractMfpView(TreeItem_TrackSetting) IsNot Nothing Then
                ' These lists are redrawn only when the caller asks, because the flags default to
                ' False; with a False flag an open list keeps showing its previous contents.
                DirectCast(myAbstractMfpView(TreeItem_TrackSetting), MdiChild.AuthSetting.MfpTrackSetting).DispListView()
            End If
            If blnUpdateUserList AndAlso myAbstractMfpView(TreeItem_UserSetting) IsNot Nothing Then
                DirectCast(myAbstractMfpView(TreeItem_UserSetting), MdiChild.AuthSetting.MfpUserSetting).DispListView()
            End If

            '**************************************************'
            ' VLAN対応
            '**************************************************'
            If myAbstractMfpView(CParameterInfo.TreeItem_AddressInfoVLAN) IsNot Nothing Then
                DirectCast(myAbstractMfpView(CParameterInfo.TreeItem_AddressInfoVLAN), MdiChild.AddressSettingVLAN.MfpAddressInfoVLAN).DispData()
            End If

            ' The same user-list flag also drives the VLAN user list, so a caller cannot refresh
            ' one of the two lists without the other.
            If blnUpdateUserList AndAlso myAbstractMfpView(CParameterInfo.TreeItem_UserSettingVLAN) IsNot Nothing Then
                DirectCast(myAbstractMfpView(CParameterInfo.TreeItem_UserSettingVLAN), MdiChild.AuthSettingVLAN.MfpUserSettingVLAN).DispListView()
            End If


            '**************************************************
            'ユーザーボックス更新
            '**************************************************
            If blnUpdateUserBoxList AndAlso myAbstractMfpView(CParameterInfo.TreeItem_BoxList) IsNot Nothing Then
                ' The box list has its own flag and is independent of the user and track flags.
                DirectCast(myAbstractMfpView(CParameterInfo.TreeItem_BoxList), MdiChild.BoxInfo.MfpBoxList).DispListView()
            End If

            ' Starts as NoEdit and is passed by reference; UpdateAdminTree overwrites it with the
            ' admin root node's folded state.
            Dim enmParentEditFlag As EEditFlag = EEditFlag.NoEdit ' [2020/09/18 AdminSettingツリーの表示変更] Admin Settingの編集状態
            ' Admin settings are processed only if the load configuration marks them for loading;
            ' otherwise the admin tree is left untouched and Camouflage, the unedited state, is
            ' given to the admin checks below.
            If myDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.AdminSetting).DoLoad = True Then
                '**************************************************
                ' 管理者設定を更新
                '**************************************************
                UpdateAdminTree(enmParentEditFlag, objDevice) ' [2020/09/18 AdminSettingツリーの表示変更]
            Else
                'Admin Setは取得されてないのでノーマル状態にする
                enmParentEditFlag = EEditFlag.Camouflage
            End If

            myFDeviceView.SetMenuEnabled()

            ' [2020/09/18 AdminSettingツリーの表示変更 ST] 
            myAdminSettingEdited = IsAdminSettingEdited(enmParentEditFlag)
            ' Both results are kept in fields. In the Write button check below, any error in any
            ' area disables the button before edits are looked at, so an edited but erroneous
            ' configuration cannot be written; with no errors and no edits the button is also
            ' disabled.
            myAdminSettingOnError = IsAdminSettingError(enmParentEditFlag)
            ' [2020/09/18 AdminSettingツリーの表示変更 ED] 

            '**************************************************
            ' 書込ボタンの状態設定
            '**************************************************
            ' [2020/09/18 AdminSettingツリーの表示変更 ST] 
            If IsAuthSettingError() OrElse IsAddressSettingError() OrElse myAdminSettingOnError OrElse IsAuthSettingVLANError() OrElse IsAddressSettingVLANError() Then
                '  1つでも設定エラーがある場合は書込ボタンを使用不能
                SetEnabledWriteButton(False)
            ElseIf IsAuthSettingEdited() OrElse IsAddressSettingEdited() OrElse myAdminSettingEdited OrElse IsAuthSettingVLANEdited() OrElse IsAddressSettingVLANEdited() Then
                '  1つでも設定値の変更がある場合は書込ボタンを使用可能
                SetEnabledWriteButton(True)
            Else
                '  すべて使用不能
                SetEnabledWriteButton(False)
            End If
            ' [2020/09/18 AdminSettingツリーの表示変更 ED] 

        End Sub
        ''' <summary>
        ''' UpdateAdminTree(セキュリティー以外の画面を閉じている時、セキュリティーのノードを更新)
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <remarks></remarks>
        Public Sub UpdateTree_Admin(ByVal objDevice As CDevice)
            ' Runs the same steps as the admin half of UpdateTree and leaves the authentication,
            ' address, VLAN and box trees alone, yet their error and edit checks are still
            ' evaluated again for the Write button.
            ClearUpdateCounter()
            '**************************************************
            ' 機能ごとにツリーと画面を更新
            '**************************************************

            Dim enmParentEditFlag As EEditFlag = EEditFlag.NoEdit ' [2020/09/18 AdminSettingツリーの表示変更] Admin Settingの編集状態
            ' Same load-configuration rule as in UpdateTree; a change to the rule has to be made
            ' in both places.
            If myDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.AdminSetting).DoLoad = True Then
                '**************************************************
                ' 管理者設定を更新
                '**************************************************
                UpdateAdminTree(enmParentEditFlag, objDevice) ' [2020/09/18 AdminSettingツリーの表示変更]
            Else
                'Admin Set'ingは取得されてないのでノーマル状態にする
                enmParentEditFlag = EEditFlag.Camouflage
            End If

            myFDeviceView.SetMenuEnabled()

            ' [2020/09/18 AdminSettingツリーの表示変更 ST] 
            myAdminSettingEdited = IsAdminSettingEdited(enmParentEditFlag)
            myAdminSettingOnError = IsAdminSettingError(enmParentEditFlag)
            ' [2020/09/18 AdminSettingツリーの表示変更 ED] 

            '**************************************************
            ' 書込ボタンの状態設定
            '**************************************************
            ' [2020/09/18 AdminSettingツリーの表示変更 ST] 
            If IsAuthSettingError() OrElse IsAddressSettingError() OrElse myAdminSettingOnError OrElse IsAuthSettingVLANError() OrElse IsAddressSettingVLANError() Then
                '  1つでも設定エラーがある場合は書込ボタンを使用不能
                SetEnabledWriteButton(False)
            ElseIf IsAuthSettingEdited() OrElse IsAddressSettingEdited() OrElse myAdminSettingEdited OrElse IsAuthSettingVLANEdited() OrElse IsAddressSettingVLANEdited() Then
                '  1つでも設定値の変更がある場合は書込ボタンを使用可能
                SetEnabledWriteButton(True)
            Else
                '  すべて使用不能
                SetEnabledWriteButton(False)
            End If
            ' [2020/09/18 AdminSettingツリーの表示変更 ED] 
        End Sub


        ''' <summary>
        ''' Admin Settingを更新する
        ''' </summary>
        ''' <param name="enmParentEditFlag"></param>
        ''' <remarks></remarks>
        Private Sub UpdateAdminTree(ByRef enmParentEditFlag As EEditFlag, ByVal objDevice As DataObjectV751.CDevice) ' [2020/09/18 AdminSettingツリーの表示変更]
            'Admin Settingの設定項目の状態を全て格納する
            Dim enmDeviceEditFlag(FunctionValueArray.GetUpperBound(0)) As EEditFlag
            ' enmDeviceEditFlag has one slot per FunctionValueArray entry; UpdateAdminNode fills
            ' each slot with that function's own state before any parent propagation.
            UpdateAdminNode(enmDeviceEditFlag, objDevice)

            'デバイスの編集状態をツリーに反映する
            Dim i As Integer
            Dim j As Integer
            Dim Node As TreeNode
            Dim Index As Integer

            '**************************************************
            ' デバイスの編集状態をツリーに反映する
            '  - 注意
            '  各TABでの処理と違い、子から親へセットする処理内容になる点に注意
            '**************************************************
            For i = 0 To FunctionValueArray.GetUpperBound(0)
                ' Functions flagged NoExist or without a tree node add nothing to their ancestors.
                If (enmDeviceEditFlag(i) <> EEditFlag.NoExist AndAlso FunctionNodeArray(i) IsNot Nothing) Then
                    Node = FunctionNodeArray(i).Parent
                    Do While Node IsNot Nothing
                        ' NodeToIndex maps the node's Tag back to a slot in the flag array; -1
                        ' means the ancestor has no slot and is skipped, but the walk still goes
                        ' on upward to its parent.
                        Index = NodeToIndex(Node.Tag)

                        If (Index <> -1) Then
                            ' Each ancestor keeps the worst state seen. OnError stays as it is, an
                            ' edited ancestor can only rise to OnError, and an unedited
                            ' (Camouflage) ancestor takes the child's Edited or OnError. Example:
                            ' a child in OnError under a Camouflage parent under an Edited
                            ' grandparent leaves both ancestors OnError. A child in Edited under a
                            ' Camouflage parent makes that parent Edited. An ancestor flagged
                            ' NoExist matches no case and stays unchanged.
                            Select Case enmDeviceEditFlag(Index)
                                Case EEditFlag.OnError
                                    'No Action

                                Case EEditFlag.Edited, EEditFlag.ENone
                                    '  編集
                                    '    子Nodeに[設定エラー]の状態がある場合、[設定エラー]の状態にする
                                    If (enmDeviceEditFlag(i) = EEditFlag.OnError) Then
                                        enmDeviceEditFlag(Index) = EEditFlag.OnError
                                    End If

                                Case EEditFlag.Camouflage
                                    '  未編集
                                    '    子Nodeの[編集]・[設定エラー]の状態を反映する
                                    Select Case enmDeviceEditFlag(i)
                                        Case EEditFlag.Edited, EEditFlag.ENone
                                            enmDeviceEditFlag(Index) = EEditFlag.Edited
                                        Case EEditFlag.OnError
                                            enmDeviceEditFlag(Index) = EEditFlag.OnError
                                    End Select
                            End Select
                        End If
                        ' Every descendant walks all the way to the root on its own, so each
                        ' ancestor is compared directly against each of its descendants.
                        Node = Node.Parent
                    Loop
                End If
            Next

            '**************************************************
            ' 編集状態をノードの表示に反映する
            '**************************************************
            For j = 0 To FunctionValueArray.GetUpperBound(0)
                ' Slots flagged NoExist keep their current node text; the others are shown as
                ' normal, edited or error. Afterwards the slot of the AdminSetting node, found
                ' through its Tag, is copied into enmParentEditFlag, so
                ' FunctionNodeArray(TreeItem_AdminSetting) must be set when this runs.
                If (enmDeviceEditFlag(j) <> EEditFlag.NoExist) Then
                    Select Case enmDeviceEditFlag(j)
                        Case EEditFlag.Camouflage
                            SetNodeText(NodeType.Normal, j)

                        Case EEditFlag.Edited, EEditFlag.ENone
                            SetNodeText(NodeType.Edited, j)

                        Case EEditFlag.OnError
                            SetNodeText(NodeType.OnError, j)
                    End Select
                End If
            Next
            ' [2020/09/18 AdminSettingツリーの表示変更 ST] 
            enmParentEditFlag = enmDeviceEditFlag(NodeToIndex(FunctionNodeArray(TreeItem_AdminSetting).Tag))

            ' [2020/09/18 AdminSettingツリーの表示変更 ED] 

            If Not myAbstractMfpView(TreeItem_PowerManageRoot) Is Nothing Then
                ' The open power-management view and the IPv4 and IPv6 filtering views check their
                ' sub items again after the tree has been updated; closed views are skipped.
                DirectCast(myAbstractMfpView(TreeItem_PowerManageRoot), MdiChild.AdminSetting.MfpPawerManageInfo).ReviewSubItem()
            End If

            If Not myAbstractMfpView(TreeItem_IpFilterRoot) Is Nothing Then
                DirectCast(myAbstractMfpView(TreeItem_IpFilterRoot), MdiChild.AdminSetting.Network.MfpIPFilteringInfo).ReviewSubItem()
            End If

            If Not myAbstractMfpView(TreeItem_Ipv6FilterRoot) Is Nothing Then
                DirectCast(myAbstractMfpView(TreeItem_Ipv6FilterRoot), MdiChild.AdminSetting.Network.MfpIPv6FilteringInfo).ReviewSubItem()
            End If
        End Sub

    End Class
End Namespace
