' Refreshes the device information tree after device data changes. UpdateTree rebuilds the auth,
' address and VLAN subtrees and asks any open list and address views to redisplay. It rebuilds the
' admin subtree only when the admin load is configured, and UpdateTree_Admin repeats just that
' admin step. UpdateAdminTree collects an edit flag per function, raises each ancestor's flag to
' the worst state of its descendants, and then sets node texts from the result. Both public
' methods end by storing the admin edited and error states in fields and enabling the write button
' only when no subtree has an error and at least one has edits.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.CHeliosRENNEVOPh21MRPluginTypes
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AddressSettingVLAN
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSettingVLAN
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.BoxInfo
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main

Namespace GUI
    Partial Public Class CParameterInfo

#Region "フィールド定義"
#End Region

#Region "定数定義"
        '標準機能
        Public Const TreeItem_PowerManageRoot As Integer = 21
        ''' <summary>
        ''' Used with TreeItem_PowerManageRoot as an index into myAbstractMfpView, so that
        ''' UpdateAdminTree can reach an open IP filtering view and redisplay its sub items.
        ''' </summary>
        Public Const TreeItem_IpFilterRoot As Integer = 29


#End Region

#Region "非公開メンバ変数"
#End Region


#Region "システム情報ツリー更新"

        ''' <summary>
        ''' 機器情報ツリーデータ更新
        ''' </summary>
        ''' <param name="objDevice">CDevice</param>
        ''' <remarks></remarks>
        Public Sub UpdateTree(ByVal objDevice As CDevice, _
                              Optional ByVal blnUpdateTrackList As Boolean = False, _
                              Optional ByVal blnUpdateUserList As Boolean = False, _
                              Optional ByVal blnUpdateUserBoxList As Boolean = False)

            '更新カウンタクリア
            ClearUpdateCounter()

            '認証設定更新
            Call UpdateAuthTree(objDevice)

            '認証設定更新VLAN用
            Call UpdateAuthTreeVLAN(objDevice)

            'アドレス帳設定更新VLAN用
            Call UpdateAddressTreeVLAN(objDevice)

            'アドレス帳設定更新
            Call UpdateAddressTree(objDevice)

            'アドレス帳設定のラウンドトリップ処理を、ここでも実行(ex:ILIST更新時) 
            If Not myAbstractMfpView(TreeItem_AddressInfo) Is Nothing Then
                ' Runs on every call, whatever the optional flags are, but only when an address
                ' view is open at that index.
                CType(myAbstractMfpView(TreeItem_AddressInfo), MfpAddressInfo).DispData()
            End If

            'トラック情報一覧 ILIST更新
            If blnUpdateTrackList = True Then
                ' The track, user and box lists are redrawn only when the caller passes the
                ' matching flag and the view exists. With all flags False, only the two address
                ' views are redisplayed here.
                If Not myAbstractMfpView(TreeItem_TrackSetting) Is Nothing Then
                    CType(myAbstractMfpView(TreeItem_TrackSetting), MfpTrackSetting).DispListView()
                End If
            End If

            '機器登録ユーザ情報一覧 ILIST更新
            If blnUpdateUserList = True Then
                If Not myAbstractMfpView(TreeItem_UserSetting) Is Nothing Then
                    CType(myAbstractMfpView(TreeItem_UserSetting), MfpUserSetting).DispListView()
                End If
            End If

            'アドレス帳設定VLANのラウンドトリップ処理を、ここでも実行(ex:ILIST更新時) 
            If Not myAbstractMfpView(TreeItem_AddressInfoVLAN) Is Nothing Then
                CType(myAbstractMfpView(TreeItem_AddressInfoVLAN), MfpAddressInfoVLAN).DispData()
            End If

            '機器登録ユーザ情報一覧VLAN用 ILIST更新
            If blnUpdateUserList = True Then
                ' The same blnUpdateUserList flag also drives the VLAN user list, so both user
                ' lists are refreshed together or not at all.
                If Not myAbstractMfpView(TreeItem_UserSettingVLAN) Is Nothing Then
                    CType(myAbstractMfpView(TreeItem_UserSettingVLAN), MfpUserSettingVLAN).DispListView()
                End If
            End If


            'Boxボックス情報一覧 ILIST更新
            If blnUpdateUserBoxList = True Then
                If Not myAbstractMfpView(TreeItem_BoxList) Is Nothing Then
                    CType(myAbstractMfpView(TreeItem_BoxList), MfpBoxList).DispListView()
                End If
            End If

            '機器管理者設定更新
            Dim editFlag As EEditFlag = 1
            ' The admin subtree is rebuilt only when the load configuration marks the admin
            ' function for loading. In that case UpdateAdminTree overwrites editFlag through its
            ' ByRef parameter with the admin root node's aggregated state; otherwise editFlag is
            ' set to 3 for the checks below.
            If myDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.LoadAdmin).DoLoad Then

                '取得対象の場合は表示する
                Call UpdateAdminTree(editFlag, objDevice)

            Else
                editFlag = 3
            End If

            myFDeviceView.SetMenuEnabled()

            ' Kept in fields rather than locals, so the admin state computed here outlives this
            ' call. Both values are derived from the same editFlag.
            myAdminSettingEdited = IsAdminSettingEdited(editFlag)
            myAdminSettingOnError = IsAdminSettingError(editFlag)

            ' Errors win over edits: if any subtree reports an error, the write button is disabled
            ' even when other subtrees hold edits. OrElse stops at the first True, so the later
            ' checks are skipped.
            If IsAuthSettingError() _
                OrElse IsAddressSettingError() _
                OrElse myAdminSettingOnError _
                OrElse IsAuthSettingVLANError() _
                OrElse IsAddressSettingVLANError() _
            Then
                'エラー発生の場合
                Call SetEnabledWriteButton(False)
            Else
                ' Reached only when no subtree has an error. A single edited subtree, admin or
                ' otherwise, is enough to enable writing.
                If IsAuthSettingEdited() _
                    OrElse IsAddressSettingEdited() _
                    OrElse myAdminSettingEdited _
                    OrElse IsAuthSettingVLANEdited() _
                    OrElse IsAddressSettingVLANEdited() _
                 Then
                    '編集データ有りの場合
                    Call SetEnabledWriteButton(True)
                Else
                    '書き込みボタン使用不可
                    Call SetEnabledWriteButton(False)
                End If
            End If

        End Sub

        ''' <summary>
        ''' 機器情報ツリーデータ更新（機器管理者設定のみ更新）
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <remarks></remarks>
        Public Sub UpdateTree_Admin(ByVal objDevice As CDevice)

            '更新カウンタクリア
            ClearUpdateCounter()

            '機器管理者設定更新
            Dim editFlag As EEditFlag = 1
            ' Same admin refresh as in UpdateTree, but the auth, address and VLAN subtrees and the
            ' list views are not rebuilt here. Their states still feed the write button check
            ' below.
            If myDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.LoadAdmin).DoLoad Then

                '取得対象の場合は表示する
                Call UpdateAdminTree(editFlag, objDevice)

            Else
                editFlag = 3
            End If

            'メニューの更新
            myFDeviceView.SetMenuEnabled()

            myAdminSettingEdited = IsAdminSettingEdited(editFlag)
            myAdminSettingOnError = IsAdminSettingError(editFlag)

            ' Like UpdateTree, the VLAN auth and address states are checked here as well.
            If IsAuthSettingError() _
                OrElse IsAddressSettingError() _
                OrElse myAdminSettingOnError _
                OrElse IsAuthSettingVLANError() _
                OrElse IsAddressSettingVLANError() Then
                'エラー発生の場合
                Call SetEnabledWriteButton(False)
            Else
                If IsAuthSettingEdited() _
                    OrElse IsAddressSettingEdited() _
                    OrElse myAdminSettingEdited _
                    OrElse IsAuthSettingVLANEdited() _
                    OrElse IsAddressSettingVLANEdited() Then
                    '編集データ有りの場合
                    Call SetEnabledWriteButton(True)
                Else
                    '書き込みボタン使用不可
                    Call SetEnabledWriteButton(False)
                End If
            End If

        End Sub

        ''' <summary>
        ''' ツリーデータ更新（機器管理者情報）
        ''' </summary>
        ''' <param name="enmParentEditFlag"></param>
        ''' <param name="objDevice">CDevice</param>
        ''' <remarks></remarks>
        Private Sub UpdateAdminTree(ByRef enmParentEditFlag As EEditFlag, _
                                    ByVal objDevice As CDevice)

            'ノードの状態をローカルに保存
            Dim wkArrayEditFlag As EEditFlag() = New EEditFlag(Me.FunctionValueArray.GetUpperBound(0)) {}

            ' The array has one slot per FunctionValueArray entry, each starting at the enum's
            ' zero value. UpdateAdminNode fills in the state of the admin nodes before the
            ' aggregation below runs.
            Call UpdateAdminNode(wkArrayEditFlag, objDevice)

            'ローカル変数から画面表示用プロパティにコピー
            Dim i As Integer
            Dim node As TreeNode
            Dim idx As Integer
            ' First pass: each flagged node pushes its own state up through every ancestor, not
            ' just its parent, so ancestors end with the worst state of their descendants whatever
            ' the visiting order. An ancestor only moves upward in the order NoChange, Edited,
            ' OnError; one already OnError, or in any other state, is left as is. Example: a leaf
            ' Edited under a NoChange parent and a NoChange grandparent makes both Edited; a
            ' second leaf OnError under the same parent then makes both OnError.
            For i = 0 To Me.FunctionValueArray.GetUpperBound(0)
                If Not wkArrayEditFlag(i) = EEditFlag.None Then
                    If Not Nothing Is Me.FunctionNodeArray(i) Then
                        node = Me.FunctionNodeArray(i).Parent
                        Do Until node Is Nothing

                            idx = NodeToIndex(CType(node.Tag, FunctionTreeNodeType))
                            ' Ancestors that NodeToIndex cannot map return -1 and are skipped, but
                            ' the walk still continues to their own parents until it reaches a
                            ' node whose Parent is Nothing.
                            If idx <> -1 Then

                                Dim tmpEditFlag As EEditFlag
                                tmpEditFlag = wkArrayEditFlag(idx)

                                Select Case tmpEditFlag
                                    Case EEditFlag.OnError
                                        '何もしない
                                    Case EEditFlag.NoChange
                                        Select Case wkArrayEditFlag(i)
                                            Case EEditFlag.Edited
                                                wkArrayEditFlag(idx) = EEditFlag.Edited
                                            Case EEditFlag.OnError
                                                wkArrayEditFlag(idx) = EEditFlag.OnError
                                        End Select
                                    Case EEditFlag.Edited
                                        If wkArrayEditFlag(i) = EEditFlag.OnError Then
                                            wkArrayEditFlag(idx) = EEditFlag.OnError
                                        End If
                                    Case Else
                                        '何もしない
                                End Select
                            End If
                            node = node.Parent
                        Loop
                    End If
                End If
            Next


            ' Second pass: node texts are set only after all propagation is done, so a parent
            ' shows its final aggregated state. Slots left at None keep their current text.
            For i = 0 To Me.FunctionValueArray.GetUpperBound(0)
                If Not wkArrayEditFlag(i) = EEditFlag.None Then
                    Select Case wkArrayEditFlag(i)
                        Case EEditFlag.NoChange
                            SetNodeText(NodeType.Normal, i)
                        Case EEditFlag.Edited
                            SetNodeText(NodeType.Edited, i)
                        Case EEditFlag.OnError
                            SetNodeText(NodeType.OnError, i)
                    End Select
                End If
            Next

            ' Hands the admin root node's aggregated state back to the caller, which uses it as
            ' editFlag for its edited and error checks.
            enmParentEditFlag = wkArrayEditFlag(NodeToIndex(CType(FunctionNodeArray(TreeItem_AdminSetting).Tag, FunctionTreeNodeType)))

            '電源管理設定が存在するならば設定の再表示を行う
            If Not myAbstractMfpView(TreeItem_PowerManageRoot) Is Nothing Then
                ' Each open power management or filtering view is asked to redisplay its sub items
                ' after the node states above have changed; views that are not open are skipped.
                CType(myAbstractMfpView(TreeItem_PowerManageRoot), MfpPawerManageInfo).ReviewSubItem()
            End If
            'IPフィルタリング設定が存在するならば設定の再表示を行う
            If Not myAbstractMfpView(TreeItem_IpFilterRoot) Is Nothing Then
                CType(myAbstractMfpView(TreeItem_IpFilterRoot), MfpIPFilteringInfo).ReviewSubItem()
            End If
            'IPv6フィルタリング設定が存在するならば設定の再表示を行う
            If Not myAbstractMfpView(TreeItem_Ipv6FilterRoot) Is Nothing Then
                CType(myAbstractMfpView(TreeItem_Ipv6FilterRoot), MfpIPv6FilteringInfo).ReviewSubItem()
            End If

        End Sub
#End Region


    End Class
End Namespace
