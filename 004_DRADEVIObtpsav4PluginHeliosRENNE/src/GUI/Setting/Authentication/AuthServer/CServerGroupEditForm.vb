' Gives the server-group dialogs a fixed-size form with OK and Cancel, with derived constructors
' adding their rows through the Add helpers. Every helper places its controls at the shared
' running position myNextTop and then advances it, so rows appear in the order they are added.
' Captions are looked up under keys built from the form's Name. On OK, GUIToObject copies the
' controls into the edited entry, then IsValid checks it, and only a passing check sets
' DialogResult.
Namespace GUI.Setting.Authentication.AuthServer
    ''' <summary>
    ''' Common frame of the server-group edit dialogs (PIN-code and simple-login server groups and
    ''' their servers): labelled rows added top to bottom, OK/Cancel, and OK closing only when
    ''' IsValid (the dialog's Define.Validater check) passes; otherwise the validator's message is
    ''' shown and the dialog stays open.
    ''' </summary>
    Public MustInherit Class CServerGroupEditForm
        Inherits System.Windows.Forms.Form

        Friend pnlButtons As Panel
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend ToolTip1 As ToolTip

        Protected myParameterInfo As CParameterInfo
        Protected myDeviceInfo As DataObjectV719.CDevice
        Protected myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Running top of the next row in pixels. Text, combo and check rows advance it by 28, a
        ''' choice group by 54, and AddRow by the control's height plus 4. For example, a text row
        ''' then a choice puts rows at 12 and 40, and the next row at 94.
        ''' </summary>
        Private myNextTop As Integer = 12

        Protected Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal strName As String)
            MyBase.New()
            myParameterInfo = objParameterInfo
            myDeviceInfo = objDeviceInfo
            ' objParameterInfo must not be Nothing, because its title is read here and its help
            ' folder path is read below.
            myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)
            Me.pnlButtons = New Panel With {.Name = "pnlButtons", .Dock = DockStyle.Bottom, .Height = 40}
            Me.btnOK = New Button With {.Name = "btnOK", .Text = "OK"}
            ' A button with a DialogResult closes a modal dialog with that result without a
            ' handler. btnOK has none, so only btnOK_Click can close with OK.
            Me.btnCancel = New Button With {.Name = "btnCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel}
            Me.btnOK.SetBounds(376, 8, 100, 26)
            Me.btnCancel.SetBounds(484, 8, 100, 26)
            Me.ToolTip1 = New ToolTip
            Me.pnlButtons.Controls.AddRange(New Control() {Me.btnOK, Me.btnCancel})
            Me.Controls.Add(Me.pnlButtons)
            ' Name must be set before ResourceText runs, here and in every Add call, because each
            ' resource key is built from it.
            Me.Name = strName
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_490, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Nothing, objParameterInfo.HelpFolderPath, True)
            ' An empty control name gives the form's own key, e.g.
            ' "GUI.Setting.Authentication.AuthServer.FEditIccServerGroup".
            Me.Text = ResourceText("")
        End Sub

        Protected Function ResourceText(ByVal strControl As String) As String
            ' For example, Name "FEditIccServerGroup" with "lblServerGroupName_Acs" gives
            ' "GUI.Setting.Authentication.AuthServer.FEditIccServerGroup.lblServerGroupName_Acs".
            Return CResource.GetResource("GUI.Setting.Authentication.AuthServer." & Me.Name & If(strControl = "", "", "." & strControl))
        End Function

        ''' <summary>A caption and a text box on the next row; the define item gives the length limit.</summary>
        Protected Function AddText(ByVal strName As String, ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem) As TextBox
            Dim lbl As New Label With {.Name = "lbl" & strName & "_Acs", .Text = ResourceText("lbl" & strName & "_Acs")}
            Dim txt As New TextBox With {.Name = "txt" & strName}
            ' The caption sits 2 pixels lower than the box so its text lines up with the box's
            ' text.
            lbl.SetBounds(12, myNextTop + 2, 164, 20)
            txt.SetBounds(180, myNextTop, 380, 20)
            Dim intMaxLength As Integer
            ' A Nothing define item, a non-numeric MaxLength, or a value of 0 or less leaves the
            ' text box's default limit.
            If objDefineItem IsNot Nothing AndAlso Integer.TryParse(objDefineItem.MaxLength, intMaxLength) AndAlso intMaxLength > 0 Then txt.MaxLength = intMaxLength
            Me.Controls.AddRange(New Control() {lbl, txt})
            myNextTop += 28
            Return txt
        End Function

        ''' <summary>A caption and a drop-down list on the next row.</summary>
        Protected Function AddCombo(ByVal strName As String) As ComboBox
            Dim lbl As New Label With {.Name = "lbl" & strName & "_Acs", .Text = ResourceText("lbl" & strName & "_Acs")}
            Dim cmb As New ComboBox With {.Name = "cmb" & strName, .DropDownStyle = ComboBoxStyle.DropDownList}
            lbl.SetBounds(12, myNextTop + 2, 164, 20)
            cmb.SetBounds(180, myNextTop, 120, 20)
            Me.Controls.AddRange(New Control() {lbl, cmb})
            myNextTop += 28
            Return cmb
        End Function

        ''' <summary>Two choices on the next row; the first one starts chosen.</summary>
        Protected Function AddChoice(ByVal strName As String, ByVal strFirst As String, ByVal strSecond As String) As RadioButton()
            Dim grp As New GroupBox With {.Name = "grp" & strName, .Text = ResourceText("grp" & strName)}
            ' Radio buttons in one GroupBox exclude each other. Their caption keys nest under the
            ' group, e.g. "grpServerKind.rdoWinServer". In the returned array, index 0 is strFirst
            ' and index 1 is strSecond.
            Dim rdo1 As New RadioButton With {.Name = "rdo" & strFirst, .Text = ResourceText("grp" & strName & ".rdo" & strFirst), .Checked = True}
            Dim rdo2 As New RadioButton With {.Name = "rdo" & strSecond, .Text = ResourceText("grp" & strName & ".rdo" & strSecond)}
            grp.SetBounds(12, myNextTop, 548, 48)
            rdo1.SetBounds(12, 18, 260, 24)
            rdo2.SetBounds(280, 18, 260, 24)
            grp.Controls.AddRange(New Control() {rdo1, rdo2})
            Me.Controls.Add(grp)
            myNextTop += 54
            Return New RadioButton() {rdo1, rdo2}
        End Function

        Protected Function AddCheck(ByVal strName As String) As CheckBox
            Dim chk As New CheckBox With {.Name = "chk" & strName & "_Acs", .Text = ResourceText("chk" & strName & "_Acs")}
            chk.SetBounds(12, myNextTop, 548, 24)
            Me.Controls.Add(chk)
            myNextTop += 28
            Return chk
        End Function

        Protected Sub AddRow(ByVal ctl As Control)
            ctl.Location = New Drawing.Point(12, myNextTop)
            Me.Controls.Add(ctl)
            ' The control's Height is read as it stands, so it must be sized before this call; its
            ' width is left as it is.
            myNextTop += ctl.Height + 4
        End Sub

        ''' <summary>Copies the form into the edited entry.</summary>
        Protected MustOverride Sub GUIToObject()

        ''' <summary>The entry's Define.Validater check.</summary>
        Protected MustOverride Function IsValid() As Boolean

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' The entry is written before the check, so after a failed check it already holds the
            ' rejected input while the dialog stays open.
            GUIToObject()
            If Not IsValid() Then
                ' The message comes from Define.Validater's shared error state, so IsValid must
                ' run a Define.Validater check that sets it, as the derived Execute calls do.
                myMessageBox.ShowErrorMsgBackDetail(Utility.CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue), Define.Validater.ErrorFormatPatternValue)
                Return
            End If
            Me.DialogResult = DialogResult.OK
        End Sub
    End Class
End Namespace
