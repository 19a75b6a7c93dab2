' Builds a small dialog in code that asks for the kind of a new authentication server and maps the
' checked radio button to a kind string. The constructor creates the controls, registers each
' radio button in myButtons under its kind string, and lays the buttons out in that dictionary's
' order. AuthServerType reads and writes the selection through the same dictionary.
Namespace GUI.Setting.Authentication.AuthServer
    ''' <summary>
    ''' The kind of a new authentication server: Active Directory (rdoAD), NTLM v1 (rdoSmb),
    ''' NTLM v2 (rdoSmb2) or LDAP (rdoLdap). AuthServerType is the kind as the server entry names
    ''' it ("ActiveDirectory", "Ntlm", "Ntlmv2", "Ldap").
    ''' </summary>
    Public Class FSelectMode
        Inherits System.Windows.Forms.Form

        Friend WithEvents rdoAD As RadioButton
        Friend WithEvents rdoSmb As RadioButton
        Friend WithEvents rdoSmb2 As RadioButton
        Friend WithEvents rdoLdap As RadioButton
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend WithEvents ToolTip1 As ToolTip
        Private myButtons As Dictionary(Of String, RadioButton)

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
            MyBase.New()
            rdoAD = New RadioButton With {.Name = "rdoAD"}
            rdoSmb = New RadioButton With {.Name = "rdoSmb"}
            rdoSmb2 = New RadioButton With {.Name = "rdoSmb2"}
            rdoLdap = New RadioButton With {.Name = "rdoLdap"}
            btnOK = New Button With {.Name = "btnOK", .DialogResult = DialogResult.OK}
            btnCancel = New Button With {.Name = "btnCancel", .DialogResult = DialogResult.Cancel}
            ToolTip1 = New ToolTip
            ' The order of these entries sets both the top-to-bottom layout and the order in which
            ' the getter searches for the checked button.
            myButtons = New Dictionary(Of String, RadioButton) From {{"ActiveDirectory", rdoAD}, {"Ntlm", rdoSmb}, {"Ntlmv2", rdoSmb2}, {"Ldap", rdoLdap}}
            Dim intTop As Integer = 16
            ' Each button sits 28 pixels below the previous one. With four buttons, intTop ends at
            ' 16 + 4 × 28 = 128, so the OK and Cancel buttons go at top 136.
            For Each objButton As RadioButton In myButtons.Values
                objButton.SetBounds(24, intTop, 320, 24)
                Me.Controls.Add(objButton)
                intTop += 28
            Next
            btnOK.SetBounds(158, intTop + 8, 108, 26)
            btnCancel.SetBounds(274, intTop + 8, 108, 26)
            Me.Controls.Add(btnOK)
            Me.Controls.Add(btnCancel)
            Me.Name = "FSelectMode"
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, Nothing, _ParameterInfo.HelpFolderPath, True)
            rdoAD.Checked = True
        End Sub

        Public Property AuthServerType() As String
            Get
                For Each objPair As KeyValuePair(Of String, RadioButton) In myButtons
                    If objPair.Value.Checked Then
                        Return objPair.Key
                    End If
                Next
                ' This is the result when no button is checked.
                Return "ActiveDirectory"
            End Get
            Set(ByVal Value As String)
                ' A kind string not in the dictionary is ignored, and the current selection stays
                ' as it was.
                If myButtons.ContainsKey(Value) Then
                    myButtons(Value).Checked = True
                End If
            End Set
        End Property
    End Class
End Namespace
