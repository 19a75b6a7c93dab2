' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.MdiChild.AuthSetting.UserControl
    ''' <summary>
    ''' Reconnection to the authentication server: off (rdoNone) or every txtReconnectTime minutes
    ''' (rdoInterval); the time box takes its range from the define item.
    ''' </summary>
    Public Class UCtlSelectServerReconnecting
        Inherits System.Windows.Forms.UserControl

        Friend WithEvents lblTitle As Label
        Friend WithEvents rdoNone As RadioButton
        Friend WithEvents rdoInterval As RadioButton
        Friend WithEvents txtReconnectTime As GUI.UserComponent.PsaInputText
        Private myParameterInfo As CParameterInfo

        Public Sub New()
            MyBase.New()
            ' The title sits at the left and sizes itself. The radio buttons start at x 160, and
            ' the time box shares rdoInterval's row.
            lblTitle = New Label With {.Name = "lblTitle", .AutoSize = True, .Location = New System.Drawing.Point(0, 4)}
            rdoNone = New RadioButton With {.Name = "rdoNone", .Text = Library.CResource.GetResource("Function_Off", "", "Off")}
            rdoInterval = New RadioButton With {.Name = "rdoInterval", .Text = Library.CResource.GetResource("Function_On", "", "On")}
            txtReconnectTime = New GUI.UserComponent.PsaInputText With {.Name = "txtReconnectTime"}
            rdoNone.SetBounds(160, 0, 100, 24)
            rdoInterval.SetBounds(160, 26, 100, 24)
            txtReconnectTime.SetBounds(264, 26, 120, 22)
            Me.Controls.AddRange(New Control() {lblTitle, rdoNone, rdoInterval, txtReconnectTime})
            Me.Height = 52
        End Sub

        Public Property TitleText() As String
            Get
                Return lblTitle.Text
            End Get
            Set(ByVal Value As String)
                lblTitle.Text = Value
            End Set
        End Property

        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal enmControlType As GUI.UserComponent.PsaInputText.ControlType, _
                               ByVal objLabelNecessary As Label, ByVal objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            ' lblTitle also serves as the caption label the time box is bound to.
            txtReconnectTime.InitControl(objDefineItem, enmControlType, lblTitle, objLabelNecessary, objToolTip)
            GUI.UserComponent.CRadioButton.InitControl(rdoNone, objToolTip)
            GUI.UserComponent.CRadioButton.InitControl(rdoInterval, objToolTip)
        End Sub

        ''' <summary>
        ''' Unlike the other panels here, this one keeps no original values and takes no enabled
        ''' flag, and the time string is shown exactly as given.
        ''' </summary>
        Public Sub SetData(ByVal blnReconnect As Boolean, ByVal strIntervalTime As String)
            rdoInterval.Checked = blnReconnect
            ' Both radios are set so that exactly one is checked whatever the previous state: True
            ' selects rdoInterval and False selects rdoNone.
            rdoNone.Checked = Not blnReconnect
            txtReconnectTime.Text = strIntervalTime
            ' Set directly because rdoInterval_CheckedChanged only runs when Checked actually
            ' changes, so it does not run when False is loaded over False.
            txtReconnectTime.Enabled = blnReconnect
        End Sub

        ''' <summary>
        ''' Choosing rdoNone unchecks rdoInterval in the same container, so this one handler covers
        ''' both radios. No change is passed to the owner, since the class declares no event.
        ''' </summary>
        Private Sub rdoInterval_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoInterval.CheckedChanged
            txtReconnectTime.Enabled = rdoInterval.Checked
        End Sub
    End Class
End Namespace
