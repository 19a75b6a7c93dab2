' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.UserControl
    ''' <summary>
    ''' A titled text entry of the account edit dialogs that may edit several accounts at once: the
    ''' merge state (Parameter.CTextBox) says whether the accounts agree; when they do not, the box
    ''' starts empty and GetData leaves their own values unless something was typed.
    ''' </summary>
    Public Class UCtlInputText
        Inherits System.Windows.Forms.UserControl

        Friend WithEvents lblTitle_Acs As Label
        Friend WithEvents txtData As GUI.UserComponent.PsaInputText
        Private myShownText As String = ""

        Public Sub New()
            MyBase.New()
            lblTitle_Acs = New Label With {.Name = "lblTitle_Acs", .AutoSize = False}
            txtData = New GUI.UserComponent.PsaInputText With {.Name = "txtData"}
            lblTitle_Acs.SetBounds(0, 4, 150, 20)
            txtData.SetBounds(152, 0, 300, 22)
            txtData.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
            Me.Controls.Add(lblTitle_Acs)
            Me.Controls.Add(txtData)
            Me.Height = 26
        End Sub

        Public Property LabelTitle() As String
            Get
                Return lblTitle_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblTitle_Acs.Text = Value
            End Set
        End Property

        Public Property LabelSupplement() As String
            Get
                Return txtData.SupplementText
            End Get
            Set(ByVal Value As String)
                txtData.SupplementText = Value
            End Set
        End Property

        Public Property PasswordChar() As Char
            Get
                Return txtData.PasswordChar
            End Get
            Set(ByVal Value As Char)
                txtData.PasswordChar = Value
            End Set
        End Property

        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal enmControlType As GUI.UserComponent.PsaInputText.ControlType, _
                               ByVal objLabelNecessary As Label, ByVal objToolTip As ToolTip)
            txtData.InitControl(objDefineItem, enmControlType, lblTitle_Acs, objLabelNecessary, objToolTip)
        End Sub

        Public Sub SetData(ByVal strValue As String, ByVal objState As GUI.Setting.Authentication.Parameter.CTextBox)
            txtData.Text = If(objState.Equals, strValue, "")
            myShownText = txtData.Text
        End Sub

        ''' <summary>Typed text is taken (and makes the accounts agree); untouched text keeps the state.</summary>
        Public Sub GetData(ByRef strValue As String, ByVal objState As GUI.Setting.Authentication.Parameter.CTextBox)
            If txtData.Text <> myShownText Then
                strValue = txtData.Text
                objState.Equals = True
            ElseIf objState.Equals Then
                strValue = txtData.Text
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
            MyBase.OnGotFocus(e)
            txtData.Focus()
        End Sub
    End Class
End Namespace
