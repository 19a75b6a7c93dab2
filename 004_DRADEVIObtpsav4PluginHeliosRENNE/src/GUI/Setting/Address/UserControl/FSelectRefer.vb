' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
    ''' <summary>
    ''' Who may see an address (its refer licence): by level (rdoLevel_Acs, levels 0-5) or by refer
    ''' group (rdoGroup_Acs, the device's refer licence groups). FSelectRefer edits one address's
    ''' licence (ReferData); FSelectReferMulti picks the values applied to several at once.
    ''' </summary>
    Public Class CSelectReferForm
        Inherits System.Windows.Forms.Form

        Friend WithEvents rdoLevel_Acs As RadioButton
        Friend WithEvents rdoGroup_Acs As RadioButton
        Friend WithEvents cmbLevel As ComboBox
        Friend WithEvents cmbGroup As ComboBox
        Friend WithEvents pnlButtons_No As Panel
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend WithEvents lnkHelp As LinkLabel
        Friend WithEvents ToolTip1 As ToolTip
        ''' <summary>
        ''' Device and parameter info kept by InitForm; the device supplies the refer licence group
        ''' list shown in cmbGroup.
        ''' </summary>
        Protected myDeviceInfo As DataObjectV719.CDevice
        Protected myParameterInfo As CParameterInfo

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds the controls, fills both combos and loads a starting state, where "" in strLevel
        ''' or strGroupNo means nothing to preselect. Subclasses call it from their constructors
        ''' after MyBase.New. The read-back properties below need it to have run, because the
        ''' controls only exist from here on.
        ''' </summary>
        Protected Sub InitForm(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal objParameterInfo As CParameterInfo, ByVal strUse As String, ByVal strLevel As String, ByVal strGroupNo As String)
            myDeviceInfo = objDeviceInfo
            myParameterInfo = objParameterInfo
            rdoLevel_Acs = New RadioButton With {.Name = "rdoLevel_Acs"}
            rdoGroup_Acs = New RadioButton With {.Name = "rdoGroup_Acs"}
            cmbLevel = New ComboBox With {.Name = "cmbLevel", .DropDownStyle = ComboBoxStyle.DropDownList}
            cmbGroup = New ComboBox With {.Name = "cmbGroup", .DropDownStyle = ComboBoxStyle.DropDownList}
            pnlButtons_No = New Panel With {.Name = "pnlButtons_No", .Dock = DockStyle.Bottom, .Height = 40}
            btnOK = New Button With {.Name = "btnOK", .DialogResult = DialogResult.OK}
            btnCancel = New Button With {.Name = "btnCancel", .DialogResult = DialogResult.Cancel}
            lnkHelp = New LinkLabel With {.Name = "lnkHelp", .Visible = False}
            ToolTip1 = New ToolTip
            rdoLevel_Acs.SetBounds(16, 16, 160, 24)
            cmbLevel.SetBounds(180, 16, 200, 24)
            rdoGroup_Acs.SetBounds(16, 52, 160, 24)
            cmbGroup.SetBounds(180, 52, 200, 24)
            btnOK.SetBounds(160, 8, 108, 26)
            btnCancel.SetBounds(276, 8, 108, 26)
            pnlButtons_No.Controls.AddRange(New Control() {btnOK, btnCancel, lnkHelp})
            Me.Controls.AddRange(New Control() {rdoLevel_Acs, cmbLevel, rdoGroup_Acs, cmbGroup, pnlButtons_No})
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_400_180, btnOK, btnCancel, Nothing, ToolTip1, Nothing, objParameterInfo.HelpFolderPath, True)

            ' Both combos are filled before any SelectedValue is set below, since a value can only
            ' be selected once it is among the bound items.
            Library.CFormUtility.SetComboBoxItem(cmbLevel, Utility.CUser.GetReferLevelItemList(False))
            Dim aryGroups As New ArrayList
            For Each objGroup As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup In objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList
                ' Each item's value is the group number and its text is the number and name joined
                ' by a colon, e.g. group 3 named Sales shows as "3:Sales". SelectedValue and
                ' ReferGroupNo work on the number.
                aryGroups.Add(New v2.Library.Combo.CComboBoxListItem(objGroup.ReferGroupNo, objGroup.ReferGroupNo & ":" & objGroup.ReferGroupName))
            Next
            Library.CFormUtility.SetComboBoxItem(cmbGroup, aryGroups)
            ' With no groups on the device the group choice is disabled, so only a level can be
            ' chosen.
            rdoGroup_Acs.Enabled = (aryGroups.Count > 0)
            ' A starting use of "Group" is honoured only when groups exist. Any other value,
            ' including "" from FSelectReferMulti when the addresses differ, starts on the level
            ' choice.
            If strUse = "Group" AndAlso aryGroups.Count > 0 Then
                rdoGroup_Acs.Checked = True
            Else
                rdoLevel_Acs.Checked = True
            End If
            ' Empty starting values leave the combo on whatever the binding selected first. A
            ' group number is applied only when there is a group list to match it.
            If strLevel <> "" Then cmbLevel.SelectedValue = strLevel
            If strGroupNo <> "" AndAlso aryGroups.Count > 0 Then cmbGroup.SelectedValue = strGroupNo
            ' Applied once more after all values are set, so that only the combo of the checked
            ' choice is enabled.
            SetEnabled()
        End Sub

        ''' <summary>
        ''' Runs on either radio's change as well as from InitForm, and returns early when the
        ''' combos have not been created yet.
        ''' </summary>
        Private Sub SetEnabled() Handles rdoLevel_Acs.CheckedChanged, rdoGroup_Acs.CheckedChanged
            If cmbLevel Is Nothing Then Return
            cmbLevel.Enabled = rdoLevel_Acs.Checked
            cmbGroup.Enabled = rdoGroup_Acs.Checked
        End Sub

        ''' <summary>
        ''' "Group" when the group choice is checked, otherwise "Level"; these are the same two
        ''' strings InitForm compares strUse with.
        ''' </summary>
        Public ReadOnly Property UseReferLicence() As String
            Get
                Return If(rdoGroup_Acs.Checked, "Group", "Level")
            End Get
        End Property

        Public ReadOnly Property ReferPossibleLevel() As String
            Get
                ' Convert.ToString turns no selection (Nothing) into "".
                Return Convert.ToString(cmbLevel.SelectedValue)
            End Get
        End Property

        Public ReadOnly Property ReferGroupNo() As String
            Get
                Return Convert.ToString(cmbGroup.SelectedValue)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Works on the object returned by Copy() of the licence passed in, and ReferData hands back
    ''' that object rather than the one passed to the constructor.
    ''' </summary>
    Public Class FSelectRefer
        Inherits CSelectReferForm

        Private myReferData As DataObjectV719.Device.Address.CReferLicence

        Public Sub New(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal objReferLicence As DataObjectV719.Device.Address.CReferLicence, _
                       ByVal objParameterInfo As CParameterInfo, ByVal strHelpTopic As String)
            MyBase.New()
            Me.Name = "FSelectRefer"
            myReferData = objReferLicence.Copy()
            InitForm(objDeviceInfo, objParameterInfo, myReferData.UseReferLicence, myReferData.ReferPossibleLevel, myReferData.ReferGroupNo)
        End Sub

        ''' <summary>The licence as chosen (a copy of the one passed in).</summary>
        Public ReadOnly Property ReferData() As DataObjectV719.Device.Address.CReferLicence
            Get
                ' Each read writes the dialog's choice into the same stored object and returns it.
                ' Only the field for the chosen use is overwritten, so choosing Group with group 3
                ' sets ReferGroupNo to "3" and leaves ReferPossibleLevel at its value from the
                ' copy.
                myReferData.UseReferLicence = UseReferLicence
                If UseReferLicence = "Group" Then
                    myReferData.ReferGroupNo = ReferGroupNo
                Else
                    myReferData.ReferPossibleLevel = ReferPossibleLevel
                End If
                Return myReferData
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Picks one setting for several addresses. It keeps no licence object of its own, so its
    ''' result is read through the base class's UseReferLicence, ReferPossibleLevel and
    ''' ReferGroupNo.
    ''' </summary>
    Public Class FSelectReferMulti
        Inherits CSelectReferForm

        ''' <summary>True when the chosen addresses are groups (the title says so).</summary>
        Public Property IsGroupEdit As Boolean

        ''' <param name="strRefer">the chosen addresses' common use ("Level"/"Group"; "" when they differ)</param>
        ''' <param name="strReferPossibleLevel">their common level or group ("" when they differ)</param>
        Public Sub New(ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal strRefer As String, ByVal strReferPossibleLevel As String, ByVal objParameterInfo As CParameterInfo)
            MyBase.New()
            Me.Name = "FSelectReferMulti"
            ' The single common value is routed by use: strRefer "Group" with "2" preselects group
            ' 2 and no level, while "Level" or "" with "2" preselects level 2 and no group.
            InitForm(objDeviceInfo, objParameterInfo, strRefer, If(strRefer = "Group", "", strReferPossibleLevel), If(strRefer = "Group", strReferPossibleLevel, ""))
        End Sub
    End Class
End Namespace
