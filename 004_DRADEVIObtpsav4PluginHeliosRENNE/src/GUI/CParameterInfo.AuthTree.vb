' Recomputes how the authentication, box and VLAN nodes of a settings tree are marked (on error,
' edited or normal) from one device's data objects. Each per-node check asks a Utility or data
' class whether its part of the data is in error or edited. It then sets that node's text through
' SetNodeText and raises the node's entry in the shared myIsErrorNode and myIsEditedNode arrays.
' Rollup functions OR those flags over fixed lists of child indices to mark parent nodes, so every
' check must run before any rollup that reads it. Three Update routines drive this sequence: one
' for the main tree, one for the VLAN authentication nodes and one for the VLAN address nodes.
' Nothing in this code sets a flag back to False.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Log
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Serializable
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Data
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main

Namespace GUI
    Partial Public Class CParameterInfo


        ''' <summary>
        ''' Node index that CheckAuthServerSettingUpdate marks and that both the server setting and
        ''' auth setting rollups read, as a slot in myIsErrorNode and myIsEditedNode. It is Public
        ''' so code outside this class can address the same slot.
        ''' </summary>
        Public Const TreeItem_AuthModeServer As Integer = 49


        ''' <summary>
        ''' Finds a function tree node type's position in FunctionValueArray by linear search. It
        ''' returns the first matching index, or -1 when nothing matches. An empty array has upper
        ''' bound -1, so the loop body never runs and -1 comes back. Example: with entries {X, Y,
        ''' X}, looking up X stops at index 0 and never reaches index 2.
        ''' </summary>
        Private Function NodeToIndex(ByVal enmFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As Integer
            ' Stays -1 whenever no entry equals the requested type, so a caller has to test for it
            ' before using the result as an index.
            Dim functionIndex As Integer = -1

            For i As Integer = 0 To FunctionValueArray.GetUpperBound(0)
                If FunctionValueArray(i) = enmFunctionTreeNodeType Then
                    functionIndex = i
                    Exit For
                End If
            Next

            Return (functionIndex)
        End Function


        ''' <summary>
        ''' Update authentication tree nodes
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <remarks></remarks>
        Private Sub UpdateAuthTree(ByVal objDevice As CDevice)

            ' Runs every leaf check first and the parent rollups last, because the rollups only
            ' read flags the checks have just raised. The whole sequence sits in one Try. An
            ' exception in any step, such as a Nothing part of DeviceData being dereferenced, ends
            ' the update at that step. The remaining nodes keep their previous text and the
            ' exception is discarded.
            Try

                'Check auth setting
                CheckAuthSettingUpdate(objDevice.DeviceData.Authentication.AuthSetting, False)

                'Check track
                CheckTrackUpdate(objDevice.DeviceData.Authentication.TrackCollection)

                'Check user
                CheckUserUpdate(objDevice.DeviceData.Authentication.UserCollection, False)
                'Check extension server
                CheckExtensionServerUpdate(objDevice.DeviceData.Authentication.AuthSetting)
                'Check 8.1 機能
                CheckJobExecutionUpdate(objDevice.DeviceData.Authentication.AuthSetting)
                'Check 22.2 機能
                CheckCardInformationWriteSetting(objDevice.DeviceData.Authentication.AuthSetting)
                'Check ClientServerSetting for 23.2 機能
                CheckServerGroupInfo(objDevice.DeviceData.Authentication.AuthSetting)
                ' Each of these reads a different list under ServerGroupSetting. A list that is
                ' Nothing leaves its node Normal and the later steps still run.
                CheckICCServerGroupInfoList(objDevice.DeviceData.Authentication.AuthSetting)
                CheckICCServerGroupServerInfoList(objDevice.DeviceData.Authentication.AuthSetting)
                CheckSimpleServerGroupInfoList(objDevice.DeviceData.Authentication.AuthSetting)
                CheckSimpleServerGroupServerInfoList(objDevice.DeviceData.Authentication.AuthSetting)
                'Check 強化認証設定
                CheckStrengthenAuthUpdate(objDevice.DeviceData.Authentication.AuthSetting)
                'Check authentication server
                CheckAuthServerSettingUpdate(objDevice.DeviceData.Authentication.AuthSetting.ServerGroupSetting)
                'Check detail authentication server
                CheckAuthServerDetailSettingUpdate(objDevice.DeviceData.Authentication.AuthSetting)
                '更新この機能を利用する
                CheckProhibitionSettingUpdate(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel)
                'Check box information
                CheckBoxInfoUpdate(objDevice.DeviceData.DeviceBox.UserBoxList)

                'Check ldap server unique setting
                If Not (myFDeviceView Is Nothing) AndAlso myFDeviceView.ExistsAuthLdapSetingNode Then
                    ' Runs only when a device view is attached and reports the LDAP node.
                    ' Otherwise this node's text and flags are left as they were, yet the LDAP
                    ' rollup below still reads whatever they hold.
                    CheckAuthLdapServerSettingUpdate(objDevice.DeviceData.Authentication.AuthSetting.AuthDataSearch)
                End If


                'Check PrintEasyAuth server unique setting
                If Not (myFDeviceView Is Nothing) AndAlso myFDeviceView.ExsitPrintEasySettingNode Then
                    ' Same guard as the LDAP check. Without the view or its PrintEasy node, the
                    ' PrintEasy flags that the server and auth rollups read are not refreshed by
                    ' this call.
                    CheckPrintEasyAuthenticationUpdate(objDevice.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication)
                End If

                'Check authentication server detail setting
                CheckAuthExServerSettingUpdateDetail(objDevice.DeviceData.Authentication.AuthSetting)

                'Check authentication server detail setting
                CheckAuthExServerSettingUpdateDownLimit(objDevice.DeviceData.Authentication.AuthSetting)

                'update extension server setting
                If IsExtensionServerSettingError() Then
                    ' Overwrites the text CheckExtensionServerUpdate gave this node; the choice
                    ' now rests only on the job-execution flags. The flag is copied onto this node
                    ' before the auth setting rollup further down, which lists
                    ' TreeItem_ExtensionServer_Setting, so a job-execution error reaches that
                    ' parent through this copy.
                    SetNodeText(NodeType.OnError, TreeItem_ExtensionServer_Setting)
                    myIsErrorNode(TreeItem_ExtensionServer_Setting) = True
                ElseIf IsExtensionServerSettingEdited() Then
                    ' Example: the job-execution check found its data edited but not in error,
                    ' while the extension server check had marked this node in error. The text
                    ' ends as Edited and the edited flag is added. The earlier error flag remains,
                    ' so the auth setting rollup below still shows OnError.
                    SetNodeText(NodeType.Edited, TreeItem_ExtensionServer_Setting)
                    myIsEditedNode(TreeItem_ExtensionServer_Setting) = True
                Else
                    ' No flag is written on the Normal path, so any flag already True on this node
                    ' keeps counting in the rollups that follow.
                    SetNodeText(NodeType.Normal, TreeItem_ExtensionServer_Setting)
                End If

                'update ldap server set
                If IsLdapIcServerError() Then
                    ' Rewrites the LDAP node's text from three flags: its own, the
                    ' card-information write node's and TreeItem_LdapICAlternateExternalServer's.
                    ' This block has to stay above the server and auth rollups, since the flag it
                    ' raises is one they read. Example: only the card write setting is in error.
                    ' The card check marks its node OnError, this branch marks the LDAP node
                    ' OnError and raises its flag, and both rollups below turn OnError.
                    SetNodeText(NodeType.OnError, TreeItem_AuthLdapServerSetting)
                    myIsErrorNode(TreeItem_AuthLdapServerSetting) = True
                ElseIf IsLdapIcServerEdited() Then
                    SetNodeText(NodeType.Edited, TreeItem_AuthLdapServerSetting)
                    myIsEditedNode(TreeItem_AuthLdapServerSetting) = True
                Else
                    ' When the LDAP check was skipped for lack of a view node, the card and
                    ' alternate server flags can still paint this node. With none of the three
                    ' flags raised it shows Normal.
                    SetNodeText(NodeType.Normal, TreeItem_AuthLdapServerSetting)
                End If

                'update server setting node
                If IsServerSettingError() Then
                    ' Unlike the two blocks above, this rollup writes text only and copies no
                    ' flag. It overwrites the text CheckAuthServerDetailSettingUpdate set on
                    ' TreeItem_AuthModeServerSetting. An edited track or extension server node has
                    ' no effect here, because neither is in this list.
                    SetNodeText(NodeType.OnError, TreeItem_AuthModeServerSetting)
                ElseIf IsServerSettingEdited() Then
                    SetNodeText(NodeType.Edited, TreeItem_AuthModeServerSetting)
                Else
                    SetNodeText(NodeType.Normal, TreeItem_AuthModeServerSetting)
                End If

                'update auth setting node
                If IsAuthSettingError() Then
                    ' TreeItem_AuthSetting is the same index CheckAuthSettingUpdate uses when bIsVLAN
                    ' is False. That method records flags only, so this rollup is the only place the
                    ' node's text is set.
                    SetNodeText(NodeType.OnError, TreeItem_AuthSetting)
                ElseIf IsAuthSettingEdited() Then
                    ' Reached only when no listed child has an error flag. One edited child among
                    ' otherwise normal ones is enough to mark the parent Edited.
                    SetNodeText(NodeType.Edited, TreeItem_AuthSetting)
                Else
                    SetNodeText(NodeType.Normal, TreeItem_AuthSetting)
                End If


                'update box
                If IsBoxInfoError() Then
                    ' The box node's rollup lists only itself, so its final text follows its own
                    ' flags. It differs from what CheckBoxInfoUpdate wrote only when one of its
                    ' flags was already True before this call.
                    SetNodeText(NodeType.OnError, TreeItem_BoxInfo)
                ElseIf IsBoxInfoEdited() Then
                    SetNodeText(NodeType.Edited, TreeItem_BoxInfo)
                Else
                    SetNodeText(NodeType.Normal, TreeItem_BoxInfo)
                End If

            Catch ex As Exception
            End Try

        End Sub

        ''' <summary>
        ''' Update VLAN authentication tree nodes
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <remarks></remarks>
        Private Sub UpdateAuthTreeVLAN(ByVal objDevice As CDevice)

            ' Refreshes the VLAN authentication branch from DeviceDataVLAN, a different data set
            ' from the DeviceData read by UpdateAuthTree. Passing True makes both checks write to
            ' the VLAN node indices, so the non-VLAN flags are untouched. As in the main tree, an
            ' exception ends the update silently and the parent keeps its previous text.
            Try

                '認証設定
                CheckAuthSettingUpdate(objDevice.DeviceDataVLAN.Authentication.AuthSetting, True)

                'ユーザー情報VLAN
                CheckUserUpdate(objDevice.DeviceDataVLAN.Authentication.UserCollection, True)


                ' CheckAuthSettingUpdate records the VLAN auth setting's flags at the same index,
                ' TreeItem_AuthInformationVLAN. The setting's own state and the VLAN user list
                ' together therefore decide this text. Example: auth setting edited and user list
                ' in error gives OnError.
                If IsAuthSettingVLANError() Then
                    SetNodeText(NodeType.OnError, TreeItem_AuthInformationVLAN)
                ElseIf IsAuthSettingVLANEdited() Then
                    SetNodeText(NodeType.Edited, TreeItem_AuthInformationVLAN)
                Else
                    SetNodeText(NodeType.Normal, TreeItem_AuthInformationVLAN)
                End If

            Catch ex As Exception
            End Try

        End Sub

        ''' <summary>
        ''' Update VLAN Address tree nodes
        ''' </summary>
        ''' <param name="objDevice"></param>
        ''' <remarks></remarks>
        Private Sub UpdateAddressTreeVLAN(ByVal objDevice As CDevice)

            ' Refreshes the VLAN address branch: the three checks run with True for their VLAN
            ' variants, then one rollup marks TreeItem_AddressInfoVLAN. The rollup reads the flags
            ' of the three VLAN address child nodes, so it must stay after the checks. An
            ' exception in any check skips the rollup and is discarded.
            Try
                '短縮先登録
                CheckAbbrUpdate(objDevice.DeviceDataVLAN.Address.AbbrCollection, True)

                'グループ短縮先登録
                CheckGroupAbbrUpdate(objDevice.DeviceDataVLAN.Address.GroupAbbrCollection, True)

                'プログラムキー登録
                CheckProgramKeyUpdate(objDevice.DeviceDataVLAN.Address.ProgramKeyCollection, True)


                ' Error takes precedence here as well. If the abbreviation node is only edited but
                ' the program key node is in error, the parent shows OnError.
                If IsAddressSettingVLANError() Then
                    SetNodeText(NodeType.OnError, TreeItem_AddressInfoVLAN)
                ElseIf IsAddressSettingVLANEdited() Then
                    SetNodeText(NodeType.Edited, TreeItem_AddressInfoVLAN)
                Else
                    SetNodeText(NodeType.Normal, TreeItem_AddressInfoVLAN)
                End If

            Catch ex As Exception
            End Try

        End Sub

        ''' <summary>
        ''' Check auth setting is error
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsAuthSettingError() As Boolean
            ' Error wins over edited in every rollup. The parent shows OnError if any listed child
            ' erred, even when others are only edited. TreeItem_AuthSetting is listed so its own
            ' state counts. TreeItem_JobExecution and TreeItem_LdapICAlternateExternalServer are
            ' absent and arrive only through the flags copied in UpdateAuthTree.
            Return (myIsErrorNode(TreeItem_AuthSetting) _
                OrElse myIsErrorNode(TreeItem_AuthModeServer) _
                OrElse myIsErrorNode(TreeItem_AuthModeServerSetting) _
                OrElse myIsErrorNode(TreeItem_TrackSetting) _
                OrElse myIsErrorNode(TreeItem_UserSetting) _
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
                OrElse myIsErrorNode(TreeItem_SimpleServerGroupServerInfoList) _
            )
        End Function

        ''' <summary>
        ''' Check auth setting is edited
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsAuthSettingEdited() As Boolean
            ' Holds the same seventeen indices as IsAuthSettingError. A child listed in only one
            ' of the two could push the parent into one state but never into the other, so both
            ' lists change together.
            Return (myIsEditedNode(TreeItem_AuthSetting) _
                OrElse myIsEditedNode(TreeItem_AuthModeServer) _
                OrElse myIsEditedNode(TreeItem_AuthModeServerSetting) _
                OrElse myIsEditedNode(TreeItem_TrackSetting) _
                OrElse myIsEditedNode(TreeItem_UserSetting) _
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
                OrElse myIsEditedNode(TreeItem_SimpleServerGroupServerInfoList) _
            )
        End Function

        ''' <summary>
        ''' Check auth setting vlan is error
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsAuthSettingVLANError() As Boolean
            ' Covers the VLAN auth parent's own index, which CheckAuthSettingUpdate fills when
            ' called with True, plus the VLAN user node.
            Return (myIsErrorNode(TreeItem_AuthInformationVLAN) _
                OrElse myIsErrorNode(TreeItem_UserSettingVLAN) _
            )
        End Function

        ''' <summary>
        ''' Check auth setting vlan is edited
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsAuthSettingVLANEdited() As Boolean
            ' Consulted only after IsAuthSettingVLANError has returned False, so a True here on
            ' its own yields Edited.
            Return (myIsEditedNode(TreeItem_AuthInformationVLAN) _
                    OrElse myIsEditedNode(TreeItem_UserSettingVLAN) _
            )
        End Function

        ''' <summary>
        ''' Check address setting vlan is error
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsAddressSettingVLANError() As Boolean
            ' Only the three VLAN address children count. Flags on the parent
            ' TreeItem_AddressInfoVLAN itself do not affect this result.
            Return (myIsErrorNode(TreeItem_AddressSettingVLAN) _
                OrElse myIsErrorNode(TreeItem_GroupSettingVLAN) _
                OrElse myIsErrorNode(TreeItem_ProgramKeySettingVLAN) _
            )
        End Function

        ''' <summary>
        ''' Check address setting vlan is edited
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsAddressSettingVLANEdited() As Boolean
            ' Mirrors the index list of IsAddressSettingVLANError, so an edit on any child the
            ' error check watches can surface too.
            Return (myIsEditedNode(TreeItem_AddressSettingVLAN) _
                    OrElse myIsEditedNode(TreeItem_GroupSettingVLAN) _
                    OrElse myIsEditedNode(TreeItem_ProgramKeySettingVLAN) _
            )
        End Function

        ''' <summary>
        ''' IsServerSettingError
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsServerSettingError() As Boolean
            ' A subset of the auth setting list: it leaves out TreeItem_AuthSetting and the track,
            ' user, prohibition and extension server nodes. Any error here therefore also turns
            ' the auth setting parent OnError. A track or user error does not reach the server
            ' setting node.
            Return (myIsErrorNode(TreeItem_AuthModeServer) _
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
                OrElse myIsErrorNode(TreeItem_SimpleServerGroupServerInfoList) _
            )
        End Function

        ''' <summary>
        ''' IsServerSettingEdited
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsServerSettingEdited() As Boolean
            ' Same twelve indices as IsServerSettingError, and the two lists are meant to change
            ' together when a server-side node is added.
            Return (myIsEditedNode(TreeItem_AuthModeServer) _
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
                OrElse myIsEditedNode(TreeItem_SimpleServerGroupServerInfoList) _
            )
        End Function

        ''' <summary>
        ''' IsExtensionServerSettingEdited
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsExtensionServerSettingEdited() As Boolean
            ' Reads only the job-execution node, not TreeItem_ExtensionServer_Setting itself, so
            ' the extension server rollup in UpdateAuthTree is driven by job execution alone.
            Return (myIsEditedNode(TreeItem_JobExecution) _
            )
        End Function

        ''' <summary>
        ''' IsExtensionServerSettingError
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsExtensionServerSettingError() As Boolean
            ' Tested before IsExtensionServerSettingEdited, so a job-execution error hides any
            ' edit recorded on the same node.
            Return (myIsErrorNode(TreeItem_JobExecution) _
            )
        End Function

        ''' <summary>
        ''' Check auth setting is edited
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckAuthSettingUpdate(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, ByVal bIsVLAN As Boolean)

            ' bIsVLAN picks the node slot so the same checks serve both trees. True records into
            ' TreeItem_AuthInformationVLAN, False into TreeItem_AuthSetting. Only flags are
            ' written, never text, so the node looks changed only after a rollup reads them.
            Dim node As Integer                                     '2009.12.22

            If bIsVLAN Then                                         '2009.12.22
                node = TreeItem_AuthInformationVLAN                 '2009.12.22
            Else
                node = TreeItem_AuthSetting                         '2009.12.22
            End If                                                  '2009.12.22

            ' Returning on error keeps the edited flag from also being raised, so one call raises
            ' at most one of the two flags. A result that is neither error nor edited writes
            ' nothing, leaving both flags as they were. The other checks below follow this same
            ' order.
            If Utility.CAuthSetting.IsError(objAuthSetting) Then
                myIsErrorNode(node) = True
                Return
            End If

            If Utility.CAuthSetting.IsEdited(objAuthSetting) Then
                myIsEditedNode(node) = True
            End If

        End Sub

        ''' <summary>
        ''' Check track is edited
        ''' </summary>
        ''' <param name="objTrackCollection"></param>
        ''' <remarks></remarks>
        Private Sub CheckTrackUpdate(ByVal objTrackCollection As CTrackInfoCollection)

            ' Unlike CheckAuthSettingUpdate, this sets the track node's text itself.
            Dim node As Integer = TreeItem_TrackSetting

            ' The track node's flags are read by IsAuthSettingError and IsAuthSettingEdited but by
            ' neither server setting rollup.
            If CTrack.IsError(objTrackCollection) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If CTrack.IsEdited(objTrackCollection) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub


        ''' <summary>
        ''' Check user is edited
        ''' </summary>
        ''' <param name="objUserCollection"></param>
        ''' <remarks></remarks>
        Private Sub CheckUserUpdate(ByVal objUserCollection As CUserInfoCollection, ByVal bIsVLAN As Boolean)  '2009.12.22

            ' bIsVLAN chooses between TreeItem_UserSetting, read by the auth setting rollups, and
            ' TreeItem_UserSettingVLAN, read by the VLAN auth rollups. Unlike
            ' CheckAuthSettingUpdate, this check also writes the node's text immediately.
            Dim node As Integer                                                                               '2009.12.22

            If bIsVLAN Then                                                                                   '2009.12.22
                node = TreeItem_UserSettingVLAN                                                               '2009.12.22
            Else                                                                                              '2009.12.22
                node = TreeItem_UserSetting                                                                   '2009.12.22
            End If                                                                                            '2009.12.22


            ' No Nothing test precedes this call, unlike the server group checks below; the
            ' collection goes straight to CUser.
            If CUser.IsError(objUserCollection) Then

                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return

            End If

            If CUser.IsEdited(objUserCollection) Then

                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True

            Else

                SetNodeText(NodeType.Normal, node)

            End If

        End Sub


        ''' <summary>
        ''' Check Extension Server is edited
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub CheckExtensionServerUpdate(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            ' Within UpdateAuthTree the text set here is provisional, because the extension server
            ' rollup later rewrites it from the job-execution flags. The flags raised here stay
            ' and still count in the auth setting rollup.
            Dim node As Integer = CParameterInfo.TreeItem_ExtensionServer_Setting

            If Utility.CAuthSetting.IsExtensionServerError(objAuthSetting) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If Utility.CAuthSetting.IsExtensionServerEdited(objAuthSetting) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' Check Job Execution is edited
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub CheckJobExecutionUpdate(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            ' Has to run before the extension server rollup in UpdateAuthTree, which reads only
            ' this node's flags.
            Dim node As Integer = TreeItem_JobExecution

            If Utility.CAuthSetting.IsJobExecutionError(objAuthSetting) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If Utility.CAuthSetting.IsJobExecutionEdited(objAuthSetting) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub


        ''' <summary>
        ''' Check is 強化認証設定 error
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckStrengthenAuthUpdate(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            Dim node As Integer = TreeItem_StrengthenAuthSetting


            ' StrengthenAuthSetting is read directly. If it is Nothing, the node is left Normal.
            If objAuthSetting.StrengthenAuthSetting Is Nothing Then
                SetNodeText(NodeType.Normal, node)
                Return
            End If

            ' IsError is read before IsEdited and returns early, so a setting in error never
            ' contributes to the edited rollups.
            If objAuthSetting.StrengthenAuthSetting.IsError Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If objAuthSetting.StrengthenAuthSetting.IsEdited Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub


        ''' <summary>
        ''' Check CardInformationWriteSetting error
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckCardInformationWriteSetting(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            ' The card write node is read by three rollups: the LDAP one, the server setting one
            ' and the auth setting one.
            Dim node As Integer = TreeItem_AuthLdapCardInformationWriteSetting


            ' Both AuthDataSearch and its CardInformationWriteSetting are tested for Nothing, and
            ' either one missing leaves the node Normal with no flag raised. objAuthSetting itself
            ' is not tested, so a Nothing auth setting throws here and UpdateAuthTree's Catch ends
            ' the update.
            If objAuthSetting.AuthDataSearch Is Nothing OrElse objAuthSetting.AuthDataSearch.CardInformationWriteSetting Is Nothing Then
                SetNodeText(NodeType.Normal, node)
                Return
            End If

            If objAuthSetting.AuthDataSearch.CardInformationWriteSetting.IsError Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If objAuthSetting.AuthDataSearch.CardInformationWriteSetting.IsEdited Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' Check ICCServerGroupInfoList error
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckICCServerGroupInfoList(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            Dim node As Integer = TreeItem_ICCServerGroupInfoList

            If objAuthSetting.ServerGroupSetting Is Nothing OrElse objAuthSetting.ServerGroupSetting.IccServerGroupInfoList Is Nothing Then
                SetNodeText(NodeType.Normal, node)
                Return
            End If

            ' Both ICC list nodes sit in the server and auth rollups, so an error in either one
            ' marks both parents OnError.
            If objAuthSetting.ServerGroupSetting.IccServerGroupInfoList.IsError Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If objAuthSetting.ServerGroupSetting.IccServerGroupInfoList.IsEdited Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If
        End Sub

        ''' <summary>
        ''' Check ICCServerGroupServerInfoList error
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckICCServerGroupServerInfoList(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            Dim node As Integer = TreeItem_ICCServerGroupServerInfoList

            If objAuthSetting.ServerGroupSetting Is Nothing OrElse objAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList Is Nothing Then
                SetNodeText(NodeType.Normal, node)
                Return
            End If

            ' Reads IccServerGroupServerInfoList, not IccServerGroupInfoList. The two are separate
            ' objects under the same ServerGroupSetting, and each has its own node index.
            If objAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.IsError Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If objAuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.IsEdited Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' Check SimpleServerGroupInfoList error
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckSimpleServerGroupInfoList(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            Dim node As Integer = TreeItem_SimpleServerGroupInfoList

            If objAuthSetting.ServerGroupSetting Is Nothing OrElse objAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList Is Nothing Then
                SetNodeText(NodeType.Normal, node)
                Return
            End If

            ' Same pattern as the ICC checks, for the simple server group list. Its node is also
            ' listed in both the server and auth rollups.
            If objAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.IsError Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If objAuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.IsEdited Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If
        End Sub

        ''' <summary>
        ''' Check SimpleServerGroupServerInfoList error
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckSimpleServerGroupServerInfoList(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            Dim node As Integer = TreeItem_SimpleServerGroupServerInfoList

            If objAuthSetting.ServerGroupSetting Is Nothing OrElse objAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList Is Nothing Then
                SetNodeText(NodeType.Normal, node)
                Return
            End If

            ' Reads the simple server group's server list rather than the group list, and marks
            ' its own index only.
            If objAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.IsError Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If objAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.IsEdited Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If
        End Sub

        ''' <summary>
        ''' Check server group info（機器からはこないので処理を追加するだけ）
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckServerGroupInfo(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            ' Reads ServerGroupInfoList under ServerGroupSetting into TreeItem_ServerGroupInfo.
            ' UpdateAuthTree calls it ahead of the four ICC and simple list checks, but none of
            ' them depends on another's result, since each writes only its own node.
            Dim node As Integer = TreeItem_ServerGroupInfo

            If objAuthSetting.ServerGroupSetting Is Nothing OrElse objAuthSetting.ServerGroupSetting.ServerGroupInfoList Is Nothing Then
                SetNodeText(NodeType.Normal, node)
                Return
            End If

            If objAuthSetting.ServerGroupSetting.ServerGroupInfoList.IsError Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If objAuthSetting.ServerGroupSetting.ServerGroupInfoList.IsEdited Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If
        End Sub

        ''' <summary>
        ''' IsLdapIcServerError
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IsLdapIcServerError() As Boolean
            ' Public, unlike the other rollups, and covers the LDAP node plus the alternate
            ' external server and card write nodes. UpdateAuthTree copies a True result into
            ' TreeItem_AuthLdapServerSetting, which this function reads itself. Once True, it
            ' therefore stays True on later calls, as nothing here clears that flag.
            Return (myIsErrorNode(TreeItem_LdapICAlternateExternalServer) _
                    OrElse myIsErrorNode(TreeItem_AuthLdapServerSetting) _
                    OrElse myIsErrorNode(TreeItem_AuthLdapCardInformationWriteSetting) _
            )
        End Function

        ''' <summary>
        ''' IsLdapIcServerEdited
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IsLdapIcServerEdited() As Boolean
            ' Read only after IsLdapIcServerError has returned False in UpdateAuthTree, so True
            ' here means edited with no error on any of the three nodes.
            Return (myIsEditedNode(TreeItem_LdapICAlternateExternalServer) _
                    OrElse myIsEditedNode(TreeItem_AuthLdapServerSetting) _
                    OrElse myIsEditedNode(TreeItem_AuthLdapCardInformationWriteSetting) _
            )
        End Function

        ''' <summary>
        ''' Check authentication server setting is edited
        ''' </summary>
        ''' <param name="objServerGroupSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckAuthServerSettingUpdate(ByVal objServerGroupSetting As CServerGroupSetting)

            ' Judges the server group setting as a whole through CAuthServerSetting and marks
            ' TreeItem_AuthModeServer. UpdateAuthTree passes AuthSetting.ServerGroupSetting in
            ' directly, so a Nothing AuthSetting fails at the call site rather than here.
            Dim node As Integer = TreeItem_AuthModeServer

            If CAuthServerSetting.IsError(objServerGroupSetting) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If CAuthServerSetting.IsEdited(objServerGroupSetting) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub


        ''' <summary>
        ''' Check authentication server detail setting is edited
        ''' </summary>
        ''' <param name="objServerSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckAuthServerDetailSettingUpdate(ByVal objServerSetting As DataObjectV719.Device.UserAuth.CAuthSetting)

            ' Marks TreeItem_AuthModeServerSetting from CAuthServerDetailSetting's view of the
            ' whole auth setting. The server setting rollup later replaces this text but reads the
            ' flags raised here. Its result can therefore only match this state or move it up from
            ' Normal to Edited to OnError.
            Dim node As Integer = TreeItem_AuthModeServerSetting

            If CAuthServerDetailSetting.IsError(objServerSetting) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If CAuthServerDetailSetting.IsEdited(objServerSetting) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' Marks TreeItem_ProhibitionSetting from the permanent admin setting's OperationLevel
        ''' rather than from the authentication data. The node counts in the auth setting rollup
        ''' only, not in the server setting one.
        ''' </summary>
        Private Sub CheckProhibitionSettingUpdate(ByVal objOperationLevel As COperationLevel)

            Dim node As Integer = TreeItem_ProhibitionSetting

            If CAuthProhibitionSetting.IsError(objOperationLevel) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If CAuthProhibitionSetting.IsEdited(objOperationLevel) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' Check PrintEasyAuth setting is edited
        ''' </summary>
        ''' <param name="objPrintEasyAuth"></param>
        ''' <remarks></remarks>
        Private Sub CheckPrintEasyAuthenticationUpdate(ByVal objPrintEasyAuth As CPrintEasyAuthentication)

            ' Called only behind the view-node guard in UpdateAuthTree. Its node feeds both the
            ' server setting and auth setting rollups.
            Dim node As Integer = TreeItem_PrintEasyAuthentication

            If Utility.CPrintEasyAuthServerSetting.IsError(objPrintEasyAuth) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If Utility.CPrintEasyAuthServerSetting.IsEdited(objPrintEasyAuth) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' Check Ldap authentication server unique setting is edited
        ''' </summary>
        ''' <param name="objAuthDataSearch"></param>
        ''' <remarks></remarks>
        Private Sub CheckAuthLdapServerSettingUpdate(ByVal objAuthDataSearch As CAuthDataSearch)

            ' Marks TreeItem_AuthLdapServerSetting from AuthDataSearch. In UpdateAuthTree the LDAP
            ' rollup rewrites its text afterwards and may also raise this node's flags from the
            ' card write or alternate external server nodes.
            Dim node As Integer = TreeItem_AuthLdapServerSetting

            If CAuthLdapServerSetting.IsError(objAuthDataSearch) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If CAuthLdapServerSetting.IsEdited(objAuthDataSearch) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' Check BoxInfo is edited
        ''' </summary>
        ''' <param name="objUserBoxList"></param>
        ''' <remarks></remarks>
        Private Sub CheckBoxInfoUpdate(ByVal objUserBoxList As DataObjectV719.Device.Box.CUserBoxList)

            ' Marks TreeItem_BoxInfo from the device's user box list. The box node stands apart
            ' from the authentication rollups and has its own one-node rollup.
            Dim node As Integer = TreeItem_BoxInfo

            If Utility.CBox.IsError(objUserBoxList) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If Utility.CBox.IsEdited(objUserBoxList) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' One-node rollup: returns the box node's own error flag, which after CheckBoxInfoUpdate
        ''' reflects either the current check or any earlier True.
        ''' </summary>
        Private Function IsBoxInfoError() As Boolean
            Return myIsErrorNode(TreeItem_BoxInfo)
        End Function

        Private Function IsBoxInfoEdited() As Boolean
            Return myIsEditedNode(TreeItem_BoxInfo)
        End Function

        ''' <summary>
        ''' Check authentication server detail setting is edited
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckAuthExServerSettingUpdate(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)

            ' Applies the same CAuthServerDetailSetting tests as
            ' CheckAuthServerDetailSettingUpdate, but writes the result onto
            ' TreeItem_ExtensionServer_Setting instead of TreeItem_AuthModeServerSetting.
            Dim node As Integer = TreeItem_ExtensionServer_Setting

            If CAuthServerDetailSetting.IsError(objAuthSetting) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If CAuthServerDetailSetting.IsEdited(objAuthSetting) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' Check authentication server detail setting is edited
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckAuthExServerSettingUpdateDetail(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)

            ' Marks TreeItem_TempAttestation_Setting from the detail tests of
            ' Utility.CAuthSetting. No rollup function in this file lists this index, so its state
            ' shows only on its own node.
            Dim node As Integer = TreeItem_TempAttestation_Setting

            If Utility.CAuthSetting.IsDetailError(objAuthSetting) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If Utility.CAuthSetting.IsDetailEdited(objAuthSetting) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

        ''' <summary>
        ''' Check authentication server detail setting is edited
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <remarks></remarks>
        Private Sub CheckAuthExServerSettingUpdateDownLimit(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)

            ' Same shape for TreeItem_ExtensionServer_Down, using the down tests, and this index
            ' is also absent from every rollup list in this file. UpdateAuthTree runs it after the
            ' LDAP and PrintEasy checks and before the rollups.
            Dim node As Integer = TreeItem_ExtensionServer_Down

            If Utility.CAuthSetting.IsDownError(objAuthSetting) Then
                SetNodeText(NodeType.OnError, node)
                myIsErrorNode(node) = True
                Return
            End If

            If Utility.CAuthSetting.IsDownEdited(objAuthSetting) Then
                SetNodeText(NodeType.Edited, node)
                myIsEditedNode(node) = True
            Else
                SetNodeText(NodeType.Normal, node)
            End If

        End Sub

    End Class
End Namespace
