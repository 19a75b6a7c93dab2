' Edits a refer level, shown as a combo box with an enable check, and a set of refer groups, shown
' as a checked list with an enable check. Values are copied between a CUserReferLicence and a
' CReferSetting, which holds tri-state checks. SetParameter must run before SetData: it loads the
' combo items and the table that maps each group number to its row label, and SetData looks labels
' up in that table. SetData fills the list and records each row's state in tables keyed by row
' index and by label. The ItemCheck handler updates those states, and GetData reads them back by
' index to set each group's IsEnable and CheckState.
Imports System.Windows.Forms

Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.Parameter

Namespace GUI.Setting.Authentication.UserControl
Public Class UCtlReferSetting


    ''' <summary>
    ''' The level that SetData received from the licence. GetData compares the final combo value
    ''' against it to decide whether the level counts as changed.
    ''' </summary>
    Private myOriginalReferLevel As String
    ''' <summary>
    ''' Maps row index to row label. It is filled in the order SetData adds rows, so index i lines
    ''' up with ReferGroupList(i) and ReferGroupCheck(i).
    ''' </summary>
    Private myItemIndex As Hashtable = New Hashtable
    ''' <summary>
    ''' Maps row label to current CheckState. Its Count also supplies the next row index in
    ''' SetCheckList. Hashtable.Add throws if the same label is added twice.
    ''' </summary>
    Private myItemState As Hashtable = New Hashtable
    ''' <summary>
    ''' Maps group number to its "No:Name" label. It is filled by SetParameter, where Hashtable.Add
    ''' throws on a repeated group number.
    ''' </summary>
    Private myItemList As Hashtable = New Hashtable

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "プロパティ"

    ''' <summary>
    ''' ラベル設定_レベル
    ''' </summary>
    Public Property LabelLevelSetting() As String
        Get
            Return Me.lblReferLevel_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblReferLevel_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' ラベル設定_グループ
    ''' </summary>
    Public Property LabelGroupSetting() As String
        Get
            Return Me.lblReferGroup_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblReferGroup_Acs.Text = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' 画面表示
    ''' </summary>
    Public Sub SetData(ByVal objUserReferLicence As CUserReferLicence, _
                        ByVal objUserReferSetting As CReferSetting)

        ' An indeterminate check in the setting takes priority over the licence flag. Otherwise
        ' the box shows the licence's enable flag.
        If (objUserReferSetting.ReferLevelEnabledCheck.CheckState = CheckState.Indeterminate) Then
            Me.chkReferLevelEnable_Acs.CheckState = CheckState.Indeterminate
        Else
            Me.chkReferLevelEnable_Acs.Checked = objUserReferLicence.ReferLevelSetting.IsEnableReferLevel
        End If

        Me.cmbReferLevel.SelectedValue = objUserReferLicence.ReferLevelSetting.ReferLevel
        ' The licence value is stored as it is, not whatever the combo accepted, so GetData
        ' compares against the licence value.
        Me.myOriginalReferLevel = objUserReferLicence.ReferLevelSetting.ReferLevel

        If (objUserReferSetting.ReferGroupEnabledCheck.CheckState = CheckState.Indeterminate) Then
            Me.chkReferGroupEnable_Acs.CheckState = CheckState.Indeterminate
        Else
            Me.chkReferGroupEnable_Acs.Checked = objUserReferLicence.ReferGroupSetting.IsEnableReferGroup
        End If

        ' BeginUpdate clears any rows. EndUpdate attaches the ItemCheck handler only after the
        ' rows are in, so filling the list does not write to myItemState through that handler.
        Me.BeginUpdate()
        ' Row i is built from ReferGroupList(i) and ReferGroupCheck(i) by position, so the two
        ' lists must have matching order. The label comes from myItemList, keyed by the group
        ' number.
        For i As Integer = 0 To objUserReferLicence.ReferGroupSetting.ReferGroupList.Count - 1
            Me.SetCheckList(Me.myItemList.Item(objUserReferLicence.ReferGroupSetting.ReferGroupList(i).ReferGroupNo), _
                objUserReferLicence.ReferGroupSetting.ReferGroupList(i).IsEnable, _
                objUserReferSetting.ReferGroupCheck(i))
        Next
        Me.EndUpdate()
    End Sub

    Private Sub BeginUpdate()
        Me.clbReferGroup.BeginUpdate()
        Me.clbReferGroup.Items.Clear()
        Me.clbReferGroup.EndUpdate()
    End Sub

    Private Sub EndUpdate()
        AddHandler Me.clbReferGroup.ItemCheck, AddressOf Me.clbReferGroup_ItemCheck
    End Sub

    Private Sub SetCheckList(ByVal strItem As String, ByVal blnEnable As Boolean, ByVal objCheckBox As CCheckBox)

        ' The new row's index is the number of rows stored so far. For example, the third group
        ' gets index 2, which is also its position in clbReferGroup.
        Dim index As Integer = Me.myItemState.Count
        Me.myItemIndex.Add(index, strItem)

        ' An indeterminate setting check keeps the row indeterminate. Otherwise the licence's
        ' IsEnable chooses between checked and unchecked.
        If (objCheckBox.CheckState = CheckState.Indeterminate) Then
            Me.myItemState.Add(strItem, objCheckBox.CheckState)
        Else
            If blnEnable Then
                Me.myItemState.Add(strItem, CheckState.Checked)
            Else
                Me.myItemState.Add(strItem, CheckState.Unchecked)
            End If
        End If

        ' The row starts with the state just stored, so the list and myItemState agree.
        Me.clbReferGroup.Items.Add(strItem, Me.myItemState.Item(strItem))
    End Sub

    ''' <summary>
    ''' 画面取得
    ''' </summary>
    Public Sub GetData(ByRef objUserReferLicence As CUserReferLicence, _
                        ByVal objUserReferSetting As CReferSetting)
        ' Both the tri-state and Checked are copied. A WinForms CheckBox reports Checked as True
        ' when it is indeterminate, so in that case IsEnableReferLevel becomes True while the
        ' tri-state stays indeterminate.
        objUserReferSetting.ReferLevelEnabledCheck.CheckState = Me.chkReferLevelEnable_Acs.CheckState
        objUserReferLicence.ReferLevelSetting.IsEnableReferLevel = Me.chkReferLevelEnable_Acs.Checked
        objUserReferLicence.ReferLevelSetting.ReferLevel = Me.cmbReferLevel.SelectedValue

        ' The combo counts as changed only when a level is chosen and differs from what SetData
        ' showed. For example, "2" changed to "3" gives Checked. An empty value, or a value still
        ' at "2", gives Unchecked.
        If (objUserReferLicence.ReferLevelSetting.ReferLevel <> "" And _
            Me.myOriginalReferLevel <> objUserReferLicence.ReferLevelSetting.ReferLevel) Then
            objUserReferSetting.ReferLevelCombo.CheckState = CheckState.Checked
        Else
            objUserReferSetting.ReferLevelCombo.CheckState = CheckState.Unchecked
        End If

        objUserReferSetting.ReferGroupEnabledCheck.CheckState = Me.chkReferGroupEnable_Acs.CheckState
        objUserReferLicence.ReferGroupSetting.IsEnableReferGroup = Me.chkReferGroupEnable_Acs.Checked

        ' Each state is read by index through myItemIndex and then by label, which relies on
        ' SetData having added rows in ReferGroupList order.
        For i As Integer = 0 To objUserReferLicence.ReferGroupSetting.ReferGroupList.Count - 1
            objUserReferSetting.ReferGroupCheck(i).CheckState = Me.myItemState.Item(CStr(Me.myItemIndex.Item(i)))
            ' Only a definite check state overwrites IsEnable. An indeterminate row keeps the
            ' value the licence already had.
            Select Case objUserReferSetting.ReferGroupCheck(i).CheckState
                Case CheckState.Indeterminate
                    ' 何もしない
                Case CheckState.Checked
                    objUserReferLicence.ReferGroupSetting.ReferGroupList(i).IsEnable = True
                Case CheckState.Unchecked
                    objUserReferLicence.ReferGroupSetting.ReferGroupList(i).IsEnable = False
            End Select

        Next
    End Sub


    ''' <summary>
    ''' 画面部品初期化
    ''' </summary>
    Public Sub InitControl(ByVal objDefine As Define.Objects.Auth.CAuthUserSetting, _
                            ByRef objToolTip As ToolTip)

        GUI.UserComponent.CCheckBox.InitControl(Me.chkReferLevelEnable_Acs, objToolTip)
        GUI.UserComponent.CCheckBox.InitControl(Me.chkReferGroupEnable_Acs, objToolTip)

        ' The combo is set up from the definition's ReferLevel entry, with lblReferLevel_Acs
        ' passed in alongside it.
        GUI.UserComponent.CComboBox.InitControl(objDefine.ReferLicence.ReferLevelSetting.ReferLevel, Me.cmbReferLevel, Me.lblReferLevel_Acs, objToolTip)
        Me.lblReferGroup_Acs.Text = Me.lblReferGroup_Acs.Text & ":"

        ' These calls bring the combo's and list's Enabled state into line with the current
        ' checkboxes, before any CheckedChanged event has fired.
        Me.SetLevelEnableControl()
        Me.SetGroupEnableControl()

    End Sub

    Private Sub chkReferLevelEnable_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkReferLevelEnable_Acs.CheckedChanged
        Me.SetLevelEnableControl()
    End Sub

    Private Sub chkReferGroupEnable_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkReferGroupEnable_Acs.CheckedChanged
        Me.SetGroupEnableControl()
    End Sub

    ''' <summary>
    ''' Because Checked is also True for an indeterminate box, the combo stays enabled in that
    ''' state.
    ''' </summary>
    Private Sub SetLevelEnableControl()
        If (Me.chkReferLevelEnable_Acs.Checked) Then
            Me.cmbReferLevel.Enabled = True
        Else
            Me.cmbReferLevel.Enabled = False
        End If
    End Sub

    Private Sub SetGroupEnableControl()
        If (Me.chkReferGroupEnable_Acs.Checked) Then
            Me.clbReferGroup.Enabled = True
        Else
            Me.clbReferGroup.Enabled = False
        End If
    End Sub

    Public Sub SetParameter(ByVal objReferLicenceGroupList As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList, _
                            ByVal blnSingleEdit As Boolean)
        ' This must run before SetData so that the SelectedValue assigned there can match a loaded
        ' item.
        Library.CFormUtility.SetComboBoxItem(Me.cmbReferLevel, Utility.CUser.GetReferLevelItemList(Not blnSingleEdit))

        ' Each group number gets a label from GetReferGroupName. For example, group 3 named A
        ' becomes "3:A".
        For Each objReferLicenceGroup As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup In objReferLicenceGroupList
            Me.myItemList.Add(objReferLicenceGroup.ReferGroupNo, Me.GetReferGroupName(objReferLicenceGroup))
        Next
    End Sub

    Private Function GetReferGroupName(ByVal objReferLicenceGroup As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup) As String
        Return objReferLicenceGroup.ReferGroupNo & ":" & _
                            objReferLicenceGroup.ReferGroupName
    End Function

    Private Sub clbReferGroup_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        ' ItemCheck fires before the list commits the change, so e.NewValue is the state being
        ' applied. The entry is found through the list's SelectedIndex and myItemIndex.
        Me.myItemState.Item(CStr(Me.myItemIndex.Item(Me.clbReferGroup.SelectedIndex))) = e.NewValue
    End Sub

End Class
End Namespace
