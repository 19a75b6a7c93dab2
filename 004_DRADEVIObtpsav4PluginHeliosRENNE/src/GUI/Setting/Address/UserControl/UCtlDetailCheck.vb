' Shows one yes/no option as a check box above its help label and reads it back for saving and for
' list display. SetData loads the value and remembers it. GetData returns the box's state only
' while the control is enabled and falls back to that remembered value when it is disabled.
' InitControl supplies the on/off texts, parameter info and display mode used by GetText(), so it
' must be called before GetText() is relied on. DataChanged forwards every change of the box,
' including changes made by SetData.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl

    ''' <summary>
    ''' One on/off option of a program key's detail settings: the check box (chkData_Acs) and its
    ''' help text (lblDetail). A disabled option reports the value given to SetData.
    ''' </summary>
    Public Class UCtlDetailCheck
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        ''' <summary>
        ''' Value last given to SetData; it is what GetData reports while the control is disabled.
        ''' </summary>
        Private myOriginalValue As Boolean
        ''' <summary>
        ''' Decides whether a disabled option still shows its on/off text in the list; it stays Yes
        ''' unless InitControl is given another value.
        ''' </summary>
        Private myDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread = GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread.Yes

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.Dock = DockStyle.Top
            Me.chkData_Acs.Height = 24
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.Dock = DockStyle.Top
            Me.lblDetail.Height = 20
            ' Both controls dock to the top and the one added last docks first, so the check box
            ' sits above the help label; swapping the two Add calls swaps them.
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.chkData_Acs)
            Me.Size = New Drawing.Size(400, 48)
            Me.ResumeLayout(False)
        End Sub

        Public Property TitleText() As String
            Get
                Return Me.chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkData_Acs.Text = Value
            End Set
        End Property

        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

        Public Sub SetData(ByVal _Value As Boolean)
            Me.chkData_Acs.Checked = _Value
            myOriginalValue = _Value
        End Sub

        Public Function GetData() As Boolean
            ' Example: SetData(True), then the user clears the box, then the control is disabled;
            ' GetData now returns True.
            If Me.Enabled Then Return Me.chkData_Acs.Checked
            Return myOriginalValue
        End Function

        Public Function GetValue() As String
            ' Gives "True" or "False", as Convert.ToString writes a Boolean.
            Return Convert.ToString(GetData())
        End Function

        ''' <summary>The on or off text given, as the list shows the value.</summary>
        Public Function GetText(ByVal strOnMessage As String, ByVal strOffMessage As String) As String
            If GetData() Then Return strOnMessage
            Return strOffMessage
        End Function

        ''' <summary>The value as the list shows it, with the messages given to InitControl.</summary>
        Public Function GetText() As String
            ' Enabled options, and disabled ones whose display mode allows it, show the on or off
            ' message. Other disabled options show the parameter info's no-setting text, or ""
            ' when no parameter info was given.
            If Me.Enabled OrElse GUI.MdiChild.AdminSetting.Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Return GetText(myOnMessage, myOffMessage)
            End If
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function

        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Public Sub InitControl(ByRef objToolTip As ToolTip)
            ' A Nothing tool tip leaves the check box as it is.
            If objToolTip IsNot Nothing Then CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
        End Sub

        Public Sub InitControl(ByVal strOnMessage As String, ByVal strOffMessage As String, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread = GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread.Yes)
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            InitControl(objToolTip)
        End Sub

    End Class

End Namespace
