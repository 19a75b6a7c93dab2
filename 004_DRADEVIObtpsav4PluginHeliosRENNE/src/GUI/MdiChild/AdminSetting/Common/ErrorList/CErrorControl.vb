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
        ''' The control type of an error, named from its category and its item (ErrorItem_&lt;CATEGORY&gt;,
        ''' whose parts are joined by "_", e.g. ServerList_Server_PortNo): the first control named
        ''' "ctl" + category (or its first word) + the item, its last part or its first part
        ''' (NTP / Enable gives ctlNtpEnable, FTP_CLIENT / PortNo gives ctlFtpPortNo); else "ctl" +
        ''' the item or one of its parts; else the first control whose name holds the category's
        ''' first word and the item's last part; else the first holding the category's first word.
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
            For Each strName As String In aryName
                If strName.IndexOf(strAreaFirst, StringComparison.OrdinalIgnoreCase) >= 0 Then
                    Return CType([Enum].Parse(GetType(CConst.TypeAdminSetting), strName), CConst.TypeAdminSetting)
                End If
            Next
            Return CType(0, CConst.TypeAdminSetting)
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
