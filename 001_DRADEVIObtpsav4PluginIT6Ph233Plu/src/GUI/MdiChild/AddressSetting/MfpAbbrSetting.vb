Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports UtilAbbr = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CAbbr
Imports UtilGroupAbbr = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CGroupAbbr
Imports UtilProgramKey = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' The Speed Dial screen: lists the device's speed-dial entries (AbbrCollection, entry number n at
''' index n - 1) and changes them in place, as MfpGroupSetting does for groups. A free slot
''' (AT_NONE) takes a new entry through FSelectMode and FSingleEdit, a registered one (Already) is
''' edited in FSingleEdit; both become Edited (the flag Utility.CAbbr.DataCount counts), or take
''' back their flag when edited back to what DeviceDataB02 holds. Delete flags a registered entry
''' Delete and frees an unwritten one; its groups lose it and the program keys sending to it are
''' cleared. Change No moves an entry to a free number, with its groups and keys.
''' </summary>
Public Class MfpAbbrSetting
    Inherits AbstractMfpView

    Private myEntryCount As Integer
    Private myEmptyCount As Integer
    Private myAbbrCopyCollection As New CAbbrCollection
    Private myMessageBox As CMessageBox
    Private myItemUnit As String
    Private mySpltUnit As String = " / "
    ''' <summary>The collection index GetObject reads and writes.</summary>
    Private intObjectIndex As Integer

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo,
                   ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        InitializeComponent()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenu)
        CFormUtility.SetListViewStyle(lstDial, EditContextMenu, ctlIconList.Items, True)
        UtilAbbr.ResetListColumns(m_ParameterInfo.AbbrListColumn, lstDial)
        ' read after SetResourceContext: "3 / 100 entries"
        myItemUnit = " " & lblDialItemCount.Text
        AddHandler lstDial.MouseUp, Sub() SetButtonsEnabled()
        AddHandler lstDial.KeyUp, Sub() SetButtonsEnabled()
        AddHandler lstDial.DoubleClick, Sub() btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub MfpAbbrSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetDataCount()
        DispListView()
    End Sub

    Private Property GetObject() As CAbbr
        Get
            Return m_DeviceInfo.DeviceData.Address.AbbrCollection(intObjectIndex)
        End Get
        Set(ByVal Value As CAbbr)
            m_DeviceInfo.DeviceData.Address.AbbrCollection(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>The entry at the same index as the device last reported it (DeviceDataB02).</summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CAbbr
        Return m_DeviceInfo.DeviceDataB02.Address.AbbrCollection(intIndex)
    End Function

    ''' <summary>The entry of the intSelected-th selected row (also sets intObjectIndex).</summary>
    Private Function SelectedObject(ByVal intSelected As Integer) As CAbbr
        intObjectIndex = Convert.ToInt32(lstDial.SelectedItems(intSelected).Tag)
        Return GetObject
    End Function

    Private Function GetItemData(ByVal objAbbr As CAbbr, ByVal intItemNo As Integer) As String
        Select Case intItemNo
            Case UtilAbbr.SUBITEM_EDIT_MODE
                Return m_ParameterInfo.GetStatusMessage(objAbbr.EditFlag)
            Case UtilAbbr.SUBITEM_NUMBER
                Return objAbbr.DispAbbrNo
            Case UtilAbbr.SUBITEM_NAME
                Return objAbbr.Name
            Case UtilAbbr.SUBITEM_SEND_MODE
                Return m_ParameterInfo.GetSendModeNameSpeedDial(objAbbr.SendConfiguration.AddressInfo.SendMode)
            Case UtilAbbr.SUBITEM_ADDRESS
                Return m_ParameterInfo.GetAddressPhone(objAbbr.SendConfiguration.AddressInfo, Nothing, Nothing)
            Case UtilAbbr.SUBITEM_WELL_USE
                Return m_ParameterInfo.GetWellUse(objAbbr.WellUse.ToUpper() = "TRUE")
            Case UtilAbbr.SUBITEM_SEARCH_KEY
                Return If(objAbbr.IsEntry, m_ParameterInfo.GetSearchKey(objAbbr.SearchKey), "")
        End Select
        Return ""
    End Function

    ''' <summary>One row per slot; a row's Tag is its entry's collection index (number - 1).</summary>
    Public Sub DispListView()
        lstDial.BeginUpdate()
        lstDial.Items.Clear()
        lstDial.ListViewItemSorter = Nothing
        For Each objAbbr As CAbbr In m_DeviceInfo.DeviceData.Address.AbbrCollection
            Dim objItem As ListViewItem = lstDial.Items.Add("", UCtlIconListAddress.GetImageIndex(objAbbr))
            For intColumn As Integer = 1 To m_ParameterInfo.AbbrListColumn.Count - 1
                If m_ParameterInfo.AbbrListColumn(intColumn).ColumnVisible Then objItem.SubItems.Add("")
            Next
            objItem.Tag = Convert.ToInt32(objAbbr.AbbrNo) - 1
            DispListViewItem(objItem)
        Next
        lstDial.EndUpdate()
        GetDataCount()
        SetButtonsEnabled()
    End Sub

    Private Sub DispListViewItem(ByVal objItem As ListViewItem)
        intObjectIndex = Convert.ToInt32(objItem.Tag)
        Dim objAbbr As CAbbr = GetObject
        Dim intSubItem As Integer = 0
        objItem.ImageIndex = UCtlIconListAddress.GetImageIndex(objAbbr)
        objItem.SubItems(0).Text = GetItemData(objAbbr, 0)
        For intColumn As Integer = 1 To m_ParameterInfo.AbbrListColumn.Count - 1
            If m_ParameterInfo.AbbrListColumn(intColumn).ColumnVisible Then
                intSubItem += 1
                objItem.SubItems(intSubItem).Text = GetItemData(objAbbr, m_ParameterInfo.AbbrListColumn(intColumn).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>Redraws every row (after a change made from another screen).</summary>
    Public Sub ReDispListView()
        For Each objItem As ListViewItem In lstDial.Items
            DispListViewItem(objItem)
        Next
    End Sub

    Public Sub GetDataCount()
        Dim intErrorCount As Integer
        UtilAbbr.DataCount(m_DeviceInfo.DeviceData.Address.AbbrCollection, myEntryCount, myEmptyCount, intErrorCount)
        lblDialItemCount.Text = myEntryCount.ToString() & mySpltUnit & m_DeviceInfo.DeviceData.Address.AbbrCollection.Count.ToString() & myItemUnit
    End Sub

    ''' <summary>What the selection allows, on the buttons, the context menu and the window's Edit menu.</summary>
    Public Sub SetButtonsEnabled()
        Dim intCount As Integer = lstDial.SelectedItems.Count
        Dim intEntries As Integer = 0
        For intIndex As Integer = 0 To intCount - 1
            If SelectedObject(intIndex).IsEntry Then intEntries += 1
        Next
        Dim blnFree As Boolean = intCount = 1 AndAlso SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.AT_NONE
        SetEnabled(intCount = 1 AndAlso SelectedObject(0).EditFlag <> CEnumDefine.EEditFlag.Delete, btnEdit_AcsD, ctmEdit, m_ParameterInfo.FDeviceView.mnuEditModify)
        SetEnabled(intEntries > 0, btnDelete_Acs, ctmRemove, m_ParameterInfo.FDeviceView.mnuEditRemove)
        SetEnabled(intEntries > 0 AndAlso intEntries <= myEmptyCount, btnCopy_Acs, ctmCopy, m_ParameterInfo.FDeviceView.mnuEditCopy)
        SetEnabled(blnFree AndAlso myAbbrCopyCollection.Count > 0, btnPaste_Acs, ctmPaste, m_ParameterInfo.FDeviceView.mnuEditPaste)
        SetEnabled(myEntryCount > 0, btnFind_AcsD, ctmSearch, m_ParameterInfo.FDeviceView.mnuEditSearch)
        btnChangeNo_AcsD.Enabled = intCount = 1 AndAlso SelectedObject(0).IsEntry AndAlso myEmptyCount > 0
    End Sub

    Private Sub SetEnabled(ByVal blnEnabled As Boolean, ByVal objButton As Button, ByVal objMenu As MenuItem, ByVal objWindowMenu As ToolStripMenuItem)
        objButton.Enabled = blnEnabled
        objMenu.Enabled = blnEnabled
        objWindowMenu.Enabled = blnEnabled
    End Sub

    ''' <summary>After a change: count, row, buttons, the tree's "(Update)" and the group and key screens.</summary>
    Private Sub AfterChange()
        GetDataCount()
        ReDispListView()
        SetButtonsEnabled()
        lstDial.Focus()
        m_ParameterInfo.UpdateListViewByDeleteSpeedDial()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' A free slot asks the send mode (FSelectMode) first; FSingleEdit then edits the entry. A
    ''' registered entry whose send group changes leaves the groups and keys of the other kind
    ''' (Utility.CAbbr.LinkCancelToGroupAndProgram), or stays as it was when that is refused.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click, ctmEdit.Click
        If lstDial.SelectedItems.Count <> 1 Then Return
        Dim intIndex As Integer = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
        Dim objAbbr As CAbbr = SelectedObject(0).Copy()
        If objAbbr.EditFlag = CEnumDefine.EEditFlag.AT_NONE Then
            Using objSelectMode As New SpeedDial.FSelectMode(m_ParameterInfo, m_DeviceInfo, False)
                objSelectMode.EditAbbr = objAbbr
                If objSelectMode.ShowDialog() <> DialogResult.OK Then Return
            End Using
        End If
        Using objSingleEdit As New SpeedDial.FSingleEdit(m_ParameterInfo, m_DeviceInfo, False)
            objSingleEdit.EditAbbr = objAbbr
            objSingleEdit.OriginalAbbr = GetOriginalInfo(intIndex).Copy()
            If objSingleEdit.ShowDialog() <> DialogResult.OK Then Return
        End Using
        If GetOriginalInfo(intIndex).IsExist AndAlso UtilAbbr.LinkCancelToGroupAndProgram(GetOriginalInfo(intIndex), objAbbr, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection,
                                                m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, m_ParameterInfo) <> DialogResult.OK Then Return
        objAbbr.IsEntry = True
        objAbbr.EditFlag = If(objAbbr.Equals(GetOriginalInfo(intIndex)), GetOriginalInfo(intIndex).EditFlag, CEnumDefine.EEditFlag.Edited)
        intObjectIndex = intIndex
        GetObject = objAbbr
        AfterChange()
    End Sub

    ''' <summary>
    ''' Deletes the selected entries after the delete question and, when a group or a program key
    ''' uses one, the link message; the groups lose them (Utility.CGroupAbbr.RemoveAbbrData) and
    ''' the keys sending to them are cleared (Utility.CProgramKey.RemoveAbbrData).
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click, ctmRemove.Click
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then Return
        Dim objDeleteList As New ArrayList
        Dim blnGroup As Boolean = False
        Dim blnProgramKey As Boolean = False
        For intIndex As Integer = 0 To lstDial.SelectedItems.Count - 1
            Dim objAbbr As CAbbr = SelectedObject(intIndex)
            If Not objAbbr.IsEntry Then Continue For
            objDeleteList.Add(Convert.ToInt32(objAbbr.AbbrNo))
            blnGroup = blnGroup OrElse UtilGroupAbbr.IsFoundLinkAbbrData(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, objAbbr.AbbrNo)
            blnProgramKey = blnProgramKey OrElse UtilProgramKey.IsFoundLinkAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, objAbbr.AbbrNo, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection)
        Next
        If blnGroup OrElse blnProgramKey Then
            Dim strMessage As String = CResource.GetResource("Message_LinkedAbbr", "", "") & Environment.NewLine
            If blnGroup Then strMessage &= Environment.NewLine & CResource.GetResource("SendMode_GroupAbbr", "", "")
            If blnProgramKey Then strMessage &= Environment.NewLine & CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
            strMessage &= Environment.NewLine & CResource.GetResource("Message_DoDeleteGroup", "", "")
            If myMessageBox.ShowYesNoMsgNatural(strMessage) = DialogResult.No Then Return
        End If
        UtilGroupAbbr.RemoveAbbrData(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, objDeleteList, m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi)
        For Each intAbbrNo As Integer In objDeleteList
            intObjectIndex = intAbbrNo - 1
            UtilProgramKey.RemoveAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, GetObject.AbbrNo)
            FreeSlot(intObjectIndex)
        Next
        AfterChange()
    End Sub

    ''' <summary>Empties a slot: Delete for an entry the device holds, free (AT_NONE) for one not yet written.</summary>
    Private Sub FreeSlot(ByVal intIndex As Integer)
        intObjectIndex = intIndex
        GetObject.SetDefault(False)
        GetObject.EditFlag = If(GetOriginalInfo(intIndex).EditFlag = CEnumDefine.EEditFlag.AT_NONE, CEnumDefine.EEditFlag.AT_NONE, CEnumDefine.EEditFlag.Delete)
    End Sub

    ''' <summary>
    ''' Moves the selected entry to the free number chosen in FAbbrNoChange (which asks first when a
    ''' group or key uses it); the groups and the program keys follow it to its new number.
    ''' </summary>
    Private Sub btnChangeNo_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChangeNo_AcsD.Click
        Dim intIndex As Integer = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
        Dim objAbbr As CAbbr = SelectedObject(0).Copy()
        Dim strNewNo As String
        Using objChangeNo As New FAbbrNoChange(m_DeviceInfo.DeviceData.Address.AbbrCollection, objAbbr, m_DeviceInfo, m_ParameterInfo, "data/PSDA_1deviceAbbrSetting.html#changeNo", False)
            If objChangeNo.ShowDialog() <> DialogResult.OK Then Return
            strNewNo = objChangeNo.ChangeNo
        End Using
        For Each objGroup As CGroupAbbr In m_DeviceInfo.DeviceData.Address.GroupAbbrCollection
            Dim intMember As Integer = objGroup.AbbrNoList.IndexOf(objAbbr.AbbrNo)
            If intMember >= 0 Then
                objGroup.AbbrNoList(intMember) = strNewNo
                objGroup.EditFlag = CEnumDefine.EEditFlag.Edit
            End If
        Next
        For Each objKey As CProgramKey In m_DeviceInfo.DeviceData.Address.ProgramKeyCollection
            If objKey.WhatIsMySendMode = CEnumDefine.SendModeType.Abbr AndAlso Convert.ToInt32(objKey.SendConfiguration.AddressInfo.AbbrNo) = Convert.ToInt32(objAbbr.AbbrNo) Then
                objKey.SendConfiguration.AddressInfo.AbbrNo = strNewNo
                objKey.EditFlag = CEnumDefine.EEditFlag.NeedModification
            End If
        Next
        FreeSlot(intIndex)
        objAbbr.AbbrNo = strNewNo
        objAbbr.IsExist = False
        objAbbr.EditFlag = CEnumDefine.EEditFlag.Edited
        intObjectIndex = Convert.ToInt32(strNewNo) - 1
        GetObject = objAbbr
        AfterChange()
    End Sub

    ''' <summary>Selects the next entry whose number or name holds the word (FFindKeyWord).</summary>
    Private Sub btnFind_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind_AcsD.Click, ctmSearch.Click
        Using objFind As New FFindKeyWord(m_ParameterInfo.MessageBoxTitle, m_ParameterInfo.HelpFolderPath, lstDial,
                                          m_ParameterInfo.GetFindColumn(UtilAbbr.SUBITEM_NUMBER, m_ParameterInfo.AbbrListColumn),
                                          m_ParameterInfo.GetFindColumn(UtilAbbr.SUBITEM_NAME, m_ParameterInfo.AbbrListColumn), "")
            objFind.FindWord = m_ParameterInfo.FindKeyWord
            objFind.ShowDialog()
            m_ParameterInfo.FindKeyWord = objFind.FindWord
        End Using
        SetButtonsEnabled()
    End Sub

    Private Sub btnCopy_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy_Acs.Click, ctmCopy.Click
        myAbbrCopyCollection = New CAbbrCollection
        For intIndex As Integer = 0 To lstDial.SelectedItems.Count - 1
            If SelectedObject(intIndex).IsEntry Then myAbbrCopyCollection.Add(SelectedObject(intIndex).Copy())
        Next
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Pastes the copied entries this device takes (Utility.CAbbr.GetPasteEnableData) into the
    ''' free slots from the selected one down, each keeping its slot's number.
    ''' </summary>
    Private Sub btnPaste_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPaste_Acs.Click, ctmPaste.Click
        Dim objPaste As CAbbrCollection = UtilAbbr.GetPasteEnableData(m_DeviceManagementInfo, myAbbrCopyCollection, m_DeviceInfo, m_DeviceManagementInfo, m_ParameterInfo)
        Dim intRow As Integer = lstDial.SelectedIndices(0)
        For Each objAbbr As CAbbr In objPaste
            While intRow < lstDial.Items.Count AndAlso GetObjectAt(intRow).EditFlag <> CEnumDefine.EEditFlag.AT_NONE
                intRow += 1
            End While
            If intRow >= lstDial.Items.Count Then Exit For
            Dim objNew As CAbbr = objAbbr.Copy()
            objNew.AbbrNo = GetObject.AbbrNo
            objNew.IsExist = False
            objNew.EditFlag = CEnumDefine.EEditFlag.Edited
            GetObject = objNew
            intRow += 1
        Next
        AfterChange()
    End Sub

    Private Function GetObjectAt(ByVal intRow As Integer) As CAbbr
        intObjectIndex = Convert.ToInt32(lstDial.Items(intRow).Tag)
        Return GetObject
    End Function

End Class
End Namespace
