' Keeps the address part of the function tree on the CParameterInfo control in step with the
' device data, and decides which send modes, send groups and authentication modes a device allows.
' UpdateAddressTree runs one Check method per setting group. Each Check method marks its group as
' error, edited or normal, writes the node caption and font through SetNodeText, and raises a flag
' in myIsErrorNode or myIsEditedNode. The AddressInfo parent node is then worked out from those
' flags, so the Check calls must come first. The support checks start at IsEnableSendMode or
' IsEnableSendModeVLAN, which pick an IsSupport method by the send mode string. The Abbr and
' GroupAbbr cases look up stored speed dial entries and call the dispatcher again with an empty
' send group. Most support checks return False when the device data cannot be read.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports System.Text
Imports System.Reflection

Namespace GUI
Partial Public Class CParameterInfo
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Refreshes only the plain address items, because every Check call here passes False for
    ''' bIsVLAN. The seven Check calls can run in any order among themselves, since each one writes
    ''' its own node. Any exception, such as a missing object in the long property chains, is
    ''' swallowed. The Check calls after the failing one and the AddressInfo step are then skipped,
    ''' and those nodes keep their previous caption.
    ''' </summary>
    Private Sub UpdateAddressTree(ByVal objDevice As DataObjectV719.CDevice)

        Try
            CheckAbbrUpdate(objDevice.DeviceData.Address.AbbrCollection, False)
            CheckGroupAbbrUpdate(objDevice.DeviceData.Address.GroupAbbrCollection, False)
            CheckProgramKeyUpdate(objDevice.DeviceData.Address.ProgramKeyCollection, False)
            CheckPageNameUpdate(objDevice.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList)
            ' For the subject and content checks, the error test reads only the list. The edited
            ' test compares the DeviceData permanent setting with the DeviceDataB02 permanent
            ' setting.
            CheckSubjectUpdate(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting, objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting)
            CheckContentUpdate(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting, objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting)
            CheckPrefixSuffixUpdate(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList)
            ' Runs after the Check calls because it reads the flags they just set. For the address
            ' info item, the parent of these address and subject items, an error wins over an edit.
            If IsAddressSettingError() Then
                SetNodeText(NodeType.OnError, TreeItem_AddressInfo)
            ElseIf IsAddressSettingEdited() Then
                SetNodeText(NodeType.Edited, TreeItem_AddressInfo)
            Else
                SetNodeText(NodeType.Normal, TreeItem_AddressInfo)
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Returns True at the first of the seven plain items whose error flag is set, because OrElse
    ''' stops there. The Check methods only ever set these flags to True. A flag raised by an
    ''' earlier refresh therefore still counts here unless other code clears it.
    ''' </summary>
    Private Function IsAddressSettingError() As Boolean

        ' Covers only the non-VLAN items. TreeItem_AddressSetting and TreeItem_GroupSetting are the
        ' items that CheckAbbrUpdate and CheckGroupAbbrUpdate pick when bIsVLAN is False, so items
        ' 113 to 115 never affect TreeItem_AddressInfo.
        Return myIsErrorNode(TreeItem_AddressSetting) OrElse myIsErrorNode(TreeItem_GroupSetting) OrElse myIsErrorNode(TreeItem_ProgramKeySetting) OrElse myIsErrorNode(TreeItem_PageNameSetting) OrElse myIsErrorNode(TreeItem_TitleSetting) OrElse myIsErrorNode(TreeItem_TextSetting) OrElse myIsErrorNode(TreeItem_PrefixSetting)

    End Function

    ''' <summary>
    ''' Reads the edited flags of the same seven items as IsAddressSettingError. UpdateAddressTree
    ''' calls it only when no error flag is set, so a child holding both flags makes the parent show
    ''' an error.
    ''' </summary>
    Private Function IsAddressSettingEdited() As Boolean

        Return myIsEditedNode(TreeItem_AddressSetting) OrElse myIsEditedNode(TreeItem_GroupSetting) OrElse myIsEditedNode(TreeItem_ProgramKeySetting) OrElse myIsEditedNode(TreeItem_PageNameSetting) OrElse myIsEditedNode(TreeItem_TitleSetting) OrElse myIsEditedNode(TreeItem_TextSetting) OrElse myIsEditedNode(TreeItem_PrefixSetting)

    End Function

    'Checks the error status before displaying folval and fram.
    Private Function IsAdminSettingError(ByVal enmEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag) As Boolean

        ' Error and PreviouslyError both count as an error. For any other flag the If is skipped,
        ' and the function returns the Boolean default, False.
        If enmEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Error OrElse enmEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.PreviouslyError Then
            Return True
        End If

    End Function
    'Checks the edited status before displaying folval and fram.
    Private Function IsAdminSettingEdited(ByVal enmEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag) As Boolean

        ' Created, Delete and Edited count as edited. Every other value, including Error, returns
        ' the default False. A caller that wants an error to win over an edit must test
        ' IsAdminSettingError first.
        If enmEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Created OrElse enmEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete OrElse enmEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edited Then
            Return True
        End If

    End Function

    ''' <summary>
    ''' Classifies the speed dial collection with CAbbr, and an error result wins over an edit. The
    ''' Normal branch resets only the caption and clears neither flag, so a flag raised by an
    ''' earlier call stays True.
    ''' </summary>
    Private Sub CheckAbbrUpdate(ByVal objAbbrCollection As DataObjectV719.Device.Address.CAbbrCollection, ByVal bIsVLAN As Boolean)

        Dim intFunctionItem As Integer

        ' bIsVLAN selects the VLAN address item instead of the plain one, and both the node text
        ' and the flag follow that item.
        If bIsVLAN Then
            intFunctionItem = TreeItem_AddressSettingVLAN
        Else
            intFunctionItem = TreeItem_AddressSetting
        End If

        If CAbbr.IsError(objAbbrCollection) Then
            'Sets the abbreviation tree in the error status.
            SetNodeText(NodeType.OnError, intFunctionItem)
            myIsErrorNode(intFunctionItem) = True
        ElseIf CAbbr.IsEdited(objAbbrCollection) Then
            'Sets the abbreviation tree in the edited status. 
            SetNodeText(NodeType.Edited, intFunctionItem)
            myIsEditedNode(intFunctionItem) = True
        Else
            SetNodeText(NodeType.Normal, intFunctionItem)
        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern as CheckAbbrUpdate for the group collection. CGroupAbbr decides the
    ''' error and edited status, and the Normal branch leaves both flags as they were.
    ''' </summary>
    Private Sub CheckGroupAbbrUpdate(ByVal objGroupAbbrCollection As DataObjectV719.Device.Address.CGroupAbbrCollection, ByVal bIsVLAN As Boolean)

        Dim intFunctionItem As Integer

        ' bIsVLAN selects the VLAN group item instead of the plain one.
        If bIsVLAN Then
            intFunctionItem = TreeItem_GroupSettingVLAN
        Else
            intFunctionItem = TreeItem_GroupSetting
        End If

        If CGroupAbbr.IsError(objGroupAbbrCollection) Then
            'Sets the group tree in the error status.
            SetNodeText(NodeType.OnError, intFunctionItem)
            myIsErrorNode(intFunctionItem) = True
        ElseIf CGroupAbbr.IsEdited(objGroupAbbrCollection) Then
            'Sets the group tree in the edited status.
            SetNodeText(NodeType.Edited, intFunctionItem)
            myIsEditedNode(intFunctionItem) = True
        Else
            SetNodeText(NodeType.Normal, intFunctionItem)
        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern for program keys. bIsVLAN picks the VLAN or plain program key item,
    ''' and CProgramKey classifies the collection.
    ''' </summary>
    Private Sub CheckProgramKeyUpdate(ByVal objProgramKeyCollection As DataObjectV719.Device.Address.CProgramKeyCollection, ByVal bIsVLAN As Boolean)

        Dim intFunctionItem As Integer

        If bIsVLAN Then
            intFunctionItem = TreeItem_ProgramKeySettingVLAN
        Else
            intFunctionItem = TreeItem_ProgramKeySetting
        End If

        If CProgramKey.IsError(objProgramKeyCollection) Then
            'Sets the program key tree in the error status.
            SetNodeText(NodeType.OnError, intFunctionItem)
            myIsErrorNode(intFunctionItem) = True
        ElseIf CProgramKey.IsEdited(objProgramKeyCollection) Then
            'Sets the program key tree in the edited status.
            SetNodeText(NodeType.Edited, intFunctionItem)
            myIsEditedNode(intFunctionItem) = True
        Else
            SetNodeText(NodeType.Normal, intFunctionItem)
        End If

    End Sub

    ''' <summary>
    ''' Page names have a single item with no VLAN variant. CSubjectContent classifies the list,
    ''' testing for an error before an edit.
    ''' </summary>
    Private Sub CheckPageNameUpdate(ByVal objProgramPageNameList As DataObjectV719.Device.Address.Parameter.CProgramPageNameList)

        Dim intFunctionItem As Integer = TreeItem_PageNameSetting

        If CSubjectContent.IsPageNameError(objProgramPageNameList) Then
            SetNodeText(NodeType.OnError, intFunctionItem)
            myIsErrorNode(intFunctionItem) = True
        ElseIf CSubjectContent.IsPageNameEdited(objProgramPageNameList) Then
            SetNodeText(NodeType.Edited, intFunctionItem)
            myIsEditedNode(intFunctionItem) = True
        Else
            SetNodeText(NodeType.Normal, intFunctionItem)
        End If

    End Sub

    ''' <summary>
    ''' The error test looks only at the subject list. The edited test compares the current
    ''' permanent setting with objOriginalParmanentSetting, so an edit is found by comparing two
    ''' settings rather than by inspecting the list.
    ''' </summary>
    Private Sub CheckSubjectUpdate(ByVal objSubjectSettingList As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection, ByVal objParmanentSetting As DataObjectV719.Device.AdminSetting.CDevicePermanentSetting, ByVal objOriginalParmanentSetting As DataObjectV719.Device.AdminSetting.CDevicePermanentSetting)

        Dim intFunctionItem As Integer = TreeItem_TitleSetting

        If CSubjectContent.IsSubjectError(objSubjectSettingList) Then
            SetNodeText(NodeType.OnError, intFunctionItem)
            myIsErrorNode(intFunctionItem) = True
        ElseIf CSubjectContent.IsSubjectEdited(objParmanentSetting, objOriginalParmanentSetting) Then
            SetNodeText(NodeType.Edited, intFunctionItem)
            myIsEditedNode(intFunctionItem) = True
        Else
            SetNodeText(NodeType.Normal, intFunctionItem)
        End If

    End Sub

    ''' <summary>
    ''' Mirrors CheckSubjectUpdate for the content list and TreeItem_TextSetting. The error test
    ''' uses the list, and the edited test compares the two permanent settings.
    ''' </summary>
    Private Sub CheckContentUpdate(ByVal objContentSettingList As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection, ByVal objParmanentSetting As DataObjectV719.Device.AdminSetting.CDevicePermanentSetting, ByVal objOriginalParmanentSetting As DataObjectV719.Device.AdminSetting.CDevicePermanentSetting)

        Dim intFunctionItem As Integer = TreeItem_TextSetting

        If CSubjectContent.IsContentError(objContentSettingList) Then
            SetNodeText(NodeType.OnError, intFunctionItem)
            myIsErrorNode(intFunctionItem) = True
        ElseIf CSubjectContent.IsContentEdited(objParmanentSetting, objOriginalParmanentSetting) Then
            SetNodeText(NodeType.Edited, intFunctionItem)
            myIsEditedNode(intFunctionItem) = True
        Else
            SetNodeText(NodeType.Normal, intFunctionItem)
        End If

    End Sub

    ''' <summary>
    ''' Takes both collections because prefix and suffix are judged together on one node.
    ''' </summary>
    Private Sub CheckPrefixSuffixUpdate(ByVal objPrefixSettingCollection As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection, ByVal objSuffixSettingCollection As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection)

        Dim intFunctionItem As Integer = TreeItem_PrefixSetting

        ' Prefix and suffix share one node, so the node shows only one status. An error in either
        ' one wins over an edit in the other.
        If CPrefixSuffix.IsPrefixError(objPrefixSettingCollection) OrElse CPrefixSuffix.IsSuffixError(objSuffixSettingCollection) Then
            SetNodeText(NodeType.OnError, intFunctionItem)
            myIsErrorNode(intFunctionItem) = True
        ElseIf CPrefixSuffix.IsPrefixEdited(objPrefixSettingCollection) Then
            SetNodeText(NodeType.Edited, intFunctionItem)
            myIsEditedNode(intFunctionItem) = True
        ElseIf CPrefixSuffix.IsSuffixEdited(objSuffixSettingCollection) Then
            SetNodeText(NodeType.Edited, intFunctionItem)
            myIsEditedNode(intFunctionItem) = True
        Else
            SetNodeText(NodeType.Normal, intFunctionItem)
        End If

    End Sub

    'Based on enmNodeType, sets the text of the function list tree view.
    Private Sub SetNodeText(ByVal enmNodeType As NodeType, ByVal intFunctionItem As Integer)

        ' Builds the caption from FunctionStringArray plus a status suffix. An index whose slot in
        ' FunctionNodeArray is Nothing is skipped, so calling this for an item not in the tree
        ' does nothing. Normal adds no suffix and no padding, so moving a node back to Normal
        ' restores its bare name.
        Dim strNodeBuff As New StringBuilder()
        Dim objFontNormal As Font = Nothing

        'Obtains editing status of FunctionItem and sets Folder Name to the one combined with editing status.
        If FunctionNodeArray(intFunctionItem) IsNot Nothing Then
            strNodeBuff.Append(FunctionStringArray(intFunctionItem))
            'Creates a font for item string display for each edited status so that the editing status can be easily identified. 
            Select Case enmNodeType
                Case NodeType.Normal
                    objFontNormal = New Font(FunctionNodeArray(intFunctionItem).NodeFont.Name, FunctionNodeArray(intFunctionItem).NodeFont.Size, FontStyle.Regular)
                Case NodeType.Edited
                    strNodeBuff.Append("(")
                    strNodeBuff.Append(myEditedResource)
                    strNodeBuff.Append(")")
                    ' Appends as many spaces as the buffer already holds, counted after the status
                    ' suffix, which doubles the length. For example, if the name plus "(", the
                    ' resource and ")" comes to 15 characters, 15 spaces are added and the caption
                    ' is 30 characters long.
                    strNodeBuff.Append(New String(CChar(" "), strNodeBuff.ToString().Length))
                    objFontNormal = New Font(FunctionNodeArray(intFunctionItem).NodeFont.Name, FunctionNodeArray(intFunctionItem).NodeFont.Size, FontStyle.Bold)
                Case NodeType.OnError
                    strNodeBuff.Append("(")
                    strNodeBuff.Append(myErrorResource)
                    strNodeBuff.Append(")")
                    ' Pads the error caption the same way as the edited caption, so both captions
                    ' are twice the length of name plus suffix.
                    strNodeBuff.Append(New String(CChar(" "), strNodeBuff.ToString().Length))
                    objFontNormal = New Font(FunctionNodeArray(intFunctionItem).NodeFont.Name, FunctionNodeArray(intFunctionItem).NodeFont.Size, FontStyle.Bold Or FontStyle.Italic)
            End Select

            If FunctionNodeArray(intFunctionItem).NodeFont IsNot Nothing Then
                FunctionNodeArray(intFunctionItem).NodeFont = objFontNormal
            End If
            ' The caption is written after the font, in every status, so a node's text and style
            ' always change together.
            FunctionNodeArray(intFunctionItem).Text = strNodeBuff.ToString()
        End If

    End Sub

    'Checks if trasmission setting can be used in one LAN. 
    Public Function IsEnableSendMode(ByVal strSendGroup As String, ByVal strSendMode As String, ByVal objDeviceInfo As DataObjectV719.CDevice, Optional ByVal objProgramKey As DataObjectV719.Device.Address.CProgramKey = Nothing) As Boolean

        Dim blnRtnCode As Boolean

        ' A "DoNotCare" group returns True before the mode is looked at. After that, "None"
        ' returns True and any mode not listed returns False, with strings matched exactly as
        ' written. Only Ftp, Smb and Fax receive strSendGroup. Only Abbr and GroupAbbr use
        ' objProgramKey.
        If strSendGroup = "DoNotCare" Then
            Return True
        End If
        Select Case strSendMode
            Case "Email"
                blnRtnCode = IsSupportEmail(objDeviceInfo)
                Return blnRtnCode
            Case "Ftp"
                blnRtnCode = IsSupportFtp(objDeviceInfo, strSendGroup)
                Return blnRtnCode
            Case "Smb"
                blnRtnCode = IsSupportSmb(objDeviceInfo, strSendGroup)
                Return blnRtnCode
            Case "Fax"
                blnRtnCode = IsSupportFax(objDeviceInfo, strSendGroup)
                Return blnRtnCode
            Case "Box"
                blnRtnCode = IsSupportBox(objDeviceInfo)
                Return blnRtnCode
            Case "Ifax"
                blnRtnCode = IsSupportIfax(objDeviceInfo)
                Return blnRtnCode
            Case "SipFax"
                blnRtnCode = IsSupportSipFax(objDeviceInfo)
                Return blnRtnCode
            Case "IPAddressFax"
                blnRtnCode = IsSupportIPAddressFax(objDeviceInfo)
                Return blnRtnCode
            Case "BoxFiery"
                blnRtnCode = IsSupportBoxFiery(objDeviceInfo)
                Return blnRtnCode
            Case "BoxBody"
                blnRtnCode = IsSupportBoxBody(objDeviceInfo)
                Return blnRtnCode
            Case "None"
                Return True
            ' Abbr and GroupAbbr judge the stored entry that the program key points to. They call
            ' back into this method with an empty group and no program key. An entry whose own
            ' mode is Abbr or GroupAbbr therefore finds no key, throws inside the support check
            ' and comes back False.
            Case "Abbr"
                Return IsSupportAbbr(objProgramKey, objDeviceInfo)
            Case "GroupAbbr"
                Return IsSupportGroup(objProgramKey, objDeviceInfo)
            Case "WebDav"
                blnRtnCode = IsSupportWebDAV(objDeviceInfo)
                Return blnRtnCode
            Case "IPFaxT38"
                blnRtnCode = IsSupportIPFaxT38(objDeviceInfo)
                Return blnRtnCode
            Case Else
                Return False
        End Select

    End Function

    'Checks if trasmission setting can be used in VLAN. 
    Public Function IsEnableSendModeVLAN(ByVal strSendGroup As String, ByVal strSendMode As String, ByVal objDeviceInfo As DataObjectV719.CDevice, Optional ByVal objProgramKey As DataObjectV719.Device.Address.CProgramKey = Nothing) As Boolean

        ' Does the same dispatch as IsEnableSendMode except for Abbr and GroupAbbr, which read
        ' their entries from DeviceDataVLAN. Every other mode still checks the support flags in
        ' DeviceData.
        Dim blnRtnCode As Boolean

        If strSendGroup = "DoNotCare" Then
            Return True
        End If
        Select Case strSendMode
            Case "Email"
                blnRtnCode = IsSupportEmail(objDeviceInfo)
                Return blnRtnCode
            Case "Ftp"
                blnRtnCode = IsSupportFtp(objDeviceInfo, strSendGroup)
                Return blnRtnCode
            Case "Smb"
                blnRtnCode = IsSupportSmb(objDeviceInfo, strSendGroup)
                Return blnRtnCode
            Case "Fax"
                blnRtnCode = IsSupportFax(objDeviceInfo, strSendGroup)
                Return blnRtnCode
            Case "Box"
                blnRtnCode = IsSupportBox(objDeviceInfo)
                Return blnRtnCode
            Case "Ifax"
                blnRtnCode = IsSupportIfax(objDeviceInfo)
                Return blnRtnCode
            Case "SipFax"
                blnRtnCode = IsSupportSipFax(objDeviceInfo)
                Return blnRtnCode
            Case "IPAddressFax"
                blnRtnCode = IsSupportIPAddressFax(objDeviceInfo)
                Return blnRtnCode
            Case "BoxFiery"
                blnRtnCode = IsSupportBoxFiery(objDeviceInfo)
                Return blnRtnCode
            Case "BoxBody"
                blnRtnCode = IsSupportBoxBody(objDeviceInfo)
                Return blnRtnCode
            Case "None"
                Return True
            Case "Abbr"
                Return IsSupportAbbrVLAN(objProgramKey, objDeviceInfo)
            Case "GroupAbbr"
                Return IsSupportGroupVLAN(objProgramKey, objDeviceInfo)
            Case "WebDav"
                blnRtnCode = IsSupportWebDAV(objDeviceInfo)
                Return blnRtnCode
            Case "IPFaxT38"
                blnRtnCode = IsSupportIPFaxT38(objDeviceInfo)
                Return blnRtnCode
            Case Else
                Return False
        End Select

    End Function

    'Checks if address setting is used for sending in VLAN. 
    Public Function IsSupportAbbrVLAN(ByVal objProgramKey As DataObjectV719.Device.Address.CProgramKey, ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        ' Reads the speed dial number from the program key and subtracts 2001 to get the index, so
        ' "2001" is entry 0 and "2005" is entry 4. It then checks that entry's send mode with
        ' IsEnableSendModeVLAN under an empty group. A missing key, a number that does not
        ' convert, or an index outside the collection ends in the Catch as False.
        Dim strAbbrNo As String

        Try
            strAbbrNo = objProgramKey.SendConfiguration.AddressInfo.AbbrNo
            ' The result is the stored entry's result, passed through unchanged. The send mode on
            ' the program key itself is not consulted.
            If IsEnableSendModeVLAN("", objDeviceInfo.DeviceDataVLAN.Address.AbbrCollection(Convert.ToInt32(strAbbrNo) - 2001).SendConfiguration.AddressInfo.SendMode, objDeviceInfo, Nothing) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    'Checks if group setting is used for sending in VLAN. 
    Public Function IsSupportGroupVLAN(ByVal objProgramKey As DataObjectV719.Device.Address.CProgramKey, ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        ' Returns True as soon as one group member has a usable send mode, and False for a group
        ' with no members. For example, group "103" reads GroupAbbrCollection(2) and member "2003"
        ' reads AbbrCollection(2). The For Each casts each member to String, so a member of
        ' another type throws and returns False.
        Dim strGroupAbbrNo As String
        Dim strAbbrNo As String
        Dim objAbbrCollection As System.Collections.CollectionBase

        Try
            strGroupAbbrNo = objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo
            ' As in IsSupportGroup, but both the group and its members are looked up in
            ' DeviceDataVLAN, where groups are numbered from 101 and speed dials from 2001.
            objAbbrCollection = objDeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(Convert.ToInt32(strGroupAbbrNo) - 101).AbbrNoList
            For Each strAbbrNo In objAbbrCollection
                If IsEnableSendModeVLAN("", objDeviceInfo.DeviceDataVLAN.Address.AbbrCollection(Convert.ToInt32(strAbbrNo) - 2001).SendConfiguration.AddressInfo.SendMode, objDeviceInfo, Nothing) Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Scan follows the scan support flag. Fax is allowed when the device supports fax or its
    ''' system connection has IsPrefixSuffix set. When neither holds, the If is skipped and the
    ''' function returns the Boolean default False, as it does for any other group name. With no
    ''' Try, a missing object in the chain raises to the caller.
    ''' </summary>
    Public Function IsEnableSendGroup(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal strSendGroup As String) As Boolean

        Select Case strSendGroup
            Case "Scan"
                Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan
            Case "Fax"
                If objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax OrElse objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix Then
                    Return True
                End If
            Case Else
                Return False
        End Select

    End Function

    Public Function IsSupportEmail(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        Dim objSupportFunctionSetting As DataObjectV719.Device.CSupportFunctionSetting

        ' Reads no support flag. It returns True whenever the chain down to SupportFunction can be
        ' walked, and False only when that walk throws.
        Try
            objSupportFunctionSetting = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportFtp(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal strSendGroup As String) As Boolean

        Dim objSupportFunctionSetting As DataObjectV719.Device.CSupportFunctionSetting

        Try
            ' The Fax group never allows FTP. Any other group, including the empty one used by the
            ' speed dial checks, depends on scan support.
            If strSendGroup = "Fax" Then
                Return False
            End If
            objSupportFunctionSetting = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
            Return objSupportFunctionSetting.IsSupportScan
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportWebDAV(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        ' Returns True for any device; objDeviceInfo is not read.
        Try
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportIPFaxT38(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        ' Returns True for any device; objDeviceInfo is not read.
        Try
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportSmb(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal strSendGroup As String) As Boolean

        Dim objSupportFunctionSetting As DataObjectV719.Device.CSupportFunctionSetting

        Try
            ' Uses the same rule as IsSupportFtp: refused for the Fax group, otherwise scan
            ' support decides.
            If strSendGroup = "Fax" Then
                Return False
            End If
            objSupportFunctionSetting = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
            Return objSupportFunctionSetting.IsSupportScan
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportFax(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal strSendGroup As String) As Boolean

        Dim objSupportFunctionSetting As DataObjectV719.Device.CSupportFunctionSetting

        Try
            ' Fax is only considered for the empty group, and any named group, including "Fax",
            ' returns False. With the empty group, fax support gives True, and without it the
            ' answer comes from IsSupportPrefixSuffix. So a Fax mode under the Fax group is
            ' refused, while the same mode reached through a speed dial check follows the device.
            If strSendGroup = "" Then
                objSupportFunctionSetting = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
                If Not objSupportFunctionSetting.IsSupportFax Then
                    Return IsSupportPrefixSuffix(objDeviceInfo)
                Else
                    Return True
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportFax2nd(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal strSendGroup As String) As Boolean

        Dim objSupportFunctionSetting As DataObjectV719.Device.CSupportFunctionSetting

        Try
            ' Works like IsSupportFax for the empty group but returns the IsSupportFax2nd flag
            ' directly, with no prefix or suffix fallback.
            If strSendGroup = "" Then
                objSupportFunctionSetting = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
                Return objSupportFunctionSetting.IsSupportFax2nd
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportBox(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        Try
            ' Returns True for any device; objDeviceInfo is not read.
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsHddInstalled(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        Dim objDeviceDetailInfo As DataObjectV719.Device.CDeviceDetailInfo

        Try
            ' Follows the installed flag of the HDD loading option. A missing object anywhere in
            ' the chain gives False.
            objDeviceDetailInfo = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo
            Return objDeviceDetailInfo.LoadingOption.Hdd.IsInstalled

        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportBoxBody(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        Try
            ' Returns False for every device, so IsEnableSendMode never allows BoxBody.
            Return False
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportBoxFiery(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        Try
            ' Returns False for every device, so IsEnableSendMode never allows BoxFiery.
            Return False
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportIfax(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        Dim objSupportFunctionSetting As DataObjectV719.Device.CSupportFunctionSetting

        Try
            ' Returns the Ifax support flag. Device data that cannot be read gives False.
            objSupportFunctionSetting = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
            Return objSupportFunctionSetting.IsSupportIfax
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportSipFax(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        Try
            ' Returns False for every device, so the SipFax mode is never enabled.
            Return False
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportIPAddressFax(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean
        Dim objSupportFunctionSetting As DataObjectV719.Device.CSupportFunctionSetting

        Try
            objSupportFunctionSetting = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
            ' Both conditions must hold: the device supports fax, and the network fax TypeInfo is
            ' exactly "IPAddressFax". A fax-capable device with any other type gives False.
            If objSupportFunctionSetting.IsSupportFax Then
                If objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "IPAddressFax" Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function IsSupportAbbr(ByVal objProgramKey As DataObjectV719.Device.Address.CProgramKey, ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        Dim strAbbrNo As String

        Try
            ' This is the plain counterpart of IsSupportAbbrVLAN, reading DeviceData. The speed
            ' dial number is one-based, so "1" reads entry 0 and "5" reads entry 4. The entry's
            ' own mode goes back through IsEnableSendMode with an empty group, so an Ftp entry is
            ' usable exactly when scan is supported. A bad number or index gives False.
            strAbbrNo = objProgramKey.SendConfiguration.AddressInfo.AbbrNo
            If IsEnableSendMode("", objDeviceInfo.DeviceData.Address.AbbrCollection(Convert.ToInt32(strAbbrNo) - 1).SendConfiguration.AddressInfo.SendMode, objDeviceInfo, Nothing) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function IsSupportGroup(ByVal objProgramKey As DataObjectV719.Device.Address.CProgramKey, ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        Dim strGroupAbbrNo As String
        Dim strAbbrNo As String
        Dim objAbbrCollection As System.Collections.CollectionBase

        Try
            ' Checks members in list order and returns True at the first usable one; a group with
            ' no members gives False. For example, group "3" reads GroupAbbrCollection(2) and
            ' member "7" reads AbbrCollection(6). A failed conversion, an index out of range or a
            ' member that is not a String ends as False.
            strGroupAbbrNo = objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo
            objAbbrCollection = objDeviceInfo.DeviceData.Address.GroupAbbrCollection(Convert.ToInt32(strGroupAbbrNo) - 1).AbbrNoList
            For Each strAbbrNo In objAbbrCollection
                If IsEnableSendMode("", objDeviceInfo.DeviceData.Address.AbbrCollection(Convert.ToInt32(strAbbrNo) - 1).SendConfiguration.AddressInfo.SendMode, objDeviceInfo, Nothing) Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            Return False
        End Try

    End Function

    'Checks if id code authentication type is password only. 
    Public Function IsTrackTypePassword(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        ' Only TrackPasswordOnly counts. With no Try, a missing object in the authentication chain
        ' raises to the caller.
        If objDeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackPasswordOnly Then
            Return True
        Else
            Return False
        End If

    End Function

    'Checks if authentication handling is "Server".
    Public Function IsAuthTypeServer(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal bFlg As Boolean) As Boolean

        ' Server gives True, DeviceAndServer gives the value of bFlg, and any other type gives
        ' False. The comparisons use the exact strings shown.
        If objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
            Return True
        ElseIf objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" Then
            If bFlg Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function

    'Checks if authentication handling is "Server".
    Public Function IsAuthTypeServerVLAN(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal bFlg As Boolean) As Boolean

        ' Applies the same rule as IsAuthTypeServer to the authentication settings of
        ' DeviceDataVLAN.
        If objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
            Return True
        ElseIf objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" Then
            If bFlg Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function

    'Checks if authentication handling is "Device and Server". 
    Public Function IsAuthTypeDeviceAndServerVLAN(ByVal objDeviceInfo As DataObjectV719.CDevice, ByRef strDefault As String) As Boolean

        ' On True, strDefault receives the VLAN default authentication type. On False it is left
        ' exactly as the caller passed it.
        If objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" Then
            strDefault = objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType
            Return True
        End If

        Return False

    End Function

    Public Function IsAuthTypeServerWithDefaultAuthType(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        ' Works like IsAuthTypeServer, but for DeviceAndServer the stored default decides instead
        ' of a flag. A default of "Device" gives False, and any other default gives True.
        If objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
            Return True
        ElseIf objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" Then
            If objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Device" Then
                Return False
            Else
                Return True
            End If
        Else
            Return False
        End If

    End Function

    'Checks if authentication handling is "Device and Server". 
    Public Function IsAuthTypeDeviceAndServer(ByVal objDeviceInfo As DataObjectV719.CDevice, ByRef strDefault As String) As Boolean

        ' This is the plain counterpart of IsAuthTypeDeviceAndServerVLAN, reading DeviceData.
        ' strDefault is written only when the result is True, so callers should set it beforehand
        ' if they read it after a False.
        If objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" Then
            strDefault = objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType
            Return True
        End If

        Return False

    End Function

    'Checks if on express mode id card authentication is used. 
    Public Function IsTrackOnWith(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean

        ' Returns True only for the exact TrackType "OnWithUserAuthentication"; every other value
        ' gives False.
        If objDeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.TrackType = "OnWithUserAuthentication" Then
            Return True
        End If

        Return False

    End Function

    Public Sub SetEnabledWriteButton(ByVal blnEnabled As Boolean)

        ' Keeps the write button and the write menu item of myFDeviceView in the same enabled
        ' state, so neither can offer a write the other refuses.
        myWriteButton.Enabled = blnEnabled
        myFDeviceView.mnuWriteToDevice.Enabled = blnEnabled

    End Sub

    Public Function GetAuthModeDisplayExpression(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting) As String
        ' Maps each simple authentication mode to its display resource. EcoPrintAdmin and any
        ' unlisted value return an empty string instead of a resource.
        Select Case objAuthSetting.SimpleAuthenticateMode
            Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.None
                Return CResource.GetResource("AuthModeSimple_None", "", "")
            Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackAccount
                Return CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
            Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
            Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuth
                Return CResource.GetResource("AuthModeSimple_UserAuth", "", "")
            Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
            Case DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.EcoPrintAdmin
                Return ""
            Case Else
                Return ""
        End Select
    End Function

End Class
End Namespace
