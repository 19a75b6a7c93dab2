' Counterpart of plugin 001's Track/FCounterLimit, for users (User namespace, user define items).
Namespace GUI.Setting.Authentication.User
    ''' <summary>
    ''' Batch counter-limit setting for users: which users (selected or all), how the new limit is
    ''' reckoned (added to the current counter or to the current limit), and the amounts for total,
    ''' colour and black-and-white prints. The choices go into the CResultCounterLimitSetting the
    ''' caller then applies to each user (UpdateLimitSettingUser).
    ''' </summary>
    Public Class FCounterLimit
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Every control below is created, placed and parented in the constructor; because the
        ''' fields are WithEvents, the Handles clauses on SetEnabled and btnOK_Click attach as soon
        ''' as each field is assigned.
        ''' </summary>
        Friend WithEvents lblCntLmtSetting_No As Label
        Friend WithEvents grpLmtTarget_No As GroupBox
        Friend WithEvents rdoSelectLimit_Acs As RadioButton
        Friend WithEvents rdoAllLimit_Acs As RadioButton
        Friend WithEvents grpSetMethod As GroupBox
        Friend WithEvents rdoAddToCounter_Acs As RadioButton
        Friend WithEvents rdoAddToLimit_Acs As RadioButton
        Friend WithEvents grpAddValue As GroupBox
        Friend WithEvents chkLimitTotal_Acs As CheckBox
        Friend WithEvents chkLimitColor_Acs As CheckBox
        Friend WithEvents chkLimitBw_Acs As CheckBox
        Friend WithEvents cmbLimitTotal As ComboBox
        Friend WithEvents cmbLimitColor As ComboBox
        Friend WithEvents cmbLimitBw As ComboBox
        Friend WithEvents lblLimitTotalMaxLength As Label
        Friend WithEvents lblLimitColorMaxLength As Label
        Friend WithEvents lblLimitBwMaxLength As Label
        Friend WithEvents chkForceUpdateSetting_Acs As CheckBox
        Friend WithEvents pnlButtons As Panel
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend WithEvents lnkHelp As LinkLabel
        Friend WithEvents ToolTip1 As ToolTip

        ''' <summary>
        ''' The constructor sets IsMonochrom on this object and hands it the combo boxes, check
        ''' boxes and labels, and OK writes the user's choices back into it, so the caller reads the
        ''' results from the same instance it passed in.
        ''' </summary>
        Private myResultCounterLimitSetting As CResultCounterLimitSetting
        Private myMessageBox As Library.CMessageBox

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal objResultCounterLimitSetting As CResultCounterLimitSetting)
            MyBase.New()
            myResultCounterLimitSetting = objResultCounterLimitSetting
            myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)
            lblCntLmtSetting_No = New Label With {.Name = "lblCntLmtSetting_No", .AutoSize = True, .Location = New System.Drawing.Point(12, 8)}
            grpLmtTarget_No = New GroupBox With {.Name = "grpLmtTarget_No"}
            ' Radio buttons that share a GroupBox exclude each other, so checking this one and
            ' rdoAddToCounter_Acs sets each group's starting choice, and the other radio in each
            ' group starts unchecked.
            rdoSelectLimit_Acs = New RadioButton With {.Name = "rdoSelectLimit_Acs", .Checked = True}
            rdoAllLimit_Acs = New RadioButton With {.Name = "rdoAllLimit_Acs"}
            grpSetMethod = New GroupBox With {.Name = "grpSetMethod"}
            rdoAddToCounter_Acs = New RadioButton With {.Name = "rdoAddToCounter_Acs", .Checked = True}
            rdoAddToLimit_Acs = New RadioButton With {.Name = "rdoAddToLimit_Acs"}
            grpAddValue = New GroupBox With {.Name = "grpAddValue"}
            chkLimitTotal_Acs = New CheckBox With {.Name = "chkLimitTotal_Acs"}
            chkLimitColor_Acs = New CheckBox With {.Name = "chkLimitColor_Acs"}
            chkLimitBw_Acs = New CheckBox With {.Name = "chkLimitBw_Acs"}
            cmbLimitTotal = New ComboBox With {.Name = "cmbLimitTotal"}
            cmbLimitColor = New ComboBox With {.Name = "cmbLimitColor"}
            cmbLimitBw = New ComboBox With {.Name = "cmbLimitBw"}
            lblLimitTotalMaxLength = New Label With {.Name = "lblLimitTotalMaxLength", .AutoSize = True}
            lblLimitColorMaxLength = New Label With {.Name = "lblLimitColorMaxLength", .AutoSize = True}
            lblLimitBwMaxLength = New Label With {.Name = "lblLimitBwMaxLength", .AutoSize = True}
            chkForceUpdateSetting_Acs = New CheckBox With {.Name = "chkForceUpdateSetting_Acs"}
            ' Docked to the bottom with height 40, so the OK and Cancel buttons placed at y 8 stay
            ' inside this strip whatever height the form style gives the form.
            pnlButtons = New Panel With {.Name = "pnlButtons", .Dock = DockStyle.Bottom, .Height = 40}
            btnOK = New Button With {.Name = "btnOK"}
            ' Cancel closes the dialog through its DialogResult alone, without touching the
            ' setting object; OK gets no DialogResult here and closes only when btnOK_Click sets
            ' one after validation.
            btnCancel = New Button With {.Name = "btnCancel", .DialogResult = DialogResult.Cancel}
            lnkHelp = New LinkLabel With {.Name = "lnkHelp", .Visible = False}
            ToolTip1 = New ToolTip

            grpLmtTarget_No.SetBounds(12, 32, 560, 56)
            rdoSelectLimit_Acs.SetBounds(12, 20, 260, 24)
            rdoAllLimit_Acs.SetBounds(280, 20, 260, 24)
            grpLmtTarget_No.Controls.AddRange(New Control() {rdoSelectLimit_Acs, rdoAllLimit_Acs})
            grpSetMethod.SetBounds(12, 96, 560, 56)
            rdoAddToCounter_Acs.SetBounds(12, 20, 260, 24)
            rdoAddToLimit_Acs.SetBounds(280, 20, 260, 24)
            grpSetMethod.Controls.AddRange(New Control() {rdoAddToCounter_Acs, rdoAddToLimit_Acs})
            grpAddValue.SetBounds(12, 160, 560, 120)
            ' Each row is a check box, its combo box and a max-length label, and intTop grows by
            ' 32 per row, so the three rows sit at y 20, 52 and 84 inside the 120-high group.
            Dim intTop As Integer = 20
            For Each objRow As Control() In New Control()() {New Control() {chkLimitTotal_Acs, cmbLimitTotal, lblLimitTotalMaxLength}, _
                                                          New Control() {chkLimitColor_Acs, cmbLimitColor, lblLimitColorMaxLength}, _
                                                          New Control() {chkLimitBw_Acs, cmbLimitBw, lblLimitBwMaxLength}}
                objRow(0).SetBounds(12, intTop, 200, 24)
                objRow(1).SetBounds(220, intTop, 160, 24)
                ' The label keeps its AutoSize width and sits at x 390, 4 pixels lower than the
                ' 24-high controls to its left.
                objRow(2).Location = New System.Drawing.Point(390, intTop + 4)
                grpAddValue.Controls.AddRange(objRow)
                intTop += 32
            Next
            chkForceUpdateSetting_Acs.SetBounds(12, 288, 560, 24)
            btnOK.SetBounds(348, 8, 108, 26)
            btnCancel.SetBounds(464, 8, 108, 26)
            pnlButtons.Controls.AddRange(New Control() {btnOK, btnCancel, lnkHelp})
            Me.Controls.AddRange(New Control() {lblCntLmtSetting_No, grpLmtTarget_No, grpSetMethod, grpAddValue, chkForceUpdateSetting_Acs, pnlButtons})
            Me.Name = "FCounterLimit"
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ToolTip1, Nothing, objParameterInfo.HelpFolderPath, True)

            ' Only selected users can be the target when some are selected.
            rdoSelectLimit_Acs.Enabled = (objResultCounterLimitSetting.SelectedItemCount > 0)
            ' With no users selected, the select-only radio is disabled and all users is checked
            ' instead, so OK can then only write AllItem as Target.
            If Not rdoSelectLimit_Acs.Enabled Then
                rdoAllLimit_Acs.Checked = True
            End If
            ' IsMonochrom is assigned before SetControls runs, so the value is already in place
            ' for anything SetControls does with it.
            myResultCounterLimitSetting.IsMonochrom = objDeviceInfo.IsMonoMachine
            ' The rows are passed as combo, check box and label triples together with a validator
            ' definition; the same object's Varidator is what btnOK_Click runs later.
            myResultCounterLimitSetting.SetControls(cmbLimitTotal, chkLimitTotal_Acs, lblLimitTotalMaxLength, _
                                                    cmbLimitColor, chkLimitColor_Acs, lblLimitColorMaxLength, _
                                                    cmbLimitBw, chkLimitBw_Acs, lblLimitBwMaxLength, _
                                                    Define.Validater.DefAuth_AuthUserSetting)
            ' On a mono machine the colour row is disabled; SetEnabled and btnOK_Click both also
            ' test chkLimitColor_Acs.Enabled, so the colour amount stays off even if that box is
            ' checked.
            If objDeviceInfo.IsMonoMachine Then
                chkLimitColor_Acs.Enabled = False
                cmbLimitColor.Enabled = False
            End If
            ' Called directly so each combo box starts enabled only where its check box is
            ' checked, even if no CheckedChanged event has fired yet.
            SetEnabled()
        End Sub

        ''' <summary>
        ''' Each call rewrites all three combo boxes from the current check boxes, so it gives the
        ''' same result no matter which check box changed or in what order.
        ''' </summary>
        Private Sub SetEnabled() Handles chkLimitTotal_Acs.CheckedChanged, chkLimitColor_Acs.CheckedChanged, chkLimitBw_Acs.CheckedChanged
            ' The check boxes are created before the combo boxes, so this returns while
            ' cmbLimitTotal is still Nothing.
            If cmbLimitTotal Is Nothing Then Return
            cmbLimitTotal.Enabled = chkLimitTotal_Acs.Checked
            cmbLimitColor.Enabled = chkLimitColor_Acs.Checked AndAlso chkLimitColor_Acs.Enabled
            cmbLimitBw.Enabled = chkLimitBw_Acs.Checked
        End Sub

        ''' <summary>The values are checked (CResultCounterLimitSetting.Varidator) before the dialog closes.</summary>
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' An empty string means the values passed; any other text is shown as an error and the
            ' dialog stays open with none of the fields below written.
            Dim strError As String = myResultCounterLimitSetting.Varidator()
            If strError <> "" Then
                myMessageBox.ShowErrorMsg(strError, "")
                Return
            End If
            ' These fields are written only after validation passes, so a failed OK or a Cancel
            ' leaves them as the caller set them.
            myResultCounterLimitSetting.Target = If(rdoAllLimit_Acs.Checked, CResultCounterLimitSetting.TargetType.AllItem, CResultCounterLimitSetting.TargetType.SelectedItem)
            ' The unchosen radio maps to the other value: unless AddToLimit is checked, the method
            ' is AddCounterValue.
            myResultCounterLimitSetting.CalculationMethod = If(rdoAddToLimit_Acs.Checked, CResultCounterLimitSetting.CalculationMethodType.AddOriginalLimitValue, CResultCounterLimitSetting.CalculationMethodType.AddCounterValue)
            myResultCounterLimitSetting.SettingOffToOn = chkForceUpdateSetting_Acs.Checked
            ' -1 marks an amount that is switched off. For example, total checked with text 500,
            ' colour unchecked and black-and-white checked with 200 give 500, -1 and 200. CInt
            ' converts the combo text, and Varidator has already run by this point.
            myResultCounterLimitSetting.SettingValueTotal = If(chkLimitTotal_Acs.Checked, CInt(cmbLimitTotal.Text), -1)
            myResultCounterLimitSetting.SettingValueColor = If(chkLimitColor_Acs.Checked AndAlso chkLimitColor_Acs.Enabled, CInt(cmbLimitColor.Text), -1)
            myResultCounterLimitSetting.SettingValueBw = If(chkLimitBw_Acs.Checked, CInt(cmbLimitBw.Text), -1)
            Me.DialogResult = DialogResult.OK
        End Sub
    End Class
End Namespace
