' Decides how the address-book branch of the settings tree is labelled, and which send modes, send
' groups and authentication types a device allows. UpdateAddressTree runs one check per
' address-book child node. Each check asks a Utility helper whether its collection has an error or
' an edit, relabels the node through SetNodeText and raises the matching flag in myIsErrorNode or
' myIsEditedNode. The parent node is then labelled from those flags, so the child checks must run
' first. IsEnableSendMode and its VLAN twin send a send-mode string to the IsSupport predicates,
' and the abbreviation and group predicates call back into the dispatcher for each entry they
' reference.
Imports System.Text
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth

Namespace GUI
    Partial Public Class CParameterInfo

        'Error resource
        'Edit resource
        'Error array
        'Edit array

        ''' <summary>
        ''' ユーザ情報を更新します。
        ''' </summary>
        ''' <param name="objDevice">表示データ</param>
        ''' <remarks>表示データを更新した場合は、更新したこと示すための情報も更新します。</remarks>
        Private Sub UpdateAddressTree(ByVal objDevice As CDevice)
            ' Any exception from a check or from the long property chains is swallowed. The checks
            ' after it and the parent relabel are then skipped, so those nodes keep whatever text
            ' they already had. False selects the non-VLAN node for the first three checks.
            Try
                'アドレス帳-短縮リスト-送信先設定の更新
                CheckAbbrUpdate(objDevice.DeviceData.Address.AbbrCollection, False)

                'アドレス帳-短縮リストグループ設定の更新
                CheckGroupAbbrUpdate(objDevice.DeviceData.Address.GroupAbbrCollection, False)

                'アドレス帳-プログラム-プログラムキーの更新
                CheckProgramKeyUpdate(objDevice.DeviceData.Address.ProgramKeyCollection, False)

                'アドレス帳-プログラム-宛先のPage名の更新
                CheckPageNameUpdate(objDevice.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList)

                'アドレス帳-プログラム-件名の更新
                'アドレス帳-プログラムB02-件名の更新
                CheckSubjectUpdate(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting, objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting)

                'アドレス帳-プログラム-本文の更新
                'アドレス帳-プログラムB02-本文の更新
                CheckContentUpdate(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting, objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting)

                'アドレス帳-プログラム-プレフィックス/サフィックス
                CheckPrefixSuffixUpdate(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList)

                ' Runs after all seven checks because it only reads the flags they set. Error
                ' outranks edit: if one child is in error and another is edited, the parent shows
                ' the error label. Flags are only ever set to True in this code, so a child
                ' flagged earlier keeps the parent marked even when its own check now gives
                ' Normal.
                If IsAddressSettingError() = True Then
                    SetNodeText(CParameterInfo.NodeType.OnError, TreeItem_AddressInfo)
                ElseIf IsAddressSettingEdited() = True Then
                    SetNodeText(CParameterInfo.NodeType.Edited, TreeItem_AddressInfo)
                Else
                    SetNodeText(CParameterInfo.NodeType.Normal, TreeItem_AddressInfo)
                End If

            Catch
            End Try
        End Sub
        ''' <summary>
        ''' アドレス帳の設定にエラーがあるかどうか
        ''' </summary>
        Private Function IsAddressSettingError() As Boolean
            ' Tests only the seven non-VLAN child nodes; the VLAN node indices that the check
            ' methods can select are not part of this test. OrElse stops at the first flagged
            ' node.
            If (myIsErrorNode(TreeItem_AddressSetting) = True) OrElse _
                (myIsErrorNode(TreeItem_GroupSetting) = True) OrElse _
                (myIsErrorNode(TreeItem_ProgramKeySetting) = True) OrElse _
                    (myIsErrorNode(TreeItem_PageNameSetting) = True) OrElse _
                    (myIsErrorNode(TreeItem_TitleSetting) = True) OrElse _
                    (myIsErrorNode(TreeItem_TextSetting) = True) OrElse _
                    (myIsErrorNode(TreeItem_PrefixSetting) = True) Then
                Return True
            End If
            Return False
        End Function
        ''' <summary>
        ''' アドレス帳の設定が編集されたかどうか
        ''' </summary>
        Private Function IsAddressSettingEdited() As Boolean
            ' Uses the same seven nodes as IsAddressSettingError and is reached only when none of
            ' them is in error.
            If (myIsEditedNode(TreeItem_AddressSetting) = True) OrElse _
                (myIsEditedNode(TreeItem_GroupSetting) = True) OrElse _
                (myIsEditedNode(TreeItem_ProgramKeySetting) = True) OrElse _
                (myIsEditedNode(TreeItem_PageNameSetting) = True) OrElse _
                (myIsEditedNode(TreeItem_TitleSetting) = True) OrElse _
                (myIsEditedNode(TreeItem_TextSetting) = True) OrElse _
                (myIsEditedNode(TreeItem_PrefixSetting) = True) Then
                Return True
            End If
            Return False
        End Function
        ''' <summary>
        ''' IsAdminSettingError
        ''' </summary>
        Private Function IsAdminSettingError(ByVal enmEditFlag As CEnumDefine.EEditFlag) As Boolean
            ' Only the duplicate-string and out-of-range flags count as errors. Every other flag
            ' value, including added, edited and deleted, falls through to False.
            Select Case enmEditFlag
                Case CEnumDefine.EEditFlag.StringDuplication
                    'Invalid information
                    Return True
                Case CEnumDefine.EEditFlag.RangeOverError
                    'Range
                    Return True
            End Select
            Return False
        End Function
        ''' <summary>
        ''' IsAdminSettingEdited
        ''' </summary>
        Private Function IsAdminSettingEdited(ByVal enmEditFlag As CEnumDefine.EEditFlag) As Boolean
            'EEditFlag
            Select Case enmEditFlag
                ' Added, edited and deleted all count as an edit. The error flags and any other
                ' value return False, so one flag value can satisfy this function or
                ' IsAdminSettingError, but never both.
                Case CEnumDefine.EEditFlag.Added
                    'Added
                    Return True
                Case CEnumDefine.EEditFlag.Edited
                    'Edited
                    Return True
                Case CEnumDefine.EEditFlag.Deleted
                    'Deleted
                    Return True
            End Select
            Return False
        End Function
        ''' <summary>
        ''' チェック短縮番号更新
        ''' </summary>
        ''' <param name="objAbbrCollection">監査をするため、元のデータを持つ</param>
        ''' <param name="bIsVLAN">VLAN模式，修改元。</param>
        Private Sub CheckAbbrUpdate(ByVal objAbbrCollection As CAbbrCollection, _
                                          ByVal bIsVLAN As Boolean)
            Dim nodeIndex As Integer

            ' bIsVLAN only changes which tree node is relabelled and flagged; the same collection
            ' is judged either way.
            If bIsVLAN = True Then
                nodeIndex = TreeItem_AddressSettingVLAN
            Else
                nodeIndex = TreeItem_AddressSetting
            End If

            ' Error is tested first, so a collection that is both in error and edited shows only
            ' the error label and raises only the error flag. The Normal branch relabels the node
            ' but leaves both flags as they were.
            If (Utility.CAbbr.IsError(objAbbrCollection) = True) Then
                SetNodeText(CParameterInfo.NodeType.OnError, nodeIndex)
                myIsErrorNode(nodeIndex) = True
            ElseIf (Utility.CAbbr.IsEdited(objAbbrCollection) = True) Then
                SetNodeText(CParameterInfo.NodeType.Edited, nodeIndex)
                myIsEditedNode(nodeIndex) = True
            Else
                SetNodeText(CParameterInfo.NodeType.Normal, nodeIndex)
            End If
        End Sub
        ''' <summary>
        ''' チェック番号更新
        ''' </summary>
        ''' <param name="objGroupAbbrCollection">監査をするため、元のデータを持つ</param>
        ''' <param name="bIsVLAN">VLAN模式，修改元。</param>
        ''' <remarks>「チェック号」のデータを監査します。</remarks>
        Private Sub CheckGroupAbbrUpdate(ByVal objGroupAbbrCollection As CGroupAbbrCollection, _
                                          ByVal bIsVLAN As Boolean)
            Dim nodeIndex As Integer

            If bIsVLAN = True Then
                nodeIndex = TreeItem_GroupSettingVLAN
            Else
                nodeIndex = TreeItem_GroupSetting
            End If

            ' Same precedence as the abbreviation check: an error wins over an edit, and Normal
            ' clears neither flag.
            If (Utility.CGroupAbbr.IsError(objGroupAbbrCollection) = True) Then
                SetNodeText(CParameterInfo.NodeType.OnError, nodeIndex)
                myIsErrorNode(nodeIndex) = True
            ElseIf (Utility.CGroupAbbr.IsEdited(objGroupAbbrCollection) = True) Then
                SetNodeText(CParameterInfo.NodeType.Edited, nodeIndex)
                myIsEditedNode(nodeIndex) = True
            Else
                SetNodeText(CParameterInfo.NodeType.Normal, nodeIndex)
            End If
        End Sub
        ''' <summary>
        ''' チェックプログラム/プログラムキー更新
        ''' </summary>
        ''' <param name="objProgramKeyCollection">監査をするため、元のデータを持つ</param>
        ''' <param name="bIsVLAN">VLAN模式，修改元。</param>
        Private Sub CheckProgramKeyUpdate(ByVal objProgramKeyCollection As CProgramKeyCollection, _
                                          ByVal bIsVLAN As Boolean)
            Dim nodeIndex As Integer

            If bIsVLAN = True Then
                nodeIndex = TreeItem_ProgramKeySettingVLAN
            Else
                nodeIndex = TreeItem_ProgramKeySetting
            End If

            ' Same error-before-edit order; only the Utility helper and the node index differ from
            ' the two checks above.
            If (Utility.CProgramKey.IsError(objProgramKeyCollection) = True) Then
                SetNodeText(CParameterInfo.NodeType.OnError, nodeIndex)
                myIsErrorNode(nodeIndex) = True
            ElseIf (Utility.CProgramKey.IsEdited(objProgramKeyCollection) = True) Then
                SetNodeText(CParameterInfo.NodeType.Edited, nodeIndex)
                myIsEditedNode(nodeIndex) = True
            Else
                SetNodeText(CParameterInfo.NodeType.Normal, nodeIndex)
            End If
        End Sub
        ''' <summary>
        ''' チェック宛先の名前更新
        ''' </summary>
        ''' <param name="objProgramPageNameList">監査をするため、元のデータを持つ</param>
        Private Sub CheckPageNameUpdate(ByVal objProgramPageNameList As CProgramPageNameList)
            Dim nodeIndex As Integer
            ' This node has no VLAN variant, so the index is fixed and the method takes no VLAN
            ' argument.
            nodeIndex = TreeItem_PageNameSetting

            If (Utility.CSubjectContent.IsPageNameError(objProgramPageNameList) = True) Then
                SetNodeText(CParameterInfo.NodeType.OnError, nodeIndex)
                myIsErrorNode(nodeIndex) = True
            ElseIf (Utility.CSubjectContent.IsPageNameEdited(objProgramPageNameList) = True) Then
                SetNodeText(CParameterInfo.NodeType.Edited, nodeIndex)
                myIsEditedNode(nodeIndex) = True
            Else
                SetNodeText(CParameterInfo.NodeType.Normal, nodeIndex)
            End If
        End Sub
        ''' <summary>
        ''' チェックタイトル設定更新
        ''' </summary>
        ''' <param name="objSubjectSettingList">監査をするため、元のデータを持つ</param>
        ''' <param name="objParmanentSetting">監査をするため、元のデータを持つ</param>
        ''' <param name="objOriginalParmanentSetting">監査をするため、元のデータを持つ</param>
        Private Sub CheckSubjectUpdate(ByVal objSubjectSettingList As CSubjectSettingCollection, _
                                       ByVal objParmanentSetting As CDevicePermanentSetting, _
                                       ByVal objOriginalParmanentSetting As CDevicePermanentSetting)
            Dim nodeIndex As Integer
            nodeIndex = TreeItem_TitleSetting

            ' Errors are judged on the subject list alone. Edits are judged by comparing the whole
            ' current permanent setting with the second one passed in, which UpdateAddressTree
            ' takes from the B02 device data.
            If (Utility.CSubjectContent.IsSubjectError(objSubjectSettingList) = True) Then
                SetNodeText(CParameterInfo.NodeType.OnError, nodeIndex)
                myIsErrorNode(nodeIndex) = True
            ElseIf (Utility.CSubjectContent.IsSubjectEdited(objParmanentSetting, objOriginalParmanentSetting) = True) Then
                SetNodeText(CParameterInfo.NodeType.Edited, nodeIndex)
                myIsEditedNode(nodeIndex) = True
            Else
                SetNodeText(CParameterInfo.NodeType.Normal, nodeIndex)
            End If
        End Sub
        ''' <summary>
        ''' チェック本文設定の更新
        ''' </summary>
        ''' <param name="objContentSettingList">監査をするため、元のデータを持つ</param>
        ''' <param name="objParmanentSetting">監査をするため、元のデータを持つ</param>
        ''' <param name="objOriginalParmanentSetting">監査をするため、元のデータを持つ</param>
        Private Sub CheckContentUpdate(ByVal objContentSettingList As CContentSettingCollection, _
                                       ByVal objParmanentSetting As CDevicePermanentSetting, _
                                       ByVal objOriginalParmanentSetting As CDevicePermanentSetting)
            Dim nodeIndex As Integer
            nodeIndex = TreeItem_TextSetting

            ' Mirrors the subject check: the content list decides errors, and the two permanent
            ' settings are compared to decide edits.
            If (Utility.CSubjectContent.IsContentError(objContentSettingList) = True) Then
                SetNodeText(CParameterInfo.NodeType.OnError, nodeIndex)
                myIsErrorNode(nodeIndex) = True
            ElseIf (Utility.CSubjectContent.IsContentEdited(objParmanentSetting, objOriginalParmanentSetting) = True) Then
                SetNodeText(CParameterInfo.NodeType.Edited, nodeIndex)
                myIsEditedNode(nodeIndex) = True
            Else
                SetNodeText(CParameterInfo.NodeType.Normal, nodeIndex)
            End If
        End Sub
        ''' <summary>
        ''' チェックプレフィックス/サフィックス設定
        ''' </summary>
        ''' <param name="objPrefixSettingCollection">監査をするため、元のデータを持つ</param>
        ''' <param name="objSuffixSettingCollection">監査をするため、元のデータを持つ</param>
        Private Sub CheckPrefixSuffixUpdate(ByVal objPrefixSettingCollection As CPrefixSettingCollection, _
                                            ByVal objSuffixSettingCollection As CSuffixSettingCollection)
            Dim nodeIndex As Integer
            nodeIndex = TreeItem_PrefixSetting

            ' Both collections share one node and one pair of flags, so an error in either one
            ' wins over an edit in the other.
            If (Utility.CPrefixSuffix.IsPrefixError(objPrefixSettingCollection) = True) OrElse (Utility.CPrefixSuffix.IsSuffixError(objSuffixSettingCollection) = True) Then
                SetNodeText(CParameterInfo.NodeType.OnError, nodeIndex)
                myIsErrorNode(nodeIndex) = True
            ElseIf (Utility.CPrefixSuffix.IsPrefixEdited(objPrefixSettingCollection) = True) Then
                SetNodeText(CParameterInfo.NodeType.Edited, nodeIndex)
                myIsEditedNode(nodeIndex) = True
            ElseIf (Utility.CPrefixSuffix.IsSuffixEdited(objSuffixSettingCollection) = True) Then
                SetNodeText(CParameterInfo.NodeType.Edited, nodeIndex)
                myIsEditedNode(nodeIndex) = True
            Else
                SetNodeText(CParameterInfo.NodeType.Normal, nodeIndex)
            End If
        End Sub
        ''' <summary>
        ''' ツリービュー　ノード内容SetText
        ''' </summary>
        ''' <param name="enmNodeType">Tree Node のタイプ</param>
        ''' <param name="intFunctionItem">Tree Node のインデックス</param>
        Private Sub SetNodeText(ByVal enmNodeType As NodeType, ByVal intFunctionItem As Integer)
            ' Builds the label from the node's base string in FunctionStringArray plus a bracketed
            ' status word. It picks a style for each status: regular for normal, bold for edited,
            ' bold italic for error.
            Dim NodeText As StringBuilder = New StringBuilder
            Dim NodeFont As Font = Nothing
            ' Indices whose tree node was never created are skipped without error.
            If Not (FunctionNodeArray(intFunctionItem) Is Nothing) Then
                NodeText.Append(FunctionStringArray(intFunctionItem))
                Select Case enmNodeType
                    Case CParameterInfo.NodeType.Normal
                        ' A normal node shows only its base string, in the regular style of the
                        ' node's current font name and size.
                        NodeFont = New Font(FunctionNodeArray(intFunctionItem).NodeFont.Name, FunctionNodeArray(intFunctionItem).NodeFont.Size, FontStyle.Regular)
                    Case CParameterInfo.NodeType.Edited
                        NodeText.Append("(")
                        NodeText.Append(myEditedResource)
                        NodeText.Append(")")
                        ' Pads the label with as many spaces as it already holds, which doubles
                        ' its length. For example, a 7-character base name with a 6-character
                        ' status word gives 7+1+6+1 = 15 characters, then 15 spaces, 30 in all.
                        NodeText.Append(New String(" "c, NodeText.ToString.Length))
                        NodeFont = New Font(FunctionNodeArray(intFunctionItem).NodeFont.Name, FunctionNodeArray(intFunctionItem).NodeFont.Size, FontStyle.Bold)
                    Case CParameterInfo.NodeType.OnError
                        NodeText.Append("(")
                        NodeText.Append(myErrorResource)
                        NodeText.Append(")")
                        NodeText.Append(New String(" "c, NodeText.ToString.Length))
                        NodeFont = New Font(FunctionNodeArray(intFunctionItem).NodeFont.Name, FunctionNodeArray(intFunctionItem).NodeFont.Size, FontStyle.Bold Or FontStyle.Italic)
                End Select
                ' The new font is applied only when the node already carries its own font;
                ' otherwise only its text changes.
                If Not (FunctionNodeArray(intFunctionItem).NodeFont Is Nothing) Then
                    FunctionNodeArray(intFunctionItem).NodeFont = NodeFont
                End If
                ' The text is always rebuilt from the base string, so a later call with another
                ' type replaces the earlier status suffix rather than adding to it.
                FunctionNodeArray(intFunctionItem).Text = NodeText.ToString
            End If
        End Sub

        ''' <summary>
        ''' Returns whether a send mode may be used for a device within a send group. "DoNotCare"
        ''' enables every mode. An empty group is what the abbreviation and group predicates pass
        ''' when they re-check a referenced entry. With group "Fax", the Fax, Ftp and Smb modes all
        ''' return False, because their predicates accept only an empty group or reject "Fax".
        ''' </summary>
        Public Function IsEnableSendMode(ByVal strSendGroup As String, ByVal strSendMode As String, ByVal objDeviceInfo As CDevice, Optional ByVal objProgramKey As CProgramKey = Nothing) As Boolean

            If strSendGroup = "DoNotCare" Then
                Return True
            End If

            ' Mode strings are matched exactly, and any mode not listed returns False at the end.
            ' "Box" is decided by the installed hard disk, not by IsSupportBox.
            Select Case strSendMode
                Case "Abbr"
                    ' objProgramKey is read only here and for GroupAbbr. If it is Nothing, the
                    ' predicate throws inside its own Try and returns False.
                    Return IsSupportAbbr(objProgramKey, objDeviceInfo)
                Case "Box"
                    Return IsHddInstalled(objDeviceInfo)
                Case "BoxBody"
                    Return IsSupportBoxBody(objDeviceInfo)
                Case "BoxFiery"
                    Return IsSupportBoxFiery(objDeviceInfo)
                Case "Email"
                    Return IsSupportEmail(objDeviceInfo)
                Case "Fax"
                    ' For example, group "Scan" with mode "Fax" gives False, while the same mode
                    ' re-checked through an abbreviation (empty group) follows the device's fax
                    ' support.
                    Return IsSupportFax(objDeviceInfo, strSendGroup)
                Case "Ftp"
                    Return IsSupportFtp(objDeviceInfo, strSendGroup)
                Case "GroupAbbr"
                    Return IsSupportGroup(objProgramKey, objDeviceInfo)
                Case "Smb"
                    Return IsSupportSmb(objDeviceInfo, strSendGroup)
                Case "Ifax"
                    Return IsSupportIfax(objDeviceInfo)
                Case "SipFax"
                    Return IsSupportSipFax(objDeviceInfo)
                Case "IPAddressFax"
                    Return IsSupportIPAddressFax(objDeviceInfo)
                Case "None"
                    Return True
                Case "WebDav"
                    Return IsSupportWebDAV(objDeviceInfo)
                Case "IPFaxT38"
                    Return IsSupportIPFaxT38(objDeviceInfo)
            End Select

            Return False

        End Function

        ''' <summary>
        ''' Same table as IsEnableSendMode except Abbr and GroupAbbr, which look up entries in the
        ''' VLAN address book. Every other mode is still judged from the non-VLAN device data.
        ''' </summary>
        Public Function IsEnableSendModeVLAN(ByVal strSendGroup As String, ByVal strSendMode As String, ByVal objDeviceInfo As CDevice, Optional ByVal objProgramKey As CProgramKey = Nothing) As Boolean
            If strSendGroup = "DoNotCare" Then
                Return True
            End If

            Select Case strSendMode
                Case "Abbr"
                    Return IsSupportAbbrVLAN(objProgramKey, objDeviceInfo)
                Case "Box"
                    Return IsHddInstalled(objDeviceInfo)
                Case "BoxBody"
                    Return IsSupportBoxBody(objDeviceInfo)
                Case "BoxFiery"
                    Return IsSupportBoxFiery(objDeviceInfo)
                Case "Email"
                    Return IsSupportEmail(objDeviceInfo)
                Case "Fax"
                    Return IsSupportFax(objDeviceInfo, strSendGroup)
                Case "Ftp"
                    Return IsSupportFtp(objDeviceInfo, strSendGroup)
                Case "GroupAbbr"
                    Return IsSupportGroupVLAN(objProgramKey, objDeviceInfo)
                Case "Smb"
                    Return IsSupportSmb(objDeviceInfo, strSendGroup)
                Case "Ifax"
                    Return IsSupportIfax(objDeviceInfo)
                Case "SipFax"
                    Return IsSupportSipFax(objDeviceInfo)
                Case "IPAddressFax"
                    Return IsSupportIPAddressFax(objDeviceInfo)
                Case "None"
                    Return True
                Case "WebDav"
                    Return IsSupportWebDAV(objDeviceInfo)
                Case "IPFaxT38"
                    Return IsSupportIPFaxT38(objDeviceInfo)
            End Select
            Return False
        End Function

        ''' <summary>
        ''' Resolves the program key's 1-based abbreviation number against the VLAN abbreviation
        ''' list, then re-checks that entry's send mode with an empty group. AbbrNo "3" reads index
        ''' 2.
        ''' </summary>
        Public Function IsSupportAbbrVLAN(ByVal objProgramKey As CProgramKey, ByVal objDeviceInfo As CDevice) As Boolean
            Dim strAbbrNo As String
            Dim strSendMode As String

            Try
                strAbbrNo = objProgramKey.SendConfiguration.AddressInfo.AbbrNo
                ' A non-numeric number makes Convert.ToInt32 throw, and a number of 0 or past the
                ' end of the list gives a bad index; both reach the Catch and return False. An
                ' entry whose own mode is Abbr or GroupAbbr is re-checked with no program key, so
                ' it also ends in False.
                strSendMode = objDeviceInfo.DeviceDataVLAN.Address.AbbrCollection(Convert.ToInt32(strAbbrNo) - 1).SendConfiguration.AddressInfo.SendMode

                If IsEnableSendModeVLAN(String.Empty, strSendMode, objDeviceInfo, Nothing) = True Then
                    Return True
                End If

                Return False

            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' A group is usable when at least one of its member abbreviations has an enabled send
        ''' mode. An empty member list returns False.
        ''' </summary>
        Public Function IsSupportGroupVLAN(ByVal objProgramKey As CProgramKey, ByVal objDeviceInfo As CDevice) As Boolean
            Dim strGroupAbbrNo As String
            Dim strSendMode As String

            Try
                strGroupAbbrNo = objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo
                ' Group numbers and member numbers are both 1-based strings, so group "2" reads
                ' GroupAbbrCollection(1) and member "10" reads AbbrCollection(9). One unreadable
                ' member throws and makes the whole group False, even if a later member would have
                ' passed.
                For Each strAbbrNo As String In objDeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(Convert.ToInt32(strGroupAbbrNo) - 1).AbbrNoList
                    strSendMode = objDeviceInfo.DeviceDataVLAN.Address.AbbrCollection(Convert.ToInt32(strAbbrNo) - 1).SendConfiguration.AddressInfo.SendMode

                    If IsEnableSendModeVLAN(String.Empty, strSendMode, objDeviceInfo, Nothing) = True Then
                        Return True
                    End If
                Next

                Return False

            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Unlike the IsSupport predicates, this has no Try, so a missing part of the device data
        ''' throws to the caller. Only "Scan" and "Fax" are known; any other group is disabled.
        ''' </summary>
        Public Function IsEnableSendGroup(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean
            Select Case strSendGroup
                Case "Scan"
                    Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan
                Case "Fax"
                    ' A device without fax support still enables the Fax group when its system
                    ' connection reports the prefix/suffix option.
                    If objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = False Then
                        Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix
                    End If
                    Return True
                Case Else
                    Return False
            End Select
        End Function

        ''' <summary>
        ''' Returns True whenever the support-function data can be read. The value itself is not
        ''' inspected, so only an exception along the property chain gives False.
        ''' </summary>
        Public Function IsSupportEmail(ByVal objDeviceInfo As CDevice) As Boolean
            Dim objT As Object

            Try
                objT = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction

                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' FTP is off in the Fax group and otherwise follows the device's scan support, including
        ''' for an empty group.
        ''' </summary>
        Public Function IsSupportFtp(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean
            Try
                If (strSendGroup = "Fax") Then Return False
                Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Returns True for any device; the argument is not read.
        ''' </summary>
        Public Function IsSupportWebDAV(ByVal objDeviceInfo As CDevice) As Boolean
            Try
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Starts from True and returns False as soon as any of the model or market-area predicates
        ''' below matches. The checks are independent, so their order does not change the result.
        ''' </summary>
        Public Function IsSupportIPFaxT38(ByVal objDeviceInfo As CDevice) As Boolean
            Try
                If objDeviceInfo.IsOthersMarketArea2() AndAlso (objDeviceInfo.IsFalconBK3Device OrElse objDeviceInfo.IsFalcon3Device) Then
                    Return False
                End If

                If objDeviceInfo.IsOthersChinaMarketArea2() AndAlso objDeviceInfo.IsFalcon25And3Device Then
                    Return False
                End If
                If objDeviceInfo.IsSparrow_2_AIO_Device Then
                    Return False
                End If
                If objDeviceInfo.IsDenebDevice Then
                    Return False
                End If
                If objDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
                    Return False
                End If

                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Same rule as FTP: off in the Fax group, otherwise the device's scan support.
        ''' </summary>
        Public Function IsSupportSmb(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean
            Try
                If (strSendGroup = "Fax") Then Return False
                Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Only an empty group can enable fax, so the abbreviation path can pass while a direct
        ''' call with the Fax or Scan group cannot. Without fax support the answer comes from
        ''' IsSupportPrefixSuffix. With fax support, the same two model and market exclusions used
        ''' by the IP fax predicates apply.
        ''' </summary>
        Public Function IsSupportFax(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean
            Try
                If (strSendGroup = String.Empty) Then
                    If objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = False Then
                        Return IsSupportPrefixSuffix(objDeviceInfo)
                    End If

                    ' Reached only when fax support is True, since the False case has already
                    ' returned.
                    If objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax Then
                        If objDeviceInfo.IsOthersMarketArea2() AndAlso (objDeviceInfo.IsFalconBK3Device OrElse objDeviceInfo.IsFalcon3Device) Then
                            Return False
                        End If

                        If objDeviceInfo.IsOthersChinaMarketArea2() AndAlso objDeviceInfo.IsFalcon25And3Device Then
                            Return False
                        End If

                        Return True
                    End If
                End If
                Return False
            Catch

                Return False
            End Try
        End Function

        ''' <summary>
        ''' Reads the second-line fax flag for an empty group and returns False for any other group;
        ''' IsEnableSendMode does not send any mode here.
        ''' </summary>
        Public Function IsSupportFax2nd(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean

            Try
                If (strSendGroup = String.Empty) Then Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd
                Return False
            Catch
                Return False
            End Try

        End Function

        ''' <summary>
        ''' Returns True for any device without reading it.
        ''' </summary>
        Public Function IsSupportBox(ByVal objDeviceInfo As CDevice) As Boolean

            Try
                Return True
            Catch
                Return False
            End Try

        End Function

        ''' <summary>
        ''' An exception while reading the hard disk option, such as a missing link in the chain,
        ''' counts as not installed.
        ''' </summary>
        Public Function IsHddInstalled(ByVal objDeviceInfo As CDevice) As Boolean

            Try
                Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled
            Catch
                Return False
            End Try

        End Function

        ''' <summary>
        ''' Returns False for any device, so the BoxBody mode is never enabled through the
        ''' dispatchers.
        ''' </summary>
        Public Function IsSupportBoxBody(ByVal objDeviceInfo As CDevice) As Boolean

            Try
                Return False
            Catch
                Return False
            End Try

        End Function

        ''' <summary>
        ''' Returns False for any device, so the BoxFiery mode is never enabled through the
        ''' dispatchers.
        ''' </summary>
        Public Function IsSupportBoxFiery(ByVal objDeviceInfo As CDevice) As Boolean

            Try
                Return False
            Catch
                Return False
            End Try

        End Function

        ''' <summary>
        ''' Internet fax needs both the feature flag and an installed hard disk, then must pass the
        ''' same two model and market exclusions used for fax.
        ''' </summary>
        Public Function IsSupportIfax(ByVal objDeviceInfo As CDevice) As Boolean
            Try
                If (objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax = False) OrElse _
                    (objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = False) Then
                    Return False
                End If

                If objDeviceInfo.IsOthersMarketArea2() AndAlso (objDeviceInfo.IsFalconBK3Device OrElse objDeviceInfo.IsFalcon3Device) Then
                    Return False
                End If

                If objDeviceInfo.IsOthersChinaMarketArea2() AndAlso objDeviceInfo.IsFalcon25And3Device Then
                    Return False
                End If

                Return True
            Catch
                Return False
            End Try

        End Function

        ''' <summary>
        ''' Returns False for any device, so the SipFax mode is never enabled.
        ''' </summary>
        Public Function IsSupportSipFax(ByVal objDeviceInfo As CDevice) As Boolean

            Try
                Return False
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Requires fax support and that neither of the two device-family predicates holds. It then
        ''' applies the two model and market exclusions, and finally needs the network fax type to
        ''' be exactly "IPAddressFax". Failing any step returns False.
        ''' </summary>
        Public Function IsSupportIPAddressFax(ByVal objDeviceInfo As CDevice) As Boolean
            Try
                If objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax _
                    AndAlso (objDeviceInfo.IsSparrowDevice OrElse objDeviceInfo.IsSparrowBKDevice) = False Then

                    If objDeviceInfo.IsOthersMarketArea2() AndAlso (objDeviceInfo.IsFalconBK3Device OrElse objDeviceInfo.IsFalcon3Device) Then
                        Return False
                    End If

                    If objDeviceInfo.IsOthersChinaMarketArea2() AndAlso objDeviceInfo.IsFalcon25And3Device Then
                        Return False
                    End If

                    ' Any other network fax type, including an empty one, falls to the False
                    ' below.
                    If objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "IPAddressFax" Then
                        Return True
                    End If

                    Return False
                End If

                Return False

            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Non-VLAN counterpart of IsSupportAbbrVLAN: looks the 1-based number up in DeviceData and
        ''' re-checks the entry through IsEnableSendMode with an empty group. The same bad-number
        ''' and bad-index cases end in False.
        ''' </summary>
        Public Function IsSupportAbbr(ByVal objProgramKey As CProgramKey, ByVal objDeviceInfo As CDevice) As Boolean
            Dim strAbbrNo As String
            Dim strSendMode As String

            Try
                strAbbrNo = objProgramKey.SendConfiguration.AddressInfo.AbbrNo
                strSendMode = objDeviceInfo.DeviceData.Address.AbbrCollection(Convert.ToInt32(strAbbrNo) - 1).SendConfiguration.AddressInfo.SendMode

                If IsEnableSendMode(String.Empty, strSendMode, objDeviceInfo, Nothing) = True Then
                    Return True
                End If

                Return False

            Catch
                Return False
            End Try

        End Function

        ''' <summary>
        ''' Non-VLAN counterpart of IsSupportGroupVLAN, with the same any-member rule and the same
        ''' all-or-nothing result when one member cannot be read.
        ''' </summary>
        Public Function IsSupportGroup(ByVal objProgramKey As CProgramKey, ByVal objDeviceInfo As CDevice) As Boolean
            Dim strGroupAbbrNo As String
            Dim strSendMode As String

            Try
                strGroupAbbrNo = objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo
                For Each strAbbrNo As String In objDeviceInfo.DeviceData.Address.GroupAbbrCollection(Convert.ToInt32(strGroupAbbrNo) - 1).AbbrNoList
                    strSendMode = objDeviceInfo.DeviceData.Address.AbbrCollection(Convert.ToInt32(strAbbrNo) - 1).SendConfiguration.AddressInfo.SendMode

                    If IsEnableSendMode(String.Empty, strSendMode, objDeviceInfo, Nothing) = True Then
                        Return True
                    End If
                Next

                Return False

            Catch
                Return False
            End Try

        End Function

        ''' <summary>
        ''' No Try here, so a missing authentication setting throws to the caller instead of giving
        ''' False.
        ''' </summary>
        Public Function IsTrackTypePassword(ByVal objDeviceInfo As CDevice) As Boolean
            If objDeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.Password Then
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' Server mode is always True, and DeviceAndServer returns bFlg, so callers choose whether
        ''' combined mode counts. Every other type, including an empty one, is False. For example,
        ''' DeviceAndServer with bFlg False gives False.
        ''' </summary>
        Public Function IsAuthTypeServer(ByVal objDeviceInfo As CDevice, _
                                            ByVal bFlg As Boolean) As Boolean
            If (objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server") Then
                Return True
            ElseIf (objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer") Then
                If (bFlg) Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End Function
        ''' <summary>
        ''' Same rule as IsAuthTypeServer, read from the VLAN device data.
        ''' </summary>
        Public Function IsAuthTypeServerVLAN(ByVal objDeviceInfo As CDevice, _
                                            ByVal bFlg As Boolean) As Boolean
            If (objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server") Then
                Return True
            ElseIf (objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer") Then
                If (bFlg) Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' strDefault is written only when True is returned; on False the caller's variable keeps
        ''' its old value.
        ''' </summary>
        Public Function IsAuthTypeDeviceAndServerVLAN(ByVal objDeviceInfo As CDevice, ByRef strDefault As String) As Boolean
            If (objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer") Then
                strDefault = objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' Like IsAuthTypeServer, but for DeviceAndServer the stored default decides. A default of
        ''' exactly "Device" gives False, and any other default, empty included, gives True.
        ''' </summary>
        Public Function IsAuthTypeServerWithDefaultAuthType(ByVal objDeviceInfo As CDevice) As Boolean
            If (objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server") Then
                Return True
            ElseIf (objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer") Then
                If (objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Device") Then
                    Return False
                Else
                    Return True
                End If
            End If
            Return False
        End Function

        ''' <summary>
        ''' Non-VLAN form of IsAuthTypeDeviceAndServerVLAN; strDefault is likewise left unchanged
        ''' when False is returned.
        ''' </summary>
        Public Function IsAuthTypeDeviceAndServer(ByVal objDeviceInfo As CDevice, ByRef strDefault As String) As Boolean
            If (objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer") Then
                strDefault = objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' Only the exact track type "OnWithUserAuthentication" counts; every other value, empty
        ''' included, gives False.
        ''' </summary>
        Public Function IsTrackOnWith(ByVal objDeviceInfo As CDevice) As Boolean
            If objDeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.TrackType = "OnWithUserAuthentication" Then
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' Keeps the write button and the device view's write menu item in the same enabled state,
        ''' so both ways of writing to the device open or close together.
        ''' </summary>
        Public Sub SetEnabledWriteButton(ByVal blnEnabled As Boolean)
            Me.myWriteButton.Enabled = blnEnabled
            Me.myFDeviceView.mnuWriteToDevice.Enabled = blnEnabled
        End Sub

    End Class
End Namespace
