' Keeps an admin-setting screen's list view, the settings behind its rows and the screen's own
' controls in step. The screen first calls InitControl and InitListView, then fills the list
' between BeginUpdateListView and EndUpdateListView with one CreateViewSubItem per setting. This
' builds three parallel sequences in row order: the list items, myTypes and myOriginalValues. Each
' lookup (editor control, shown text, compared value) first asks the screen's process class
' through InvokeProcess, and falls back to the control named as the setting only when there is no
' such class or method. DataChengedProcess and ReviewSubItem then measure edits against the values
' snapshotted when the rows were built.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common

Namespace GUI.MdiChild.AdminSetting.Common
    ''' <summary>
    ''' Drives an admin-setting screen: its list shows one row per setting (title and current
    ''' value), selecting a row shows that setting's user control (the screen's control named as
    ''' its CConst.TypeAdminSetting), and a change in a control is written into the device data
    ''' (the screen's GUIToObject), shown in its row, and rolled up into the function tree. A row
    ''' whose value differs from the loaded one is shown in bold; the screen then reviews as edited.
    ''' </summary>
    Partial Public Class CControl

        ''' <summary>
        ''' The screen: InvokeProcess uses its class name to pick the process class, and its
        ''' controls are searched by setting name.
        ''' </summary>
        Private myForm As System.Windows.Forms.Form
        Private myOriginalDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting
        Private myListView As ListView
        Private myParameterInfo As CParameterInfo
        Private myLineIndex As Integer
        Private myNodeType As CIT6Ph233PluginTypes.FunctionTreeNodeType
        ''' <summary>
        ''' The setting type of each row, index for index with the list items.
        ''' </summary>
        Private myTypes As New List(Of CConst.TypeAdminSetting)
        ''' <summary>
        ''' Each row's compared value (GetValueText) as it was when the row was built.
        ''' </summary>
        Private myOriginalValues As New List(Of String)

        Public Sub New(ByVal objForm As System.Windows.Forms.Form, ByVal objOriginalDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting, _
                       ByVal objListView As ListView, ByVal objParameterInfo As CParameterInfo, ByVal intLineIndex As Integer)
            myForm = objForm
            myOriginalDeviceAdminSetting = objOriginalDeviceAdminSetting
            myListView = objListView
            myParameterInfo = objParameterInfo
            myLineIndex = intLineIndex
        End Sub

        ''' <summary>Remembers the screen's tree node; the screen's process class (if any) sets up its editors, which start hidden.</summary>
        Public Sub InitControl(ByVal enmNodeType As CIT6Ph233PluginTypes.FunctionTreeNodeType, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV751.CDevice)
            myNodeType = enmNodeType
            myParameterInfo = objParameterInfo
            ' When the screen has a process class, InvokeProcess keeps objDevice in
            ' myProcessDevice. Later calls that pass Nothing for the device still hand this device
            ' to the process methods.
            InvokeProcess("InitControl", Nothing, CType(0, CConst.TypeAdminSetting), objDevice, Nothing)
        End Sub

        ''' <summary>Two columns, setting and value, intTitleWidth characters wide for the title.</summary>
        Public Sub InitListView(ByVal intTitleWidth As Integer, ByVal blnMultiSelect As Boolean)
            Library.CFormUtility.SetListViewStyle(myListView, Nothing, Nothing, blnMultiSelect)
            myListView.Columns.Clear()
            ' The title column is intTitleWidth * 10 pixels wide, so 20 gives 200; the value
            ' column is fixed at 400.
            myListView.Columns.Add(Library.CResource.GetResource("ListColumn_SettingItem", "", "Item"), intTitleWidth * 10)
            myListView.Columns.Add(Library.CResource.GetResource("ListColumn_SettingValue", "", "Value"), 400)
        End Sub

        Public Sub BeginUpdateListView()
            myListView.BeginUpdate()
            myListView.Items.Clear()
            ' These are cleared together with the items, so that row i, myTypes(i) and
            ' myOriginalValues(i) keep describing the same setting.
            myTypes.Clear()
            myOriginalValues.Clear()
        End Sub

        Public Sub EndUpdateListView()
            myListView.EndUpdate()
            ' On an empty list nothing gets selected.
            If myListView.Items.Count > 0 Then
                myListView.Items(0).Selected = True
            End If
        End Sub

        ''' <summary>Adds the setting's row and appends its type to the screen's type list (same order).</summary>
        Public Sub CreateViewSubItem(ByVal strResource As String, ByVal enmType As CConst.TypeAdminSetting, ByRef aryTypeList() As CConst.TypeAdminSetting)
            Dim objItem As New ListViewItem(Library.CResource.GetResource(strResource, "", ""))
            objItem.SubItems.Add(GetDisplayText(enmType))
            myListView.Items.Add(objItem)
            myTypes.Add(enmType)
            ' DataChengedProcess and ReviewSubItem compare against this snapshot, so a row counts
            ' as edited relative to the value it had when the list was filled.
            myOriginalValues.Add(GetValueText(enmType))
            ' Grows the caller's array by one on each call. Nothing becomes a one-element array; a
            ' two-element array is re-dimensioned to upper bound 2, so the new type lands at index
            ' 2.
            If aryTypeList Is Nothing Then
                ReDim aryTypeList(0)
            Else
                ReDim Preserve aryTypeList(aryTypeList.Length)
            End If
            aryTypeList(aryTypeList.Length - 1) = enmType
        End Sub

        Public Sub VisibleTargetPanel(ByVal enmType As CConst.TypeAdminSetting)
            ' When the process class handles it, its VisibleTargetPanel alone decides what is
            ' shown. Otherwise the named control is made visible; this method never hides
            ' anything.
            If InvokeProcess("VisibleTargetPanel", Nothing, enmType, Nothing, Nothing) Then Return
            Dim objControl As Control = GetControl(enmType)
            If objControl IsNot Nothing Then
                objControl.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' A setting changed: the screen writes its controls into the device data, the row shows
        ''' the new value (bold when it differs from the loaded one) and the tree is updated.
        ''' </summary>
        Public Sub DataChengedProcess(ByVal enmType As CConst.TypeAdminSetting, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV751.CDevice)
            ' The form is held as Object, so the fallback GUIToObject is a late-bound call; a
            ' screen form without that method fails at run time here.
            Dim objForm As Object = myForm
            ' The process class's GUIToObject comes first. Only a screen without one, or whose
            ' class lacks the method, writes through the form itself.
            If Not InvokeProcess("GUIToObject", objDevice.DeviceData.DeviceAdminSetting, enmType, objDevice, Nothing) Then
                objForm.GUIToObject(objDevice.DeviceData.DeviceAdminSetting)
            End If
            ' IndexOf finds the right row because rows and myTypes were added in the same order. A
            ' type with no row on this screen skips the redraw but still updates the data and the
            ' tree.
            Dim intIndex As Integer = myTypes.IndexOf(enmType)
            If intIndex >= 0 Then
                Dim objItem As ListViewItem = myListView.Items(intIndex)
                objItem.SubItems(1).Text = GetDisplayText(enmType)
                ' The compared value, not the shown text, is checked against the row's snapshot,
                ' so a change that is later undone returns the row to regular weight.
                Dim blnEdited As Boolean = Not GetValueText(enmType).Equals(myOriginalValues(intIndex))
                objItem.Font = New System.Drawing.Font(myListView.Font, If(blnEdited, System.Drawing.FontStyle.Bold, System.Drawing.FontStyle.Regular))
            End If
            objParameterInfo.UpdateTree(objDevice)
        End Sub

        ''' <summary>ENone when a setting of the screen differs from the loaded value, else EEditContent.</summary>
        Public Function ReviewSubItem(ByVal intLineIndex As Integer) As CEnumDefine.EEditFlag
            ' Stops at the first row whose value differs from its snapshot; a screen with no rows
            ' returns EEditContent.
            For intIndex As Integer = 0 To myTypes.Count - 1
                If Not GetValueText(myTypes(intIndex)).Equals(myOriginalValues(intIndex)) Then
                    Return CEnumDefine.EEditFlag.ENone
                End If
            Next
            Return CEnumDefine.EEditFlag.EEditContent
        End Function

        Private Function GetControl(ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim objResult As Object = Nothing
            ' A process class that returns Nothing for the type still falls through to the lookup
            ' by name.
            If InvokeProcess("GetControl", Nothing, enmType, Nothing, objResult) AndAlso objResult IsNot Nothing Then Return CType(objResult, Control)
            ' Searches all nested controls for one named exactly as the enum member (for example
            ' ctlSleepMode) and takes the first match.
            Dim aryFound() As Control = myForm.Controls.Find(enmType.ToString(), True)
            If aryFound.Length = 0 Then
                Return Nothing
            End If
            Return aryFound(0)
        End Function

        ''' <summary>The control's GetText (its value as shown in the list).</summary>
        Private Function GetDisplayText(ByVal enmType As CConst.TypeAdminSetting) As String
            Dim objResult As Object = Nothing
            ' The process method used for the shown text is GetDisplayValue, whereas GetValueText
            ' asks GetDisplayData.
            If InvokeProcess("GetDisplayValue", Nothing, enmType, Nothing, objResult) Then Return Convert.ToString(objResult)
            Dim objControl As Object = GetControl(enmType)
            If objControl Is Nothing Then
                Return ""
            End If
            ' This is a late-bound call, so the found control must expose GetText or the call
            ' fails at run time. A missing control yields an empty text.
            Return Convert.ToString(objControl.GetText())
        End Function

        ''' <summary>The control's GetValue (its value as compared).</summary>
        Private Function GetValueText(ByVal enmType As CConst.TypeAdminSetting) As String
            Dim objResult As Object = Nothing
            If InvokeProcess("GetDisplayData", Nothing, enmType, Nothing, objResult) Then Return Convert.ToString(objResult)
            Dim objControl As Object = GetControl(enmType)
            If objControl Is Nothing Then
                Return ""
            End If
            ' This is also late-bound, on GetValue. When the control is missing, both the snapshot
            ' and the current value are empty, so such a row never shows as edited.
            Return Convert.ToString(objControl.GetValue())
        End Function

        ''' <summary>
        ''' The tree node of the screen holding the control. intItemIndex (the position in a list
        ''' control) does not change the screen.
        ''' </summary>
        Public Shared Function GetTreeType(ByVal enmAdminType As CConst.TypeAdminSetting, ByVal intItemIndex As Integer) As CIT6Ph233PluginTypes.FunctionTreeNodeType
            ' Groups each control type under the tree node of its screen. For example,
            ' ctlPausetime maps to AdminFaxRootType but ctlPausetime2nd maps to
            ' AdminFaxMultiLine2Type.
            Select Case enmAdminType
                Case CConst.TypeAdminSetting.ctlAdminSendAuthPassword, CConst.TypeAdminSetting.ctlInputTwiceRegistration, CConst.TypeAdminSetting.ctlInputTwiceSend
                    Return CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxSendAuthType
                Case CConst.TypeAdminSetting.ctlAnsweringDevice, CConst.TypeAdminSetting.ctlAutoCircuitChange, CConst.TypeAdminSetting.ctlDialType, CConst.TypeAdminSetting.ctlExternalPhoneSeparation, CConst.TypeAdminSetting.ctlFaxID, CConst.TypeAdminSetting.ctlFaxIdName, CConst.TypeAdminSetting.ctlFaxIdNameList, CConst.TypeAdminSetting.ctlFaxSendCircuitSetting, CConst.TypeAdminSetting.ctlIntervalOfRedial, CConst.TypeAdminSetting.ctlManualReceptionV34, CConst.TypeAdminSetting.ctlNumberOfReceive, CConst.TypeAdminSetting.ctlNumberOfRedial, CConst.TypeAdminSetting.ctlPausetime, CConst.TypeAdminSetting.ctlPrintReceiversName, CConst.TypeAdminSetting.ctlReceivePrintPermission, CConst.TypeAdminSetting.ctlReceiveType, CConst.TypeAdminSetting.ctlRingPattern, CConst.TypeAdminSetting.ctlRtiInfo, CConst.TypeAdminSetting.ctlSenderInfoApportion, CConst.TypeAdminSetting.ctlSoundEnable, CConst.TypeAdminSetting.ctlSoundVolume, CConst.TypeAdminSetting.ctlSoundVolumeSR, CConst.TypeAdminSetting.ctlTTIFontHeight, CConst.TypeAdminSetting.ctlTimeOfReceive, CConst.TypeAdminSetting.ctlTtiInfo, CConst.TypeAdminSetting.ctlVoIPSetting
                    Return CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                Case CConst.TypeAdminSetting.ctlDeepSleep, CConst.TypeAdminSetting.ctlElectrostaticSensor, CConst.TypeAdminSetting.ctlFaxPowerSave, CConst.TypeAdminSetting.ctlFaxScanPowerSave, CConst.TypeAdminSetting.ctlLowPowerValue, CConst.TypeAdminSetting.ctlManualStapleSetting, CConst.TypeAdminSetting.ctlPowerOff, CConst.TypeAdminSetting.ctlSavePowerKey, CConst.TypeAdminSetting.ctlSleepMode
                    Return CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                Case CConst.TypeAdminSetting.ctlDialType2nd, CConst.TypeAdminSetting.ctlFaxIDMulti2, CConst.TypeAdminSetting.ctlFaxIdName2, CConst.TypeAdminSetting.ctlLine2Setting, CConst.TypeAdminSetting.ctlNumberOfReceive2nd, CConst.TypeAdminSetting.ctlPausetime2nd, CConst.TypeAdminSetting.ctlRingPattern2nd, CConst.TypeAdminSetting.ctlSoundEnable2nd, CConst.TypeAdminSetting.ctlTimeOfReceive2nd
                    Return CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxMultiLine2Type
                Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting, CConst.TypeAdminSetting.ctlMailSendAuthSetting, CConst.TypeAdminSetting.ctlMailSendBinaryDivision, CConst.TypeAdminSetting.ctlMailSendCN, CConst.TypeAdminSetting.ctlMailSendChain, CConst.TypeAdminSetting.ctlMailSendCheckCertificate, CConst.TypeAdminSetting.ctlMailSendEnable, CConst.TypeAdminSetting.ctlMailSendExpirationDate, CConst.TypeAdminSetting.ctlMailSendFrom, CConst.TypeAdminSetting.ctlMailSendKeyDirections, CConst.TypeAdminSetting.ctlMailSendLapseConfirmation, CConst.TypeAdminSetting.ctlMailSendPortNo, CConst.TypeAdminSetting.ctlMailSendScanSending, CConst.TypeAdminSetting.ctlMailSendServerAddress, CConst.TypeAdminSetting.ctlMailSendServerLimit, CConst.TypeAdminSetting.ctlMailSendSslTslPortNo, CConst.TypeAdminSetting.ctlMailSendStatusNotify, CConst.TypeAdminSetting.ctlMailSendTimeOut, CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify, CConst.TypeAdminSetting.ctlMailSendUserEncryption, CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                    Return CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                ' Every named member of CConst.TypeAdminSetting is listed above, so only a value
                ' outside the enum's members reaches this branch.
                Case Else
                    Return CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminRootType
            End Select
        End Function

    End Class
End Namespace
