' Works out, for each node of the device settings tree covering authentication, its server
' settings, boxes and the VLAN auth and address screens, whether the node shows an error, edited
' or normal state. Each Check method tests one data section, through a Utility helper or the
' section's own IsError/IsEdited, with error taking precedence over edited. It records the outcome
' in the shared myIsErrorNode/myIsEditedNode flags, keyed by node number, and usually sets the
' node text as well. UpdateAuthTree, UpdateAuthTreeVLAN and UpdateAddressTreeVLAN run their checks
' first and only then call the Is…Error/Is…Edited aggregators, which OR those flags to style the
' parent nodes. The checks must therefore come before the aggregation in each of these methods.
Option Strict On

Namespace GUI
''' <summary>
''' IT6機能情報処理を行うクラス
''' </summary>
Partial Public Class CParameterInfo


#Region "デバイス内部変数"

    ''' <summary> 外部サーバー設定 7</summary>
    Public Const TreeItem_ExtensionServer_Setting As Integer = 89

    ''' <summary> 外部サーバー設定 8</summary>
    Public Const TreeItem_TempAttestation_Setting As Integer = 90

    ''' <summary> 外部サーバー設定 9</summary>
    Public Const TreeItem_ExtensionServer_Down As Integer = 91

    ''' <summary> ジョブ実行実行権限 10</summary>
    Public Const TreeItem_JobExecution As Integer = 96

#Region "VLAN"

#End Region

#End Region

#Region "デバイス内部メソッド"

    ''' <summary>機能値配列中の位置に対応するノード値を取得する</summary>
    ''' <param name="enmFunctionTreeNodeType">ノード値</param>
    ''' <returns>機能値配列のインデックス</returns>
    Private Function NodeToIndex(ByVal enmFunctionTreeNodeType As CIT6Ph233PluginTypes.FunctionTreeNodeType) As Integer

        ' Stays -1 when the node type is not in FunctionValueArray, so callers must test for -1
        ' before using the result as an index.
        Dim nReturnIndex As Integer = -1

        ' Linear scan over the first dimension. If FunctionValueArray is empty, GetUpperBound(0)
        ' is -1, the body never runs and -1 is returned.
        For iCount As Integer = 0 To FunctionValueArray.GetUpperBound(0)
            ' The comparison is against the enum value stored in each element, so the result is
            ' the position of that value, not the value itself.
            If FunctionValueArray(iCount) = enmFunctionTreeNodeType Then
                ' Exit For keeps the first match. For the array {5, 7, 7} and node type 7, the
                ' result is 1, not 2.
                nReturnIndex = iCount
                Exit For
            End If
        Next
        ' Returns the index of the first element equal to the given node type, or -1.
        Return nReturnIndex
    End Function


    ''' <summary>
    ''' 認証画面のノード設定を実施
    ''' </summary>
    ''' <remarks>
    '''  編集/エラー判定が必要なノードを配置する
    ''' </remarks>
    Private Sub UpdateAuthTree(objDevice As DataObjectV751.CDevice)

        ' The order is load-bearing. Every Check call below writes flags that the aggregate tests
        ' from the extension-server block onward read, and those tests also feed each other. If
        ' any call throws, the Catch swallows it, so every later check and every parent-node
        ' update is skipped and the tree is left partly restyled. The LDAP and EasyPrint checks
        ' run only when myFDeviceView exists and reports that node. Otherwise their flags are left
        ' as they were and still take part in the aggregates below.
        Try

            'サーバ設定のエラーチェック
            CheckAuthSettingUpdate(objDevice.DeviceData.Authentication.AuthSetting, False)

            'カードに対するエラーチェック
            CheckTrackUpdate(objDevice.DeviceData.Authentication.TrackCollection)

            'ユーザーに対するエラーチェック
            CheckUserUpdate(objDevice.DeviceData.Authentication.UserCollection, False)

            '外部サーバー設定エラーチェック
            CheckExtensionServerUpdate(objDevice.DeviceData.Authentication.AuthSetting)

            'ジョブ実行権限設定エラーチェック
            CheckJobExecutionUpdate(objDevice.DeviceData.Authentication.AuthSetting)

            'ICカードへの情報書込み設定
            CheckCardInformationWriteSetting(objDevice.DeviceData.Authentication.AuthSetting)

            'サーバーグループ情報一覧取得・設定
            CheckServerGroupInfo(objDevice.DeviceData.Authentication.AuthSetting)

            'ICC認証サーバーグループ情報一覧取得・設定
            CheckICCServerGroupInfoList(objDevice.DeviceData.Authentication.AuthSetting)

            'ICC認証サーバーグループ内のサーバー情報一覧取得・設定
            CheckICCServerGroupServerInfoList(objDevice.DeviceData.Authentication.AuthSetting)

            'シンプル認証サーバーグループ情報一覧取得・設定
            CheckSimpleServerGroupInfoList(objDevice.DeviceData.Authentication.AuthSetting)

            'シンプル認証サーバーグループ内のサーバー情報一覧取得・設定
            CheckSimpleServerGroupServerInfoList(objDevice.DeviceData.Authentication.AuthSetting)

            '認証設定強化 > 強化設定をチェック
            CheckStrengthenAuthUpdate(objDevice.DeviceData.Authentication.AuthSetting)

            'ユーザー認証情報設定
            CheckAuthServerSettingUpdate(objDevice.DeviceData.Authentication.AuthSetting.ServerGroupSetting)

            '認証設定・サーバー設定
            CheckAuthServerDetailSettingUpdate(objDevice.DeviceData.Authentication.AuthSetting)

            '認証設定・操作禁止設定
            CheckProhibitionSettingUpdate(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel)

            '所有者情報
            CheckBoxInfoUpdate(objDevice.DeviceData.DeviceBox.UserBoxList)

            ' LDAPのノードを表示するかチェック
            If myFDeviceView IsNot Nothing AndAlso myFDeviceView.ExistsAuthLdapSetingNode Then
                '認証設定・LDAP認証情報設定
                CheckAuthLdapServerSettingUpdate(objDevice.DeviceData.Authentication.AuthSetting.AuthDataSearch)
            End If

            ' EasyPrintノードを表示するかチェック
            If myFDeviceView IsNot Nothing AndAlso myFDeviceView.ExsitPrintEasySettingNode Then
                'EasyPrint設定
                CheckPrintEasyAuthenticationUpdate(objDevice.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication)
            End If

            '外部サーバーバージョン確認日時、認証時の外部サーバーの参照をチェック
            CheckAuthExServerSettingUpdateDetail(objDevice.DeviceData.Authentication.AuthSetting)

            '外部サーバーのDNSエントリのダウン限界をチェック
            CheckAuthExServerSettingUpdateDownLimit(objDevice.DeviceData.Authentication.AuthSetting)

            ' The extension-server node is styled here from IsExtensionServerSettingError/Edited,
            ' which read only the TreeItem_JobExecution flags. This text replaces whatever
            ' CheckExtensionServerUpdate wrote for the same node a few steps earlier. The flag
            ' that check set is not cleared.
            If IsExtensionServerSettingError() Then
                SetNodeText(NodeType.OnError, TreeItem_ExtensionServer_Setting)
                ' Setting this error flag also makes IsAuthSettingError true further down, because
                ' TreeItem_ExtensionServer_Setting is one of the flags that aggregate ORs. This
                ' block must therefore stay above the user-auth node block.
                myIsErrorNode(TreeItem_ExtensionServer_Setting) = True
            ElseIf IsExtensionServerSettingEdited() Then
                SetNodeText(NodeType.Edited, TreeItem_ExtensionServer_Setting)
                ' Likewise feeds IsAuthSettingEdited below. The Normal branch writes text only and
                ' sets no flag.
                myIsEditedNode(TreeItem_ExtensionServer_Setting) = True
            Else
                SetNodeText(NodeType.Normal, TreeItem_ExtensionServer_Setting)
            End If

            ' The LDAP/IC parent ORs the alternate-external-server, LDAP server setting and
            ' card-write flags. Example: if only the card-write setting is in error, this node
            ' shows an error, its flag is set here, and through that flag the server-setting and
            ' user-auth nodes below also show errors.
            If IsLdapIcServerError() Then
                SetNodeText(NodeType.OnError, TreeItem_AuthLdapServerSetting)
                ' Writing the flag here, not just the text, is what carries the LDAP/IC state
                ' upward into IsServerSettingError and IsAuthSettingError. Both are evaluated
                ' after this block.
                myIsErrorNode(TreeItem_AuthLdapServerSetting) = True
            ElseIf IsLdapIcServerEdited() Then
                SetNodeText(NodeType.Edited, TreeItem_AuthLdapServerSetting)
                myIsEditedNode(TreeItem_AuthLdapServerSetting) = True
            Else
                SetNodeText(NodeType.Normal, TreeItem_AuthLdapServerSetting)
            End If


            ' The server-setting parent only gets its text here; no flag is written. Its own flag,
            ' set by CheckAuthServerDetailSettingUpdate, is already one of the twelve that
            ' IsServerSettingError ORs.
            If IsServerSettingError() Then
                SetNodeText(NodeType.OnError, TreeItem_AuthModeServerSetting)
            ElseIf IsServerSettingEdited() Then
                SetNodeText(NodeType.Edited, TreeItem_AuthModeServerSetting)
            Else
                SetNodeText(NodeType.Normal, TreeItem_AuthModeServerSetting)
            End If


            ' The top-level user-auth node is styled only here. CheckAuthSettingUpdate sets its
            ' flag but writes no text, so this block is the one place that text is decided. Error
            ' wins over edited, just as in every Check method.
            If IsAuthSettingError() Then
                SetNodeText(NodeType.OnError, CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentUserAuthInfoSet)
            ElseIf IsAuthSettingEdited() Then
                SetNodeText(NodeType.Edited, CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentUserAuthInfoSet)
            Else
                SetNodeText(NodeType.Normal, CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentUserAuthInfoSet)
            End If

            ' Re-applies the box node text from the flag CheckBoxInfoUpdate set moments earlier,
            ' so the result matches what that check already displayed.
            If IsBoxInfoError() Then
                SetNodeText(NodeType.OnError, TreeItem_BoxInfo)
            ElseIf IsBoxInfoEdited() Then
                SetNodeText(NodeType.Edited, TreeItem_BoxInfo)
            Else
                SetNodeText(NodeType.Normal, TreeItem_BoxInfo)
            End If

        Catch

            'デバイスの状態にかかわらず画面表示を行うため、エラーは無視する
        End Try
    End Sub

    ''' <summary>
    ''' VLANモードの認証画面のノード設定を実施
    ''' </summary>
    ''' <remarks>
    '''  編集/エラー判定が必要なノードを配置する
    ''' </remarks>
    Private Sub UpdateAuthTreeVLAN(objDevice As DataObjectV751.CDevice)

        ' Only two checks run, both with True, so they read DeviceDataVLAN and write flags under
        ' the VLAN node numbers. The flags of the normal tree are not touched. A throw in either
        ' check skips the parent styling below.
        Try
            'サーバ設定のエラーチェック
            CheckAuthSettingUpdate(objDevice.DeviceDataVLAN.Authentication.AuthSetting, True)
            'ユーザーに対するエラーチェック
            CheckUserUpdate(objDevice.DeviceDataVLAN.Authentication.UserCollection, True)

            ' CheckAuthSettingUpdate writes no text for TreeItem_AuthInformationVLAN, so this
            ' block is where that node gets its state. It combines that node's own flag with the
            ' VLAN user node's flag.
            If IsAuthSettingVLANError() Then
                SetNodeText(NodeType.OnError, TreeItem_AuthInformationVLAN)
            ElseIf IsAuthSettingVLANEdited() Then
                SetNodeText(NodeType.Edited, TreeItem_AuthInformationVLAN)
            Else
                SetNodeText(NodeType.Normal, TreeItem_AuthInformationVLAN)
            End If

        Catch

            'デバイスの状態にかかわらず画面の起動を行うため、エラーは無視する
        End Try
    End Sub

    ''' <summary>
    ''' VLANモードのアドレス帳画面のノード設定を実施
    ''' </summary>
    ''' <param name="objDevice">デバイス</param>
    Private Sub UpdateAddressTreeVLAN(objDevice As DataObjectV751.CDevice)

        ' Each address check is passed True for the VLAN data. Their results are read back through
        ' IsAddressSettingVLANError/Edited, which look at the three VLAN address nodes.
        Try

            '短縮宛先のエラーチェック
            CheckAbbrUpdate(objDevice.DeviceDataVLAN.Address.AbbrCollection, True)
            'グループ短縮宛先のエラーチェック
            CheckGroupAbbrUpdate(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection, True)
            'プログラムキーのエラーチェック
            CheckProgramKeyUpdate(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection, True)

            ' The parent VLAN address node shows an error if any of the short-code, group or
            ' program-key VLAN nodes is flagged. Otherwise it shows edited if any is edited.
            If IsAddressSettingVLANError() Then
                SetNodeText(NodeType.OnError, TreeItem_AddressInfoVLAN)
            ElseIf IsAddressSettingVLANEdited() Then
                SetNodeText(NodeType.Edited, TreeItem_AddressInfoVLAN)
            Else
                SetNodeText(NodeType.Normal, TreeItem_AddressInfoVLAN)
            End If

        Catch

            'デバイスの状態にかかわらず画面表示を行うため、エラーは無視する
        End Try
    End Sub


    ''' <summary>
    ''' Ldap認証機能の画面イニシャルチェック関数
    ''' </summary>
    ''' <returns>True:Errorあり/False:Errorなし</returns>
    Private Function IsAuthSettingError() As Boolean

        ' ORs seventeen flags: the user-auth node itself, the card and user nodes, and every
        ' server, LDAP, EasyPrint, prohibition, extension-server and server-group child. The box,
        ' job-execution, temporary-attestation, down-limit and LDAP/IC alternate-server nodes are
        ' not among them. OrElse stops at the first true flag.
        Return myIsErrorNode(CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentUserAuthInfoSet) _
                OrElse myIsErrorNode(TreeItem_AuthModeServer) _
                    OrElse myIsErrorNode(TreeItem_AuthModeServerSetting) _
                        OrElse myIsErrorNode(CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentCardReg) _
                            OrElse myIsErrorNode(CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentUserReg) _
                                    OrElse myIsErrorNode(TreeItem_AuthLdapServerSetting) _
                                        OrElse myIsErrorNode(TreeItem_PrintEasyAuthentication) _
                                            OrElse myIsErrorNode(TreeItem_ProhibitionSetting) _
                                            OrElse myIsErrorNode(TreeItem_ExtensionServer_Setting) _
                                            OrElse myIsErrorNode(TreeItem_AlternateExternalServer) _
                                            OrElse myIsErrorNode(TreeItem_StrengthenAuthSetting) _
                                            OrElse myIsErrorNode(TreeItem_AuthLdapCardInformationWriteSetting) _
                                            OrElse myIsErrorNode(TreeItem_ICCServerGroupInfoList) _
                                            OrElse myIsErrorNode(TreeItem_ICCServerGroupServerInfoList) _
                                            OrElse myIsErrorNode(TreeItem_ServerGroupInfo) _
                                            OrElse myIsErrorNode(TreeItem_SimpleServerGroupInfoList) _
                                            OrElse myIsErrorNode(TreeItem_SimpleServerGroupServerInfoList)

    End Function

    ''' <summary>
    ''' Ldap認証機能の画面イニシャルチェック関数
    ''' </summary>
    ''' <returns>True:編集中あり/False:編集中なし</returns>
    Private Function IsAuthSettingEdited() As Boolean
        ' Same seventeen nodes as IsAuthSettingError, read from the edited flags instead.
        ' UpdateAuthTree consults this only when IsAuthSettingError is false.
        Return myIsEditedNode(CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentUserAuthInfoSet) _
                OrElse myIsEditedNode(TreeItem_AuthModeServer) _
                    OrElse myIsEditedNode(TreeItem_AuthModeServerSetting) _
                        OrElse myIsEditedNode(CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentCardReg) _
                            OrElse myIsEditedNode(CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentUserReg) _
                                    OrElse myIsEditedNode(TreeItem_AuthLdapServerSetting) _
                                        OrElse myIsEditedNode(TreeItem_PrintEasyAuthentication) _
                                            OrElse myIsEditedNode(TreeItem_ProhibitionSetting) _
                                                OrElse myIsEditedNode(TreeItem_ExtensionServer_Setting) _
                                            OrElse myIsEditedNode(TreeItem_AlternateExternalServer) _
                                            OrElse myIsEditedNode(TreeItem_StrengthenAuthSetting) _
                                            OrElse myIsEditedNode(TreeItem_AuthLdapCardInformationWriteSetting) _
                                            OrElse myIsEditedNode(TreeItem_ICCServerGroupInfoList) _
                                            OrElse myIsEditedNode(TreeItem_ICCServerGroupServerInfoList) _
                                            OrElse myIsEditedNode(TreeItem_ServerGroupInfo) _
                                            OrElse myIsEditedNode(TreeItem_SimpleServerGroupInfoList) _
                                            OrElse myIsEditedNode(TreeItem_SimpleServerGroupServerInfoList)

    End Function

    ''' <summary>
    ''' Ldap認証機能(VLAN)の画面イニシャルチェック関数
    ''' </summary>
    ''' <returns>True:Errorあり/False:Errorなし</returns>
    Private Function IsAuthSettingVLANError() As Boolean
        ' True if either the VLAN auth-information node or the VLAN user node has its error flag
        ' set.
        Return myIsErrorNode(TreeItem_AuthInformationVLAN) OrElse myIsErrorNode(TreeItem_UserSettingVLAN)
    End Function

    ''' <summary>
    ''' Ldap認証機能(VLAN)の画面イニシャルチェック関数
    ''' </summary>
    ''' <returns>True:編集中あり/False:編集中なし</returns>
    Private Function IsAuthSettingVLANEdited() As Boolean
        ' Edited counterpart over the same two VLAN nodes. It is consulted only after the error
        ' test has returned false.
        Return myIsEditedNode(TreeItem_AuthInformationVLAN) OrElse myIsEditedNode(TreeItem_UserSettingVLAN)
    End Function

    ''' <summary>
    ''' アドレス帳機能(VLAN)の画面イニシャルチェック関数
    ''' </summary>
    ''' <returns>True:Errorあり/False:Errorなし</returns>
    Private Function IsAddressSettingVLANError() As Boolean
        ' Covers the three VLAN address nodes that UpdateAddressTreeVLAN's checks write to.
        Return myIsErrorNode(TreeItem_AddressSettingVLAN) OrElse myIsErrorNode(TreeItem_GroupSettingVLAN) OrElse myIsErrorNode(TreeItem_ProgramKeySettingVLAN)
    End Function

    ''' <summary>
    ''' アドレス帳機能(VLAN)の画面イニシャルチェック関数
    ''' </summary>
    ''' <returns>True:編集中あり/False:編集中なし</returns>
    Private Function IsAddressSettingVLANEdited() As Boolean
        ' Edited counterpart over the same three VLAN address nodes.
        Return myIsEditedNode(TreeItem_AddressSettingVLAN) OrElse myIsEditedNode(TreeItem_GroupSettingVLAN) OrElse myIsEditedNode(TreeItem_ProgramKeySettingVLAN)
    End Function

    ''' <summary>
    ''' タイトル表示でサーバー設定ノードのエラーチェック
    ''' </summary>
    ''' <returns>True:Errorあり/False:Errorなし</returns>
    Private Function IsServerSettingError() As Boolean
        ' Twelve flags, a subset of IsAuthSettingError. It leaves out the user-auth, card, user,
        ' prohibition and extension-server nodes, so only server-related children mark the
        ' server-setting parent.
        Return myIsErrorNode(TreeItem_AuthModeServer) _
                OrElse myIsErrorNode(TreeItem_AuthModeServerSetting) _
                    OrElse myIsErrorNode(TreeItem_AuthLdapServerSetting) _
                            OrElse myIsErrorNode(TreeItem_PrintEasyAuthentication) _
                            OrElse myIsErrorNode(TreeItem_AlternateExternalServer) _
                            OrElse myIsErrorNode(TreeItem_StrengthenAuthSetting) _
                            OrElse myIsErrorNode(TreeItem_AuthLdapCardInformationWriteSetting) _
                            OrElse myIsErrorNode(TreeItem_ICCServerGroupInfoList) _
                            OrElse myIsErrorNode(TreeItem_ICCServerGroupServerInfoList) _
                            OrElse myIsErrorNode(TreeItem_ServerGroupInfo) _
                            OrElse myIsErrorNode(TreeItem_SimpleServerGroupInfoList) _
                            OrElse myIsErrorNode(TreeItem_SimpleServerGroupServerInfoList)

    End Function
    ''' <summary>
    ''' タイトル表示でサーバー設定ノードの編集中チェック
    ''' </summary>
    ''' <returns>True:編集中あり/False:編集中なし</returns>
    Private Function IsServerSettingEdited() As Boolean
        ' Same twelve nodes as IsServerSettingError, read from the edited flags.
        Return myIsEditedNode(TreeItem_AuthModeServer) _
                OrElse myIsEditedNode(TreeItem_AuthModeServerSetting) _
                    OrElse myIsEditedNode(TreeItem_AuthLdapServerSetting) _
                        OrElse myIsEditedNode(TreeItem_PrintEasyAuthentication) _
                            OrElse myIsEditedNode(TreeItem_AlternateExternalServer) _
                            OrElse myIsEditedNode(TreeItem_StrengthenAuthSetting) _
                            OrElse myIsEditedNode(TreeItem_AuthLdapCardInformationWriteSetting) _
                            OrElse myIsEditedNode(TreeItem_ICCServerGroupInfoList) _
                            OrElse myIsEditedNode(TreeItem_ICCServerGroupServerInfoList) _
                            OrElse myIsEditedNode(TreeItem_ServerGroupInfo) _
                            OrElse myIsEditedNode(TreeItem_SimpleServerGroupInfoList) _
                            OrElse myIsEditedNode(TreeItem_SimpleServerGroupServerInfoList)
    End Function

    ''' <summary>
    ''' タイトル表示で外部サーバーのノードの編集中チェック
    ''' </summary>
    ''' <returns>True:編集中あり/False:編集中なし</returns>
    Private Function IsExtensionServerSettingEdited() As Boolean
        ' Reads only the job-execution flag, so the extension-server node's edited state follows
        ' CheckJobExecutionUpdate.
        Return myIsEditedNode(TreeItem_JobExecution)
    End Function

    ''' <summary>
    ''' タイトル表示で外部サーバーノードのエラーチェック
    ''' </summary>
    ''' <returns>True:Errorあり/False:Errorなし</returns>
    Private Function IsExtensionServerSettingError() As Boolean
        ' Reads only the job-execution error flag. Its result decides the extension-server node's
        ' error text in UpdateAuthTree.
        Return myIsErrorNode(TreeItem_JobExecution)
    End Function

    ''' <summary>
    ''' 認証設定情報のエラーチェック
    ''' </summary>
    ''' <param name="objAuthSetting">認証設定</param>
    ''' <param name="bIsVLAN">VLANモードかどうか</param>
    Private Sub CheckAuthSettingUpdate(objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting, ByVal bIsVLAN As Boolean)

        ' Holds the node number whose flags this call writes. It is typed as Integer so it can
        ' take both the Integer constants and the FunctionTreeNodeType enum; the enum-to-Integer
        ' conversion is widening, so Option Strict accepts it.
        Dim name As Integer
        If bIsVLAN Then
            name = TreeItem_AuthInformationVLAN
        Else
            name = CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentUserAuthInfoSet
        End If

        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthSetting.IsError(objAuthSetting) Then

            'エラー
            myIsErrorNode(name) = True
            ' Returning here skips the edited test, so one call sets at most one of the two flags
            ' for a node. Unlike most checks, this method never calls SetNodeText. The node's text
            ' comes later from IsAuthSettingError/Edited or IsAuthSettingVLANError/Edited.
            Return

        End If

        '編集中チェック
        If Utility.CAuthSetting.IsEdited(objAuthSetting) Then

            ' Without an error and without edits, nothing is written. None of the methods here
            ' clears a flag, so a True left from an earlier run is not undone by this call.
            myIsEditedNode(name) = True

        End If

    End Sub

    ''' <summary>
    ''' カード情報のエラーチェック
    ''' </summary>
    ''' <param name="objTrackCollection">カード</param>
    Private Sub CheckTrackUpdate(objTrackCollection As DataObjectV751.Device.UserAuth.CTrackInfoCollection)

        ' The card registration node. Its flags feed IsAuthSettingError/Edited, so the user-auth
        ' parent reflects card problems.
        Dim name As Integer = CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentCardReg
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CTrack.IsError(objTrackCollection) Then
            ' On error the text is set immediately, before any aggregation, so this node is styled
            ' even if a later check throws.
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            ' The early Return gives error precedence over edited, the same as the ElseIf form
            ' used by other checks.
            Return
        End If

        '編集中チェック
        If Utility.CTrack.IsEdited(objTrackCollection) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' ユーザー情報のエラーチェック
    ''' </summary>
    ''' <param name="objUserCollection">ユーザー</param>
    ''' <param name="bIsVLAN">VLANモードならtrue</param>
    Private Sub CheckUserUpdate(objUserCollection As DataObjectV751.Device.UserAuth.CUserInfoCollection, ByVal bIsVLAN As Boolean)

        ' The same method serves both trees. True targets the VLAN user node; False targets the
        ' normal user registration node.
        Dim name As Integer
        If bIsVLAN Then
            name = TreeItem_UserSettingVLAN
        Else
            name = CIT6Ph233PluginTypes.FunctionTreeNodeType.IdentUserReg
        End If

        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CUser.IsError(objUserCollection) Then
            ' Collection-level result: Utility.CUser.IsError decides for the whole collection, and
            ' only one node is styled for it.
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            ' Skips the edited test, so an erroneous collection is never also marked edited by
            ' this call.
            Return
        End If

        '編集中チェック
        If Utility.CUser.IsEdited(objUserCollection) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' 外部サーバー設定のエラーチェック
    ''' </summary>
    ''' <param name="objAuthSetting">認証設定</param>
    Private Sub CheckExtensionServerUpdate(objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' Writes the extension-server node from the extension-server part of the auth settings.
        ' UpdateAuthTree later rewrites this node's text from the job-execution flags.
        Dim name As Integer = TreeItem_ExtensionServer_Setting
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthSetting.IsExtensionServerError(objAuthSetting) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            Return
        End If

        '編集中チェック
        If Utility.CAuthSetting.IsExtensionServerEdited(objAuthSetting) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' ジョブ実行実行権限設定のエラーチェック
    ''' </summary>
    ''' <param name="objAuthSetting">認証設定</param>
    Private Sub CheckJobExecutionUpdate(objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' The job-execution node. Its flags are the only ones IsExtensionServerSettingError/Edited
        ' read, so this check decides the extension-server parent's state.
        Dim name As Integer = TreeItem_JobExecution
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthSetting.IsJobExecutionError(objAuthSetting) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            ' An error here also leads UpdateAuthTree to flag the extension-server node, and
            ' through that flag the user-auth node.
            Return
        End If

        '編集中チェック
        If Utility.CAuthSetting.IsJobExecutionEdited(objAuthSetting) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

#Region "StrengthenAuthSetting"

    ''' <summary>
    ''' 認証設定強化 > 強化設定 エラー・編集中チェック
    ''' </summary>
    ''' <param name="objAuthSetting">DataObjectV751.Device.UserAuth.CAuthSetting</param>
    Private Sub CheckStrengthenAuthUpdate(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)
        ' Reads IsError/IsEdited straight from the StrengthenAuthSetting object instead of a
        ' Utility helper. The If/ElseIf gives the same error-first precedence without an early
        ' Return.
        Dim name As Integer = TreeItem_StrengthenAuthSetting

        If objAuthSetting.StrengthenAuthSetting.IsError Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
        ElseIf objAuthSetting.StrengthenAuthSetting.IsEdited Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If
    End Sub

#End Region 'StrengthenAuthSetting

    ''' <summary>
    ''' <para>IC カードへの情報書き込み設定</para>
    ''' </summary>
    ''' <param name="objAuthSetting">objAuthSetting</param>
    Private Sub CheckCardInformationWriteSetting(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' The card-write setting lives under AuthDataSearch. Its flag is read by three aggregates:
        ' the LDAP/IC, server-setting and user-auth nodes.
        Dim name As Integer = TreeItem_AuthLdapCardInformationWriteSetting

        'IC カードへの情報書き込み設定のエラー判定
        If objAuthSetting.AuthDataSearch.CardInformationWriteSetting.IsError Then

            SetNodeText(NodeType.OnError, name)

            ' This flag alone is enough to turn the LDAP/IC parent to error in UpdateAuthTree,
            ' even when the LDAP server setting node was not checked.
            myIsErrorNode(name) = True

        ElseIf objAuthSetting.AuthDataSearch.CardInformationWriteSetting.IsEdited Then
            'IC カードへの情報書き込み設定の編集中判定
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True

        Else
            SetNodeText(NodeType.Normal, name)
        End If
    End Sub


    ''' <summary>
    ''' <para>ICC認証サーバーグループ情報一覧取得・設定</para>
    ''' </summary>
    ''' <param name="objAuthSetting">objAuthSetting</param>
    Private Sub CheckICCServerGroupInfoList(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' The ICC server group list node. Its flags take part in both IsServerSettingError/Edited
        ' and IsAuthSettingError/Edited.
        Dim name As Integer = TreeItem_ICCServerGroupInfoList

        'ICC認証サーバーグループ情報一覧取得・設定のエラー判定
        If objAuthSetting.ServerGroupSetting.IccServerGroupInfoList.IsError Then

            SetNodeText(NodeType.OnError, name)

            myIsErrorNode(name) = True

        ElseIf objAuthSetting.ServerGroupSetting.IccServerGroupInfoList.IsEdited Then
            'ICC認証サーバーグループ情報一覧取得・設定の編集中判定
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True

        Else
            SetNodeText(NodeType.Normal, name)
        End If
    End Sub

    ''' <summary>
    ''' <para>ICC認証サーバーグループ内のサーバー情報一覧取得・設定</para>
    ''' </summary>
    ''' <param name="objAuthSetting">objAuthSetting</param>
    Private Sub CheckICCServerGroupServerInfoList(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' The servers inside each ICC server group. This is a separate node from the group list,
        ' with its own flags, and feeds the same two aggregates.
        Dim name As Integer = TreeItem_ICCServerGroupServerInfoList

        'ICC認証サーバーグループ内のサーバー情報一覧取得・設定のエラー判定
        If objAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.IsError Then

            SetNodeText(NodeType.OnError, name)

            myIsErrorNode(name) = True

        ElseIf objAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.IsEdited Then
            'ICC認証サーバーグループ内のサーバー情報一覧取得・設定の編集中判定
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True

        Else
            SetNodeText(NodeType.Normal, name)
        End If
    End Sub

    ''' <summary>
    ''' <para>シンプル認証サーバーグループ情報一覧取得・設定</para>
    ''' </summary>
    ''' <param name="objAuthSetting">objAuthSetting</param>
    Private Sub CheckSimpleServerGroupInfoList(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' The simple-auth server group list node. Its flags roll up into the server-setting and
        ' user-auth parents.
        Dim name As Integer = TreeItem_SimpleServerGroupInfoList

        'シンプル認証サーバーグループ情報一覧取得・設定のエラー判定
        If objAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.IsError Then

            SetNodeText(NodeType.OnError, name)

            myIsErrorNode(name) = True

        ElseIf objAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.IsEdited Then
            'シンプル認証サーバーグループ情報一覧取得・設定の編集中判定
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True

        Else
            SetNodeText(NodeType.Normal, name)
        End If
    End Sub

    ''' <summary>
    ''' <para>シンプル認証サーバーグループ内のサーバー情報一覧取得・設定</para>
    ''' </summary>
    ''' <param name="objAuthSetting">objAuthSetting</param>
    Private Sub CheckSimpleServerGroupServerInfoList(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' The servers inside simple-auth groups. It has its own node number and flags, which roll
        ' up to the same parents as the group list.
        Dim name As Integer = TreeItem_SimpleServerGroupServerInfoList

        'シンプル認証サーバーグループ内のサーバー情報一覧取得・設定のエラー判定
        If objAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.IsError Then

            SetNodeText(NodeType.OnError, name)

            myIsErrorNode(name) = True

        ElseIf objAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.IsEdited Then
            'シンプル認証サーバーグループ内のサーバー情報一覧取得・設定の編集中判定
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True

        Else
            SetNodeText(NodeType.Normal, name)
        End If
    End Sub

    ''' <summary>
    ''' <para>サーバーグループ情報一覧取得・設定</para>
    ''' </summary>
    ''' <param name="objAuthSetting">objAuthSetting</param>
    Private Sub CheckServerGroupInfo(ByVal objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' The general server group list node. UpdateAuthTree runs it before the ICC and simple
        ' variants, but the order among these list checks does not matter because each writes only
        ' its own node.
        Dim name As Integer = TreeItem_ServerGroupInfo

        'サーバーグループ情報一覧取得・設定のエラー判定
        If objAuthSetting.ServerGroupSetting.ServerGroupInfoList.IsError Then

            SetNodeText(NodeType.OnError, name)

            myIsErrorNode(name) = True

        ElseIf objAuthSetting.ServerGroupSetting.ServerGroupInfoList.IsEdited Then
            'サーバーグループ情報一覧取得・設定の編集中判定
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True

        Else
            SetNodeText(NodeType.Normal, name)
        End If
    End Sub

    ''' <summary>
    ''' LDAP情報設定、認証情報設定、ICカードへの情報書込み設定いずれかのノードが
    ''' エラーであるかをチェックする
    ''' </summary>
    Public Function IsLdapIcServerError() As Boolean
        ' Public. It ORs three flags, including TreeItem_LdapICAlternateExternalServer, which no
        ' check in this file writes.
        Return myIsErrorNode(TreeItem_LdapICAlternateExternalServer) _
               OrElse myIsErrorNode(TreeItem_AuthLdapServerSetting) _
               OrElse myIsErrorNode(TreeItem_AuthLdapCardInformationWriteSetting)
    End Function

    ''' <summary>
    ''' LDAP情報設定、認証情報設定、ICカードへの情報書込み設定いずれかのノードが
    ''' 編集中であるかをチェックする
    ''' </summary>
    Public Function IsLdapIcServerEdited() As Boolean
        ' Edited counterpart over the same three nodes. It is used only when IsLdapIcServerError
        ' is false.
        Return myIsEditedNode(TreeItem_LdapICAlternateExternalServer) _
               OrElse myIsEditedNode(TreeItem_AuthLdapServerSetting) _
               OrElse myIsEditedNode(TreeItem_AuthLdapCardInformationWriteSetting)
    End Function

    ''' <summary>
    ''' ユーザー認証情報設定のエラーチェック
    ''' </summary>
    ''' <param name="objServerGroupSetting">サーバー設定</param>
    Private Sub CheckAuthServerSettingUpdate(objServerGroupSetting As DataObjectV751.Device.UserAuth.Parameter.CServerGroupSetting)

        ' Receives ServerGroupSetting rather than the whole auth setting, and writes the
        ' TreeItem_AuthModeServer node. That node's flags appear in both IsServerSettingError and
        ' IsAuthSettingError.
        Dim name As Integer = TreeItem_AuthModeServer
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthServerSetting.IsError(objServerGroupSetting) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            Return
        End If

        '編集中チェック
        If Utility.CAuthServerSetting.IsEdited(objServerGroupSetting) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' 認証設定・サーバー設定のエラーチェック
    ''' </summary>
    ''' <param name="objServerSetting">サーバー設定</param>
    Private Sub CheckAuthServerDetailSettingUpdate(objServerSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' Writes TreeItem_AuthModeServerSetting. UpdateAuthTree later restyles that node's text
        ' from IsServerSettingError/Edited, which also include this node's own flag.
        Dim name As Integer = TreeItem_AuthModeServerSetting
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthServerDetailSetting.IsError(objServerSetting) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            Return
        End If

        '編集中チェック
        If Utility.CAuthServerDetailSetting.IsEdited(objServerSetting) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' 操作禁止設定のエラーチェック
    ''' </summary>
    ''' <param name="objOperationLevel">操作禁止情報</param>
    Private Sub CheckProhibitionSettingUpdate(objOperationLevel As DataObjectV751.Device.AdminSetting.Permanent.COperationLevel)

        ' The only check here that reads device admin data (PermanentSetting.OperationLevel), yet
        ' its node rolls up into the user-auth parent through IsAuthSettingError/Edited.
        Dim name As Integer = TreeItem_ProhibitionSetting
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthProhibitionSetting.IsError(objOperationLevel) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            Return
        End If

        '編集中チェック
        If Utility.CAuthProhibitionSetting.IsEdited(objOperationLevel) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' EasyPrint認証設定のエラーチェック
    ''' </summary>
    ''' <param name="objPrintEasyAuth">EasyPrint認証情報</param>
    Private Sub CheckPrintEasyAuthenticationUpdate(objPrintEasyAuth As DataObjectV751.Device.UserAuth.Parameter.CPrintEasyAuthentication)

        ' Runs only when the view reports an EasyPrint node. When it is skipped, the EasyPrint
        ' flags seen by the aggregates are whatever they already were.
        Dim name As Integer = TreeItem_PrintEasyAuthentication
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CPrintEasyAuthServerSetting.IsError(objPrintEasyAuth) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            Return
        End If

        '編集中チェック
        If Utility.CPrintEasyAuthServerSetting.IsEdited(objPrintEasyAuth) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub


    ''' <summary>
    ''' LDAP認証情報設定のエラーチェック
    ''' </summary>
    ''' <param name="objAuthDataSearch">LDAP認証情報</param>
    Private Sub CheckAuthLdapServerSettingUpdate(objAuthDataSearch As DataObjectV751.Device.UserAuth.Parameter.CAuthDataSearch)

        ' Runs only when the view reports an LDAP auth node. Its flags feed the LDAP/IC,
        ' server-setting and user-auth aggregates.
        Dim name As Integer = TreeItem_AuthLdapServerSetting
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthLdapServerSetting.IsError(objAuthDataSearch) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            Return
        End If

        '編集中チェック
        If Utility.CAuthLdapServerSetting.IsEdited(objAuthDataSearch) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' ユーザーボックス情報のエラーチェック
    ''' </summary>
    ''' <param name="objUserBoxList">ユーザーボックス情報</param>
    Private Sub CheckBoxInfoUpdate(objUserBoxList As DataObjectV751.Device.Box.CUserBoxList)
        ' Uses If/ElseIf instead of an early Return, which gives the same result: at most one flag
        ' set, error first.
        Dim name As Integer = TreeItem_BoxInfo
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CBox.IsError(objUserBoxList) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
        ElseIf Utility.CBox.IsEdited(objUserBoxList) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' ユーザーボックス情報のエラーチェック
    ''' </summary>
    Private Function IsBoxInfoError() As Boolean
        ' Reads back the flag CheckBoxInfoUpdate sets. The box node is not part of any auth
        ' aggregate.
        Return myIsErrorNode(TreeItem_BoxInfo)

    End Function

    ''' <summary>
    ''' ユーザーボックス情報の編集中チェック
    ''' </summary>
    Private Function IsBoxInfoEdited() As Boolean
        ' Edited counterpart, read only when IsBoxInfoError is false.
        Return myIsEditedNode(TreeItem_BoxInfo)
    End Function
#Region "外部サーバー確認機能"

    ''' <summary>
    ''' 外部サーバー設定のエラーチェック
    ''' </summary>
    ''' <param name="objAuthSetting">認証設定</param>
    Private Sub CheckAuthExServerSettingUpdate(objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' Targets the same node as CheckExtensionServerUpdate but judges it with the
        ' CAuthServerDetailSetting helper, the same helper CheckAuthServerDetailSettingUpdate
        ' applies to TreeItem_AuthModeServerSetting.
        Dim name As Integer = TreeItem_ExtensionServer_Setting
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthServerDetailSetting.IsError(objAuthSetting) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            Return
        End If
        '編集中チェック
        If Utility.CAuthServerDetailSetting.IsEdited(objAuthSetting) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' 外部サーバーバージョン確認日時　/認証時の外部サーバーの参照のエラーチェック
    ''' </summary>
    ''' <param name="objAuthSetting">認証設定</param>
    Private Sub CheckAuthExServerSettingUpdateDetail(objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' The node for the version-check time and external-server reference settings. Its flags
        ' are not included in any aggregate here, so it affects only its own text.
        Dim name As Integer = TreeItem_TempAttestation_Setting
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthSetting.IsDetailError(objAuthSetting) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            ' The early Return keeps this node from being both error and edited in a single call.
            Return
        End If
        '編集中チェック
        If Utility.CAuthSetting.IsDetailEdited(objAuthSetting) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

    ''' <summary>
    ''' 外部サーバーのDNSエントリのダウン限界のエラーチェック
    ''' </summary>
    ''' <param name="objAuthSetting">認証設定</param>
    Private Sub CheckAuthExServerSettingUpdateDownLimit(objAuthSetting As DataObjectV751.Device.UserAuth.CAuthSetting)

        ' The node for the external server's DNS entry down limit. Like the detail node, it
        ' affects only its own text and flags.
        Dim name As Integer = TreeItem_ExtensionServer_Down
        'エラーチェック
        '   Error優先。Errorで無ければ編集中チェック
        If Utility.CAuthSetting.IsDownError(objAuthSetting) Then
            SetNodeText(NodeType.OnError, name)
            myIsErrorNode(name) = True
            ' On error the edited test is skipped, so the node shows only the error state.
            Return
        End If
        '編集中チェック
        If Utility.CAuthSetting.IsDownEdited(objAuthSetting) Then
            SetNodeText(NodeType.Edited, name)
            myIsEditedNode(name) = True
        Else
            SetNodeText(NodeType.Normal, name)
        End If

    End Sub

#End Region


#End Region

End Class
End Namespace
