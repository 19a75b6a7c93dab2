' Lets the user change the search key, the frequently-used flag and the refer licence of several
' abbreviated addresses in one dialog. The constructor builds and places every control in code,
' fills the search-key list and runs SetEnabled, so each section's inputs follow its check box.
' Before showing the dialog, the caller sets SearchKeyValue, WellUseCheckState and ReferData.
' After OK it reads them back together with the two ChkEdit flags. The refer button writes its
' choice into the ReferData object itself, and OK is refused while the refer section is checked
' but holds no choice.
Namespace GUI.Setting.Address.SpeedDial
    ''' <summary>
    ''' Edits several abbreviated addresses at once: the search key with the frequently-used flag
    ''' (applied when chkSearchKey_Acs is checked, ChkEdit_SearchKey) and the refer licence
    ''' (applied when chkRefer_Acs is checked, ChkEdit_Reffer; chosen with FSelectRefer). The
    ''' caller hands in the values the entries share ("" / Indeterminate where they differ) and
    ''' reads the chosen ones back after OK; ReferData is changed in place.
    ''' </summary>
    Public Class FMultiEdit
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' WithEvents is needed here and on chkRefer_Acs, btnRefer and btnOK because the handlers
        ''' below use Handles clauses on them; removing it stops those handlers from compiling.
        ''' </summary>
        Friend WithEvents chkSearchKey_Acs As CheckBox
        Friend lblSearchKey_Acs As Label
        Friend cmbSearchKey As ComboBox
        Friend chkWellUse_Acs As CheckBox
        Friend WithEvents chkRefer_Acs As CheckBox
        Friend txtRefer As TextBox
        Friend WithEvents btnRefer As Button
        Friend pnlButtons As Panel
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend ToolTip1 As ToolTip

        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As DataObjectV719.CDevice
        ''' <summary>
        ''' Stays Nothing until the caller assigns ReferData; btnRefer_Click writes into this
        ''' object, so it must be set before the refer button is used.
        ''' </summary>
        Private myReferData As DataObjectV719.Device.Address.CReferLicence
        ''' <summary>
        ''' Returned by SearchKeyValue when the combo has no selected item, for example after the
        ''' setter was given a key that is not in the list.
        ''' </summary>
        Private mySearchKeyValue As String = ""

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice)
            MyBase.New()
            myParameterInfo = objParameterInfo
            myDeviceInfo = objDeviceInfo
            Me.chkSearchKey_Acs = New CheckBox With {.Name = "chkSearchKey_Acs", .Text = CResource.GetResource("GUI.Setting.Address.SpeedDial.FMultiEdit.chkSearchKey_Acs")}
            Me.lblSearchKey_Acs = New Label With {.Name = "lblSearchKey_Acs", .Text = CResource.GetResource("GUI.Setting.Address.SpeedDial.FMultiEdit.lblSearchKey_Acs")}
            Me.cmbSearchKey = New ComboBox With {.Name = "cmbSearchKey", .DropDownStyle = ComboBoxStyle.DropDownList}
            ' ThreeState lets the box show Indeterminate for entries whose flags differ; Checked,
            ' which WellUseValue reads, is True for Indeterminate as well as Checked.
            Me.chkWellUse_Acs = New CheckBox With {.Name = "chkWellUse_Acs", .ThreeState = True, .Text = CResource.GetResource("GUI.Setting.Address.SpeedDial.FMultiEdit.chkWellUse_Acs")}
            Me.chkRefer_Acs = New CheckBox With {.Name = "chkRefer_Acs", .Text = CResource.GetResource("GUI.Setting.Address.SpeedDial.FMultiEdit.chkRefer_Acs")}
            Me.txtRefer = New TextBox With {.Name = "txtRefer", .ReadOnly = True}
            Me.btnRefer = New Button With {.Name = "btnRefer", .Text = CResource.GetResource("GUI.Setting.Address.SpeedDial.FMultiEdit.btnRefer")}
            Me.pnlButtons = New Panel With {.Name = "pnlButtons", .Dock = DockStyle.Bottom, .Height = 40}
            ' The button's DialogResult closes the form once Click has run, unless btnOK_Click
            ' resets it to None.
            Me.btnOK = New Button With {.Name = "btnOK", .DialogResult = DialogResult.OK}
            Me.btnCancel = New Button With {.Name = "btnCancel", .DialogResult = DialogResult.Cancel}
            Me.ToolTip1 = New ToolTip
            Me.chkSearchKey_Acs.SetBounds(12, 12, 376, 24)
            Me.lblSearchKey_Acs.SetBounds(32, 42, 140, 20)
            Me.cmbSearchKey.SetBounds(176, 40, 200, 20)
            Me.chkWellUse_Acs.SetBounds(32, 68, 344, 24)
            Me.chkRefer_Acs.SetBounds(12, 104, 376, 24)
            Me.txtRefer.SetBounds(32, 134, 244, 20)
            Me.btnRefer.SetBounds(284, 132, 92, 24)
            Me.btnOK.SetBounds(196, 8, 92, 26)
            Me.btnCancel.SetBounds(296, 8, 92, 26)
            Me.pnlButtons.Controls.AddRange(New Control() {Me.btnOK, Me.btnCancel})
            Me.Controls.AddRange(New Control() {Me.chkSearchKey_Acs, Me.lblSearchKey_Acs, Me.cmbSearchKey, Me.chkWellUse_Acs, _
                                                Me.chkRefer_Acs, Me.txtRefer, Me.btnRefer, Me.pnlButtons})
            Me.Name = "FMultiEdit"
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_400_240, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Nothing, objParameterInfo.HelpFolderPath, True)
            Me.Text = CResource.GetResource("GUI.Setting.Address.SpeedDial.FMultiEdit")
            Library.CFormUtility.SetComboBoxItem(Me.cmbSearchKey, Utility.CDeviceInfo.GetSearchKeyItemList(objDeviceInfo, True))
            ' Both section check boxes start unchecked, so this first call disables the combo, the
            ' well-use box and the refer button.
            SetEnabled()
        End Sub

        ''' <summary>The search key ("" when the entries differ: nothing is selected).</summary>
        Public Property SearchKeyValue() As String
            Get
                ' With nothing selected, SelectedValue is Nothing and the stored value is returned
                ' instead; given "", the getter returns "".
                If Me.cmbSearchKey.SelectedValue Is Nothing Then Return mySearchKeyValue
                Return Convert.ToString(Me.cmbSearchKey.SelectedValue)
            End Get
            Set(ByVal Value As String)
                ' Nothing is stored as "", so the getter never returns Nothing.
                mySearchKeyValue = If(Value, "")
                Me.cmbSearchKey.SelectedValue = mySearchKeyValue
            End Set
        End Property

        Public Property WellUseValue() As Boolean
            Get
                Return Me.chkWellUse_Acs.Checked
            End Get
            Set(ByVal Value As Boolean)
                Me.chkWellUse_Acs.Checked = Value
            End Set
        End Property

        ''' <summary>Indeterminate while the entries' flags differ and the user has not changed it.</summary>
        Public Property WellUseCheckState() As CheckState
            Get
                Return Me.chkWellUse_Acs.CheckState
            End Get
            Set(ByVal Value As CheckState)
                Me.chkWellUse_Acs.CheckState = Value
            End Set
        End Property

        ''' <summary>The shared refer licence; the choice made with the refer button is written into it.</summary>
        Public Property ReferData() As DataObjectV719.Device.Address.CReferLicence
            Get
                Return myReferData
            End Get
            Set(ByVal Value As DataObjectV719.Device.Address.CReferLicence)
                myReferData = Value
                ' Refreshes txtRefer; when Value is Nothing, ShowRefer returns early and the old
                ' text stays.
                ShowRefer()
            End Set
        End Property

        Public ReadOnly Property ChkEdit_SearchKey() As Boolean
            Get
                Return Me.chkSearchKey_Acs.Checked
            End Get
        End Property

        Public ReadOnly Property ChkEdit_Reffer() As Boolean
            Get
                Return Me.chkRefer_Acs.Checked
            End Get
        End Property

        Private Sub ShowRefer()
            If myReferData Is Nothing Then Return
            Select Case myReferData.UseReferLicence
                Case "Group"
                    ' Example: "Group" with ReferGroupNo "3" shows the group resource text, a
                    ' space, then 3.
                    Me.txtRefer.Text = CResource.GetResource("ReferLicence_Group") & " " & myReferData.ReferGroupNo
                Case "Level"
                    Me.txtRefer.Text = CResource.GetResource("ReferLicence_Level") & " " & myReferData.ReferPossibleLevel
                Case Else
                    ' Any other value, including "" for entries that differ, clears the box.
                    Me.txtRefer.Text = ""
            End Select
        End Sub

        ''' <summary>
        ''' Shared by both section check boxes and also called once from the constructor.
        ''' </summary>
        Private Sub SetEnabled() Handles chkSearchKey_Acs.CheckedChanged, chkRefer_Acs.CheckedChanged
            Me.cmbSearchKey.Enabled = Me.chkSearchKey_Acs.Checked
            ' The well-use flag belongs to the search-key section, so both are enabled together.
            Me.chkWellUse_Acs.Enabled = Me.chkSearchKey_Acs.Checked
            Me.btnRefer.Enabled = Me.chkRefer_Acs.Checked
        End Sub

        Private Sub btnRefer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefer.Click
            ' The dialog starts from the current shared licence, and Using disposes it after
            ' ShowDialog returns.
            Using frm As New UserControl.FSelectRefer(myDeviceInfo, myReferData, myParameterInfo, "")
                If frm.ShowDialog(Me) = DialogResult.OK Then
                    Dim objChosen As DataObjectV719.Device.Address.CReferLicence = frm.ReferData
                    ' Copies the three fields into the existing object instead of replacing the
                    ' reference, so the caller's object holds the choice after OK.
                    myReferData.UseReferLicence = objChosen.UseReferLicence
                    myReferData.ReferGroupNo = objChosen.ReferGroupNo
                    myReferData.ReferPossibleLevel = objChosen.ReferPossibleLevel
                    ShowRefer()
                End If
            End Using
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' Changing the refer licence needs a choice; "" (entries differ) is not one.
            If Me.chkRefer_Acs.Checked AndAlso (myReferData Is Nothing OrElse myReferData.UseReferLicence = "") Then
                Call New Library.CMessageBox(myParameterInfo.MessageBoxTitle).ShowErrorMsg("Error_NoSelectItem", "")
                ' Cancels the close that btnOK's DialogResult would otherwise cause, keeping the
                ' dialog open after the error.
                Me.DialogResult = DialogResult.None
            End If
        End Sub
    End Class
End Namespace
