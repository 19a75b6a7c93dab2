' Checks device data objects against trees of limits and leaves the outcome in shared fields that
' callers read right after the call. Init resolves the model in DefineFiles.xml, records its WSDL
' folder in DefineFileController, and writes each Item's attributes into the CDefineItem that
' FindNode reaches by reflection. Execute clears the result and picks the define root and Fixed
' enum name from the data's class name through GetRoot. It then walks define node and data object
' side by side in CheckNode, which hands each scalar to CheckItem. Each broken rule becomes an
' ErrorListItem, and the first one is copied into ErrorStatus, ErrorArrayPoint and the ErrorItem_*
' field of that kind. All state is shared, so each call replaces the previous result.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter

Namespace Define
    ''' <summary>
    ''' 入力チェック: checks device data against the define tree of its kind (Def* below) and keeps
    ''' the result in shared state that the callers read right after the call: ErrorStatus (which
    ''' rule), ErrorFormatPatternValue, the ErrorItem_* of the kind (which item) and ErrorLists (every
    ''' error found, first one first).
    ''' The define tree mirrors the data object: a CDefineItem member of a node gives the limits of
    ''' the data member of the same name, a node member the limits of the sub-object (of each element
    ''' when the data member is a list; the node's ArraySize then limits the number of elements).
    ''' Init fills the limits from the model's item define file named in DefineFiles.xml.
    ''' </summary>
    Public Class Validater

#Region "Define trees"
        ''' <summary>
        ''' FindNode looks these up as "Def" plus the first segment of an Item's Path, so the field
        ''' names are part of the item define file's format; a renamed field makes Init skip its
        ''' items without notice.
        ''' </summary>
        Public Shared DefAddress_Abbr As New Objects.Address.CAbbr
        Public Shared DefAddress_GroupAbbr As New Objects.Address.CGroupAbbr
        Public Shared DefAddress_ProgramKey As New Objects.Address.CProgramKey
        Public Shared DefAddress_PageName As New Objects.Address.CProgramPageName
        Public Shared DefAuth_TrackSetting As New Objects.Auth.CTrackSetting
        Public Shared DefAuth_AuthUserSetting As New Objects.Auth.CAuthUserSetting
        Public Shared DefAuth_AuthSettingServerInfo As New Objects.Auth.Parameter.AuthSetting.CAuthenticationServerInfo
        Public Shared DefAuth_ServerSettingGroupInfo As New Objects.Auth.Parameter.AuthSetting.CServerGroupInfo
        Public Shared DefAuth_SimpleServerGroupInfo As New Objects.Auth.Parameter.AuthSetting.CSimpleServerGroupInfo
        Public Shared DefAuth_IccServerGroupInfo As New Objects.Auth.Parameter.AuthSetting.CIccServerGroupInfo
        Public Shared DefAuth_SimpleServerGroupServerInfo As New Objects.Auth.Parameter.AuthSetting.CSimpleServerGroupServerInfo
        Public Shared DefAuth_IccServerGroupServerInfo As New Objects.Auth.Parameter.AuthSetting.CIccServerGroupServerInfo
        Public Shared DefDevicePermanentSetting_Scan As New Objects.DevicePermanentSetting.CScan
        Public Shared DefDeviceInfoDetail_TcpipGeneral As New Objects.DeviceInfoDetail.CTcpipGeneral
        Public Shared DefDeviceInfoDetail_MailReceiveSmtp As New Objects.DeviceInfoDetail.CMailReceiveSmtp
        Public Shared DefDevicePermanentSetting_Fax As New Objects.DevicePermanentSetting.CFax
#End Region

#Region "Result of the last check"
        ''' <summary>
        ''' Execute resets these four fields on entry, then copies them from the first ErrorLists
        ''' entry when the check fails.
        ''' </summary>
        Public Shared ErrorStatus As Fixed.ERR_STATUS
        Public Shared ErrorFormatPatternValue As String = ""
        ''' <summary>
        ''' Holds ErrorListItem objects in the order CheckNode visits define properties and
        ''' collection elements.
        ''' </summary>
        Public Shared ErrorLists As New ArrayList
        ''' <summary>Position in its list of the first item in error (-1: not in a list).</summary>
        Public Shared ErrorArrayPoint As Integer = -1
        ''' <summary>
        ''' Execute does not reset these. SetErrorItem writes only the field of the failing kind, so
        ''' after a passing call, or a check of another kind, each keeps its earlier value. Kinds
        ''' whose enum name is empty set none of them.
        ''' </summary>
        Public Shared ErrorItem_ABBR As Fixed.ABBR
        Public Shared ErrorItem_GROUP_ABBR As Fixed.GROUP_ABBR
        Public Shared ErrorItem_PROGRAM_KEY As Fixed.PROGRAM_KEY
        Public Shared ErrorItem_TRACK_SETTING As Fixed.TRACK_SETTING
        Public Shared ErrorItem_AUTH_USER_SETTING As Fixed.AUTH_USER_SETTING
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO As Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO As Fixed.AUTH_SETTING_SERVER_GROUP_INFO
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO As Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO As Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO
        Public Shared ErrorItem_TCPIP_GENERAL_IPSEC As Fixed.TCPIP_GENERAL_IPSEC
        Public Shared ErrorItem_MAIL_RECEIVE_SMTP As Fixed.MAIL_RECEIVE_SMTP
        Public Shared ErrorItem_FAX As Fixed.FAX
#End Region

        ''' <summary>
        ''' Compared without case to each Item's MarketArea attribute in Init.
        ''' </summary>
        Private Shared myMarketArea As String = ""

        ''' <summary>
        ''' Sets the define folder and loads the limits of the model (sysObjectId) from the item
        ''' define file that DefineFiles.xml names for it (File/Items). Each &lt;Item Path="Address_Abbr/Name"&gt;
        ''' sets the attributes it has (Necessary, MinLength, MaxLength, Min, Max, Enum (comma
        ''' separated), Pattern, ItemCheck) on the CDefineItem at that path under Def&lt;root&gt;; an
        ''' item with a MarketArea attribute applies to that market area only.
        ''' </summary>
        Public Shared Sub Init(ByVal strDataFolderPath As String, ByVal strMarketArea As String, ByVal blnIsLocalFile As Boolean, _
                               ByVal strHostAddress As String, ByVal strSysObjectId As String)
            ' A Nothing market area is treated as empty, so only Items without a MarketArea
            ' attribute apply.
            myMarketArea = If(strMarketArea, "")
            ' The DefineFolderPath setter trims trailing slashes, so a data folder of "C:\Data\"
            ' gives "C:\Data\Define\IT6Ph233Plugin", and the later "\" joins stay single.
            Utilitys.DefineFileController.DefineFolderPath = IO.Path.Combine(strDataFolderPath, "Define\IT6Ph233Plugin")
            Dim strDefineFiles As String = Utilitys.DefineFileController.DefineFolderPath & "\DefineFiles.xml"
            ' Init never resets the trees. If the file or the model is missing, the limits from
            ' any earlier Init stay in force; on a first call the CDefineItem defaults stay, and
            ' with them nothing is necessary and nothing is limited.
            If Not IO.File.Exists(strDefineFiles) Then
                Return
            End If
            Dim objDefineFiles As New System.Xml.XmlDocument
            objDefineFiles.Load(strDefineFiles)
            ' The model is the SysObjectId element anywhere in the file whose Id equals the
            ' device's sysObjectId; an Id of 'Default' serves every model not listed.
            Dim objModel As System.Xml.XmlNode = objDefineFiles.SelectSingleNode(String.Format("//SysObjectId[@Id='{0}']", strSysObjectId))
            If objModel Is Nothing Then
                objModel = objDefineFiles.SelectSingleNode("//SysObjectId[@Id='Default']")
            End If
            If objModel Is Nothing Then
                Return
            End If
            ' Only the text before the first backslash is used, so a WSDL value "ModelA\x.wsdl"
            ' selects the folder <define folder>\WSDL\ModelA. Without a WSDL element the previous
            ' WSDLFolderPath is kept.
            Dim objWsdl As System.Xml.XmlNode = objModel.SelectSingleNode("File//WSDL")
            If objWsdl IsNot Nothing Then
                Utilitys.DefineFileController.WSDLFolderPath = Utilitys.DefineFileController.DefineFolderPath & "\WSDL\" & objWsdl.InnerText.Split("\"c)(0)
            End If
            ' The Items text is a path relative to the define folder.
            Dim objItems As System.Xml.XmlNode = objModel.SelectSingleNode("File//Items")
            If objItems Is Nothing Then
                Return
            End If
            Dim objItemFile As New System.Xml.XmlDocument
            objItemFile.Load(Utilitys.DefineFileController.DefineFolderPath & "\" & objItems.InnerText)
            ' Every Item element at any depth is applied in document order, so a later Item for
            ' the same path overrides the earlier one's attributes, except Pattern.
            For Each objItem As System.Xml.XmlElement In objItemFile.SelectNodes("//Item")
                Dim strArea As String = objItem.GetAttribute("MarketArea")
                ' An Item with no MarketArea applies everywhere. With one, it applies only when it
                ' equals the current area ignoring case, e.g. "EU" matches "eu".
                If strArea <> "" AndAlso Not strArea.Equals(myMarketArea, StringComparison.OrdinalIgnoreCase) Then
                    Continue For
                End If
                ' Paths that do not resolve, or that end at a node instead of a CDefineItem, are
                ' skipped.
                Dim objDefineItem As CDefineItem = TryCast(FindNode(objItem.GetAttribute("Path")), CDefineItem)
                If objDefineItem Is Nothing Then
                    Continue For
                End If
                ' Boolean.Parse accepts only "True" or "False" in any case; other text throws and
                ' stops Init, leaving the remaining Items unapplied.
                If objItem.HasAttribute("Necessary") Then objDefineItem.Necessary = Boolean.Parse(objItem.GetAttribute("Necessary"))
                If objItem.HasAttribute("ItemCheck") Then objDefineItem.ItemCheck = Boolean.Parse(objItem.GetAttribute("ItemCheck"))
                ' Limits stay as text; CheckItem converts them with CInt and CDbl each time it
                ' checks a value.
                If objItem.HasAttribute("MinLength") Then objDefineItem.MinLength = objItem.GetAttribute("MinLength")
                If objItem.HasAttribute("MaxLength") Then objDefineItem.MaxLength = objItem.GetAttribute("MaxLength")
                If objItem.HasAttribute("Min") Then objDefineItem.Min = objItem.GetAttribute("Min")
                If objItem.HasAttribute("Max") Then objDefineItem.Max = objItem.GetAttribute("Max")
                If objItem.HasAttribute("Type") Then objDefineItem.TypeName = objItem.GetAttribute("Type")
                ' The list is replaced, split on commas without trimming: "A, B" yields "A" and "
                ' B", and the second then matches only a value with the leading space.
                If objItem.HasAttribute("Enum") Then objDefineItem.EnumValue = New ArrayList(objItem.GetAttribute("Enum").Split(","c))
                ' Patterns are appended, not replaced, so repeated Items or repeated Init calls
                ' add alternatives; MatchesAny passes a value that matches any one of them.
                If objItem.HasAttribute("Pattern") Then objDefineItem.FormatPattern.Add(objItem.GetAttribute("Pattern"))
            Next
        End Sub

        ''' <summary>The define node at "Root/Member/Member" (Root is a Def* field without "Def").</summary>
        Private Shared Function FindNode(ByVal strPath As String) As Object
            ' "Address_Abbr/Name" splits into the root "Address_Abbr" and the member "Name".
            Dim aryPath() As String = strPath.Split("/"c)
            ' Type.GetField with only a name finds public fields, static included, which is why
            ' the Def* fields are Public Shared.
            Dim objField As Reflection.FieldInfo = GetType(Validater).GetField("Def" & aryPath(0))
            If objField Is Nothing Then
                Return Nothing
            End If
            ' The Def* fields are static, so no instance is passed.
            Dim objNode As Object = objField.GetValue(Nothing)
            For i As Integer = 1 To aryPath.Length - 1
                ' Each later segment must be a public property of the current node; a public field
                ' there ends the lookup with Nothing.
                Dim objProperty As Reflection.PropertyInfo = objNode.GetType().GetProperty(aryPath(i))
                If objProperty Is Nothing Then
                    Return Nothing
                End If
                ' The live object in the shared tree is returned, so Init changes the limits that
                ' every later Execute sees.
                objNode = objProperty.GetValue(objNode, Nothing)
            Next
            Return objNode
        End Function

        ''' <summary>
        ''' Checks one device data object against the define tree of its kind. The other
        ''' arguments the callers pass (the device's options for the object) do not change the
        ''' limits. Returns False when an item breaks its limits.
        ''' </summary>
        Public Shared Function Execute(ByVal objData As Object, Optional ByVal objOption As Object = Nothing) As Boolean
            ' The result is cleared before the Nothing check, so a Nothing argument returns True
            ' with an empty result.
            ErrorLists.Clear()
            ErrorStatus = Fixed.ERR_STATUS.None
            ErrorFormatPatternValue = ""
            ErrorArrayPoint = -1
            If objData Is Nothing Then
                Return True
            End If
            Dim objRoot As Object = Nothing
            ' The root is chosen by the simple class name only, so data classes of that name in
            ' any namespace share one define tree.
            Dim strItemEnum As String = GetRoot(objData.GetType().Name, objRoot)
            If objRoot Is Nothing Then
                ' Execute(parent setting, item): the item is what is checked (CTrack: auth setting, track setting)
                If objOption IsNot Nothing AndAlso Not objOption.GetType().IsValueType Then Return Execute(objOption)
                Return True
            End If
            ' Checking starts at the root with an empty path and no array position.
            CheckNode(objRoot, objData, "", -1, strItemEnum)
            If ErrorLists.Count = 0 Then
                Return True
            End If
            ' Only the first error feeds the shared fields; later ones are seen only in
            ' ErrorLists.
            Dim objFirst As ErrorListItem = CType(ErrorLists(0), ErrorListItem)
            ErrorStatus = objFirst.ErrorStatus
            ErrorFormatPatternValue = objFirst.ErrorFormatPatternValue
            ErrorArrayPoint = objFirst.ErrorArrayPoint
            ' An empty enum name matches no case in SetErrorItem, so no ErrorItem_* field changes.
            SetErrorItem(strItemEnum, objFirst.ErrorItem)
            Return False
        End Function

        ''' <summary>Same check as Execute, for the callers that check a whole setting at once.</summary>
        Public Shared Function Executes(ByVal objData As Object, Optional ByVal objOption As Object = Nothing) As Boolean
            ' Delegates to Execute with the same arguments, so both share one result.
            Return Execute(objData, objOption)
        End Function

        ''' <summary>The define tree and the Fixed enum of a data object's kind (by its class name).</summary>
        Private Shared Function GetRoot(ByVal strTypeName As String, ByRef objRoot As Object) As String
            ' Two class names can map to one tree, e.g. CTrackInfo and CTrackSetting. An empty
            ' return means the kind has no Fixed enum: errors are still listed, but with ErrorItem
            ' 0.
            Select Case strTypeName
                Case "CAbbr"
                    objRoot = DefAddress_Abbr
                    Return "ABBR"
                Case "CGroupAbbr"
                    objRoot = DefAddress_GroupAbbr
                    Return "GROUP_ABBR"
                Case "CProgramKey"
                    objRoot = DefAddress_ProgramKey
                    Return "PROGRAM_KEY"
                Case "CProgramPageName"
                    objRoot = DefAddress_PageName
                    Return ""
                Case "CTrackInfo", "CTrackSetting"
                    objRoot = DefAuth_TrackSetting
                    Return "TRACK_SETTING"
                Case "CUserInfo", "CAuthUserSetting"
                    objRoot = DefAuth_AuthUserSetting
                    Return "AUTH_USER_SETTING"
                Case "CAuthenticationServerInfo"
                    objRoot = DefAuth_AuthSettingServerInfo
                    Return "AUTH_SETTING_AUTHENTICATION_SERVER_INFO"
                Case "CServerGroupInfo"
                    objRoot = DefAuth_ServerSettingGroupInfo
                    Return "AUTH_SETTING_SERVER_GROUP_INFO"
                Case "CSimpleServerGroupInfo"
                    objRoot = DefAuth_SimpleServerGroupInfo
                    Return "AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO"
                Case "CIccServerGroupInfo"
                    objRoot = DefAuth_IccServerGroupInfo
                    Return "AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO"
                Case "CSimpleServerGroupServerInfo"
                    objRoot = DefAuth_SimpleServerGroupServerInfo
                    Return ""
                Case "CIccServerGroupServerInfo"
                    objRoot = DefAuth_IccServerGroupServerInfo
                    Return ""
                Case "CScan"
                    objRoot = DefDevicePermanentSetting_Scan
                    Return ""
                Case "CTcpipGeneral"
                    objRoot = DefDeviceInfoDetail_TcpipGeneral
                    Return "TCPIP_GENERAL_IPSEC"
                Case "CMailReceiveSmtp"
                    objRoot = DefDeviceInfoDetail_MailReceiveSmtp
                    Return "MAIL_RECEIVE_SMTP"
                Case "CFax"
                    objRoot = DefDevicePermanentSetting_Fax
                    Return "FAX"
            End Select
            ' Nothing here tells Execute to try the option object instead.
            objRoot = Nothing
            Return ""
        End Function

        ''' <summary>
        ''' Stores the first error's item in the field for its enum name.
        ''' "AUTH_SETTING_SERVER_GROUP_INFO" goes to the field named with AUTHENTICATION; names with
        ''' no case are ignored.
        ''' </summary>
        Private Shared Sub SetErrorItem(ByVal strItemEnum As String, ByVal objItem As Object)
            Select Case strItemEnum
                Case "ABBR" : ErrorItem_ABBR = CType(objItem, Fixed.ABBR)
                Case "GROUP_ABBR" : ErrorItem_GROUP_ABBR = CType(objItem, Fixed.GROUP_ABBR)
                Case "PROGRAM_KEY" : ErrorItem_PROGRAM_KEY = CType(objItem, Fixed.PROGRAM_KEY)
                Case "TRACK_SETTING" : ErrorItem_TRACK_SETTING = CType(objItem, Fixed.TRACK_SETTING)
                Case "AUTH_USER_SETTING" : ErrorItem_AUTH_USER_SETTING = CType(objItem, Fixed.AUTH_USER_SETTING)
                Case "AUTH_SETTING_AUTHENTICATION_SERVER_INFO" : ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = CType(objItem, Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO)
                Case "TCPIP_GENERAL_IPSEC" : ErrorItem_TCPIP_GENERAL_IPSEC = CType(objItem, Fixed.TCPIP_GENERAL_IPSEC)
                Case "MAIL_RECEIVE_SMTP" : ErrorItem_MAIL_RECEIVE_SMTP = CType(objItem, Fixed.MAIL_RECEIVE_SMTP)
                Case "FAX" : ErrorItem_FAX = CType(objItem, Fixed.FAX)
                Case "AUTH_SETTING_SERVER_GROUP_INFO" : ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO = CType(objItem, Fixed.AUTH_SETTING_SERVER_GROUP_INFO)
                Case "AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO" : ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO = CType(objItem, Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO)
                Case "AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO" : ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO = CType(objItem, Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO)
            End Select
        End Sub

        ''' <summary>Checks each member of the define node against the data member of the same name.</summary>
        Private Shared Sub CheckNode(ByVal objDefine As Object, ByVal objData As Object, ByVal strPath As String, ByVal intArrayPoint As Integer, ByVal strItemEnum As String)
            ' Every public property of the define node is visited, including ArraySize; this
            ' visiting order sets the order of ErrorLists.
            For Each objDefineProperty As Reflection.PropertyInfo In objDefine.GetType().GetProperties()
                Dim objChildDefine As Object = objDefineProperty.GetValue(objDefine, Nothing)
                ' Paths join member names with "_": item Name at the root gives "Name", and a
                ' child Y of node member ActiveDirectoryInfo gives "ActiveDirectoryInfo_Y".
                ' GetItemValue looks this text up as a Fixed member name.
                Dim strChildPath As String = If(strPath = "", objDefineProperty.Name, strPath & "_" & objDefineProperty.Name)
                ' A define member set to Nothing is skipped. So is a member that the server type
                ' or send mode of the current data object excludes.
                If objChildDefine Is Nothing OrElse Not ServerTypeHolds(objData, objDefineProperty.Name) OrElse Not SendModeHolds(objData, objDefineProperty.Name) Then
                    Continue For
                End If
                ' When the data object is itself a collection, its ArraySize item checks the
                ' element count. The count is also passed as the array position, so 12 elements
                ' against Max "10" report MaxValue with ErrorArrayPoint 12.
                If objDefineProperty.Name = "ArraySize" AndAlso TypeOf objData Is ICollection AndAlso TypeOf objChildDefine Is CDefineItem Then
                    CheckItem(CType(objChildDefine, CDefineItem), CType(objData, ICollection).Count.ToString(), strChildPath, CType(objData, ICollection).Count, strItemEnum, True)
                    Continue For
                End If
                ' the data object's member of that name: a public field, or a property (one with a body of its own)
                Dim objDataField As Reflection.FieldInfo = objData.GetType().GetField(objDefineProperty.Name)
                ' A public field wins over a property of the same name. A define member with no
                ' data member, or only an indexed property, is not checked.
                Dim objDataProperty As Reflection.PropertyInfo = If(objDataField Is Nothing, objData.GetType().GetProperty(objDefineProperty.Name), Nothing)
                If objDataField Is Nothing AndAlso (objDataProperty Is Nothing OrElse objDataProperty.GetIndexParameters().Length > 0) Then
                    Continue For
                End If
                Dim objValue As Object = If(objDataField IsNot Nothing, objDataField.GetValue(objData), objDataProperty.GetValue(objData, Nothing))
                If TypeOf objChildDefine Is CDefineItem Then
                    ' Only Nothing (checked as ""), strings, primitives and enums, which convert
                    ' to their member name, are checked against an item; Decimal, Date or object
                    ' values under an item are passed over.
                    If objValue Is Nothing OrElse TypeOf objValue Is String OrElse objValue.GetType().IsPrimitive OrElse objValue.GetType().IsEnum Then
                        CheckItem(CType(objChildDefine, CDefineItem), If(objValue Is Nothing, "", Convert.ToString(objValue)), strChildPath, intArrayPoint, strItemEnum, False)
                    End If
                ElseIf objValue IsNot Nothing AndAlso Not TypeOf objValue Is String Then
                    If TypeOf objValue Is IEnumerable Then
                        Dim objArraySize As Reflection.PropertyInfo = objChildDefine.GetType().GetProperty("ArraySize")
                        ' The count is checked before the elements, under path
                        ' "<member>_ArraySize". An ArraySize property left Nothing makes CheckItem
                        ' return at once.
                        If objArraySize IsNot Nothing AndAlso TypeOf objValue Is ICollection Then
                            CheckItem(CType(objArraySize.GetValue(objChildDefine, Nothing), CDefineItem), CType(objValue, ICollection).Count.ToString(), strChildPath & "_ArraySize", CType(objValue, ICollection).Count, strItemEnum, True)
                        End If
                        ' The index also advances past Nothing elements, so an error's position
                        ' equals the element's index in the list.
                        Dim intIndex As Integer = 0
                        For Each objElement As Object In CType(objValue, IEnumerable)
                            If objElement IsNot Nothing Then
                                CheckNode(objChildDefine, objElement, strChildPath, intIndex, strItemEnum)
                            End If
                            intIndex += 1
                        Next
                    Else
                        ' A single sub-object keeps the enclosing array position, so an error
                        ' inside an element's sub-object still reports that element's index.
                        CheckNode(objChildDefine, objValue, strChildPath, intArrayPoint, strItemEnum)
                    End If
                End If
            Next
        End Sub

        ''' <summary>A server entry's settings of another kind than its ServerType are not checked (as 004's AuthenticationServerInfo.Valid).</summary>
        Private Shared Function ServerTypeHolds(ByVal objData As Object, ByVal strMember As String) As Boolean
            ' Only server-entry data is filtered; for all other data every member is checked.
            Dim objServer As DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo = TryCast(objData, DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            If objServer Is Nothing Then
                Return True
            End If
            Select Case strMember
                ' For example, ServerType "Ntlmv2" checks NtlmInfo but not ActiveDirectoryInfo or
                ' LdapServerInfo. An unlisted ServerType checks none of the three.
                Case "ActiveDirectoryInfo" : Return objServer.ServerType = "ActiveDirectory"
                Case "NtlmInfo" : Return objServer.ServerType = "Ntlm" OrElse objServer.ServerType = "Ntlmv2"
                Case "LdapServerInfo" : Return objServer.ServerType = "Ldap"
            End Select
            Return True
        End Function

        ''' <summary>A destination's speed-dial number is checked only when it sends to a speed dial, its group number only when it sends to a group (as 004's ProgramKey.Valid).</summary>
        Private Shared Function SendModeHolds(ByVal objData As Object, ByVal strMember As String) As Boolean
            Dim objAddressInfo As DataObjectV751.Device.Address.Parameter.CAddressInfo = TryCast(objData, DataObjectV751.Device.Address.Parameter.CAddressInfo)
            If objAddressInfo Is Nothing Then
                Return True
            End If
            Select Case strMember
                ' A SendMode other than "Abbr" or "GroupAbbr" leaves both numbers unchecked.
                Case "AbbrNo" : Return objAddressInfo.SendMode = "Abbr"
                Case "GroupAbbrNo" : Return objAddressInfo.SendMode = "GroupAbbr"
            End Select
            Return True
        End Function

        ''' <summary>
        ''' The rules of one item, in order: necessary, length, numeric range, enumeration, format.
        ''' An empty value that is not necessary passes. A count (blnCount) is only range-checked.
        ''' </summary>
        Private Shared Sub CheckItem(ByVal objDefineItem As CDefineItem, ByVal strValue As String, ByVal strPath As String, _
                                     ByVal intArrayPoint As Integer, ByVal strItemEnum As String, ByVal blnCount As Boolean)
            ' ItemCheck False, set by the define file, switches off every rule of the item.
            If objDefineItem Is Nothing OrElse Not objDefineItem.ItemCheck Then
                Return
            End If
            Dim enmStatus As Fixed.ERR_STATUS = Fixed.ERR_STATUS.None
            Dim dblValue As Double
            ' The ElseIf chain reports only the first broken rule. An empty value that is not
            ' necessary stops here and passes every later rule.
            If Not blnCount AndAlso strValue = "" Then
                If objDefineItem.Necessary Then
                    enmStatus = Fixed.ERR_STATUS.Necessary
                End If
            ElseIf Not blnCount AndAlso objDefineItem.MinLength <> "" AndAlso strValue.Length < CInt(objDefineItem.MinLength) Then
                enmStatus = Fixed.ERR_STATUS.MinLength
            ElseIf Not blnCount AndAlso objDefineItem.MaxLength <> "" AndAlso strValue.Length > CInt(objDefineItem.MaxLength) Then
                enmStatus = Fixed.ERR_STATUS.MaxLength
            ElseIf (objDefineItem.Min <> "" OrElse objDefineItem.Max <> "") AndAlso Not Double.TryParse(strValue, dblValue) Then
                enmStatus = Fixed.ERR_STATUS.Numeric
            ElseIf objDefineItem.Min <> "" AndAlso dblValue < CDbl(objDefineItem.Min) Then
                enmStatus = Fixed.ERR_STATUS.MinValue
            ElseIf objDefineItem.Max <> "" AndAlso dblValue > CDbl(objDefineItem.Max) Then
                enmStatus = Fixed.ERR_STATUS.MaxValue
            ElseIf Not blnCount AndAlso objDefineItem.EnumValue.Count > 0 AndAlso Not ContainsIgnoreCase(objDefineItem.EnumValue, strValue) Then
                enmStatus = Fixed.ERR_STATUS.EnumValue
            ElseIf Not blnCount AndAlso objDefineItem.FormatPattern.Count > 0 AndAlso Not MatchesAny(objDefineItem.FormatPattern, strValue) Then
                enmStatus = Fixed.ERR_STATUS.FormatPattern
            End If
            If enmStatus = Fixed.ERR_STATUS.None Then
                Return
            End If
            ' One item produces at most one error entry; the item's path becomes its Fixed enum
            ' member.
            Dim objError As New ErrorListItem
            objError.ErrorStatus = enmStatus
            objError.ErrorArrayPoint = intArrayPoint
            objError.ErrorItem = GetItemValue(strItemEnum, strPath)
            ErrorLists.Add(objError)
        End Sub

        ''' <summary>The Fixed member named as the item's path ("None" when the enum has no such member).</summary>
        Private Shared Function GetItemValue(ByVal strItemEnum As String, ByVal strPath As String) As Object
            ' A kind without an enum, or an enum name that Fixed does not nest, yields a boxed
            ' Integer 0.
            Dim objEnumType As Type = If(strItemEnum = "", Nothing, GetType(Fixed).GetNestedType(strItemEnum))
            If objEnumType Is Nothing Then
                Return 0
            End If
            ' Enum.IsDefined compares names with case, so the path must spell the member exactly.
            ' An unmatched path gives the member whose value is 0.
            If [Enum].IsDefined(objEnumType, strPath) Then
                Return [Enum].Parse(objEnumType, strPath)
            End If
            Return [Enum].ToObject(objEnumType, 0)
        End Function

        Private Shared Function ContainsIgnoreCase(ByVal aryValues As ArrayList, ByVal strValue As String) As Boolean
            For Each objValue As Object In aryValues
                ' Values from the define file and the data are compared ordinally, ignoring case.
                If String.Equals(Convert.ToString(objValue), strValue, StringComparison.OrdinalIgnoreCase) Then
                    Return True
                End If
            Next
            Return False
        End Function

        Private Shared Function MatchesAny(ByVal aryPatterns As ArrayList, ByVal strValue As String) As Boolean
            For Each objPattern As Object In aryPatterns
                ' Each pattern is wrapped in ^(?:...)$, so "[0-9]{3}" accepts "123" but not
                ' "1234", and an alternation such as "a|b" stays inside the group. A pattern that
                ' is not a valid regular expression throws an ArgumentException.
                If System.Text.RegularExpressions.Regex.IsMatch(strValue, "^(?:" & Convert.ToString(objPattern) & ")$") Then
                    Return True
                End If
            Next
            Return False
        End Function

    End Class
End Namespace
