Namespace GUI.MdiChild.AdminSetting.Common.ErrorList
    ''' <summary>
    ''' Turns the validator's results for the admin settings into the parameter info's admin error
    ''' list, one CErrorItem per failed item, named as the screen control (CConst.TypeAdminSetting)
    ''' that edits it.
    ''' </summary>
    Public Class CErrorControl

        ''' <summary>
        ''' aryErrorCategoryList holds one list of Define.ErrorListItem per failed check (as
        ''' Utility.CAdmin.Validator collects them). Each item is added to the admin error list with
        ''' its message resource (CValidateError.ToResource), the pattern value as detail, and its
        ''' array position as item index.
        ''' </summary>
        Public Shared Sub setErrorItems(ByVal objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                        ByVal aryErrorCategoryList As ArrayList, _
                                        ByRef objParameterInfo As CParameterInfo)
            If aryErrorCategoryList Is Nothing Then Return
            For Each objCategory As Object In aryErrorCategoryList
                Dim aryItems As IEnumerable = TryCast(objCategory, IEnumerable)
                If aryItems Is Nothing Then Continue For
                For Each objEntry As Object In aryItems
                    Dim objErrorListItem As Define.ErrorListItem = TryCast(objEntry, Define.ErrorListItem)
                    If objErrorListItem Is Nothing Then Continue For
                    Dim strPattern As String = objErrorListItem.ErrorFormatPatternValue
                    Dim objItem As New CErrorItem
                    objItem.AdminType = ToAdminType(objErrorListItem)
                    objItem.ItemIndex = objErrorListItem.ErrorArrayPoint
                    objItem.ResourceCode = Utility.CValidateError.ToResource(objErrorListItem.ErrorStatus, strPattern)
                    objItem.DetailMessage = If(strPattern, "")
                    objParameterInfo.AdminErrorList.Add(objItem)
                Next
            Next
        End Sub

        ''' <summary>
        ''' The control type of an error: the editor of its definition item (the one the check failed on,
        ''' else the one its item path names; a list slot's editor by the error's slot); else named
        ''' from its category and its item (ErrorItem_&lt;CATEGORY&gt;,
        ''' whose parts are joined by "_", e.g. ServerList_Server_PortNo): the first control named
        ''' "ctl" + category (or its first word) + the item, its last part or its first part
        ''' (NTP / Enable gives ctlNtpEnable, FTP_CLIENT / PortNo gives ctlFtpPortNo); else "ctl" +
        ''' the item or one of its parts; else the first control whose name holds the category's
        ''' first word and the item's last part; else the first holding the category's first word and
        ''' ending with the item's last word; else the first holding the category's first word.
        ''' </summary>
        Private Shared Function ToAdminType(ByVal objErrorListItem As Define.ErrorListItem) As CConst.TypeAdminSetting
            Dim strCategory As String = objErrorListItem.ErrorCatecory.ToString()
            Dim strArea As String = ToPascal(strCategory)
            Dim strAreaFirst As String = ToPascal(strCategory.Split("_"c)(0))
            Dim strItem As String = ""
            Dim objProperty As Reflection.PropertyInfo = GetType(Define.ErrorListItem).GetProperty("ErrorItem_" & strCategory)
            If objProperty IsNot Nothing Then
                strItem = Convert.ToString(objProperty.GetValue(objErrorListItem, Nothing))
            End If
            Dim lstEditor As List(Of CConst.TypeAdminSetting) = FindEditor(If(objErrorListItem.DefineItem, FindDefineItem(strArea, strItem)))
            If lstEditor IsNot Nothing Then
                ' The slots of a list edited one editor each (ctlDNSServerSetting1..3, primary / secondary WINS) share one definition item: the error's slot picks the editor.
                Return lstEditor(If(objErrorListItem.ErrorArrayPoint > 0 AndAlso objErrorListItem.ErrorArrayPoint < lstEditor.Count, objErrorListItem.ErrorArrayPoint, 0))
            End If
            Dim lstPart As New List(Of String)
            For Each strPart As String In strItem.Split("_"c)
                If strPart <> "" AndAlso strPart <> "ArraySize" Then lstPart.Add(strPart)
            Next
            Dim strJoined As String = String.Join("", lstPart.ToArray())
            Dim strFirst As String = If(lstPart.Count > 0, lstPart(0), "")
            Dim strLast As String = If(lstPart.Count > 0, lstPart(lstPart.Count - 1), "")
            Dim aryCandidate() As String = {strArea & strJoined, strAreaFirst & strJoined, strJoined, _
                                            strArea & strLast, strAreaFirst & strLast, strFirst & strLast, _
                                            strArea & strFirst, strAreaFirst & strFirst, strFirst, strLast}
            For Each strCandidate As String In aryCandidate
                Dim enmFound As CConst.TypeAdminSetting
                If strCandidate <> "" AndAlso [Enum].TryParse("ctl" & strCandidate, True, enmFound) Then
                    Return enmFound
                End If
            Next
            Dim aryName() As String = [Enum].GetNames(GetType(CConst.TypeAdminSetting))
            For Each strName As String In aryName
                If strLast <> "" AndAlso strName.IndexOf(strAreaFirst, StringComparison.OrdinalIgnoreCase) >= 0 AndAlso _
                   strName.IndexOf(strLast, StringComparison.OrdinalIgnoreCase) >= 0 Then
                    Return CType([Enum].Parse(GetType(CConst.TypeAdminSetting), strName), CConst.TypeAdminSetting)
                End If
            Next
            ' REGAPPLIST / ApplicationRegistrationName gives ctlRegAppListName: the area and the item's last word.
            Dim strWord As String = Text.RegularExpressions.Regex.Match(strLast, "[A-Z][a-z0-9]*$").Value
            For Each strName As String In aryName
                If strName.IndexOf(strAreaFirst, StringComparison.OrdinalIgnoreCase) >= 0 AndAlso strName.EndsWith(strWord) Then
                    Return CType([Enum].Parse(GetType(CConst.TypeAdminSetting), strName), CConst.TypeAdminSetting)
                End If
            Next
            For Each strName As String In aryName
                If strName.IndexOf(strAreaFirst, StringComparison.OrdinalIgnoreCase) >= 0 Then
                    Return CType([Enum].Parse(GetType(CConst.TypeAdminSetting), strName), CConst.TypeAdminSetting)
                End If
            Next
            Return CType(0, CConst.TypeAdminSetting)
        End Function

        ''' <summary>Definition item -> the control types whose editors the process classes' GetDefineItem gives it, in the types' order (Nothing: none).</summary>
        Private Shared myEditors As New System.Runtime.CompilerServices.ConditionalWeakTable(Of Define.Objects.Defines.Parameter.CDefineItem, List(Of CConst.TypeAdminSetting))

        ''' <summary>
        ''' The control types that edit the definition item a failed check names: the process classes
        ''' (Common.Process) hand each editor its item through GetDefineItem, which is asked for every
        ''' control type once the item is unknown (the definitions are loaded anew by Validater.Init).
        ''' </summary>
        Private Shared Function FindEditor(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem) As List(Of CConst.TypeAdminSetting)
            If objDefineItem Is Nothing Then Return Nothing
            Dim objFound As List(Of CConst.TypeAdminSetting) = Nothing
            If myEditors.TryGetValue(objDefineItem, objFound) Then Return objFound
            Dim strNamespace As String = GetType(Process.CAdminSetting).Namespace
            For Each objType As Type In GetType(Process.CAdminSetting).Assembly.GetTypes()
                If objType.Namespace Is Nothing OrElse Not objType.Namespace.StartsWith(strNamespace) Then Continue For
                For Each objMethod As Reflection.MethodInfo In objType.GetMethods(Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                    Dim aryParameter() As Reflection.ParameterInfo = objMethod.GetParameters()
                    If objMethod.Name <> "GetDefineItem" OrElse aryParameter.Length = 0 OrElse aryParameter(0).ParameterType IsNot GetType(CConst.TypeAdminSetting) Then Continue For
                    Dim aryArgument(aryParameter.Length - 1) As Object
                    For intIndex As Integer = 1 To aryParameter.Length - 1
                        If aryParameter(intIndex).IsOptional Then aryArgument(intIndex) = aryParameter(intIndex).DefaultValue
                    Next
                    For Each enmType As CConst.TypeAdminSetting In [Enum].GetValues(GetType(CConst.TypeAdminSetting))
                        aryArgument(0) = enmType
                        Dim objItem As Define.Objects.Defines.Parameter.CDefineItem = Nothing
                        Try
                            objItem = TryCast(objMethod.Invoke(Nothing, aryArgument), Define.Objects.Defines.Parameter.CDefineItem)
                        Catch ex As Reflection.TargetInvocationException
                        End Try
                        If objItem Is Nothing Then Continue For
                        Dim lstType As List(Of CConst.TypeAdminSetting) = myEditors.GetValue(objItem, Function(k) New List(Of CConst.TypeAdminSetting))
                        If Not lstType.Contains(enmType) Then lstType.Add(enmType)
                    Next
                Next
            Next
            If Not myEditors.TryGetValue(objDefineItem, objFound) Then myEditors.Add(objDefineItem, Nothing)
            Return objFound
        End Function

        ''' <summary>
        ''' The definition item of a check that hands over none (a format check made after the item's
        ''' own check passed): the item's path (Dns_ServerList_Server_IpAddress) read from the
        ''' validator's definition holder of the area (TcpipGeneral: DefDeviceInfoDetail_TcpipGeneral).
        ''' </summary>
        Private Shared Function FindDefineItem(ByVal strArea As String, ByVal strItem As String) As Define.Objects.Defines.Parameter.CDefineItem
            For Each objField As Reflection.FieldInfo In GetType(Define.Validater).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
                If Not objField.Name.EndsWith("_" & strArea, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim objValue As Object = objField.GetValue(Nothing)
                For Each strPart As String In strItem.Split("_"c)
                    Dim objPart As Reflection.PropertyInfo = If(objValue Is Nothing, Nothing, objValue.GetType().GetProperty(strPart))
                    objValue = If(objPart Is Nothing OrElse objPart.GetIndexParameters().Length > 0, Nothing, objPart.GetValue(objValue, Nothing))
                Next
                Return TryCast(objValue, Define.Objects.Defines.Parameter.CDefineItem)
            Next
            Return Nothing
        End Function

        ''' <summary>TCP_SOCKET gives TcpSocket.</summary>
        Private Shared Function ToPascal(ByVal strName As String) As String
            Dim strResult As String = ""
            For Each strPart As String In strName.Split("_"c)
                If strPart.Length > 0 Then
                    strResult &= strPart.Substring(0, 1).ToUpper() & strPart.Substring(1).ToLower()
                End If
            Next
            Return strResult
        End Function

    End Class
End Namespace
