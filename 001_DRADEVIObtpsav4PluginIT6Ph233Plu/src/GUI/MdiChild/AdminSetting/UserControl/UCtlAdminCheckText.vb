' Loads a switch and a text with SetData, keeps that pair as the loaded state, and reports either
' the live controls or, while disabled, the loaded pair through GetData. GetValue turns the pair
' into the comparison string with CreateValueList. GetText turns it into the list text, masking a
' password-style text and choosing between the on, off and disable messages. InitControl stores
' those messages, the enable and display modes and the read-only mode, and sets up the text box.
' The check box and text box changes both surface as DataChanged.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' An on/off value (chkData_Acs) with a text value under it (lblTitleName_Acs, txtItem) that
    ''' counts only while it is on, and the help text (lblDetail). The pair is compared as
    ''' "True,&lt;text&gt;" or "False" (CreateValueList / GetValue), as UCtlAdminCheckTimeRange does.
    ''' </summary>
    Public Class UCtlAdminCheckText
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblTitleName_Acs As Label
        Friend WithEvents txtItem As PsaInputText
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        ''' <summary>
        ''' An optional off-state text for the list; when non-empty it replaces the off message in
        ''' GetText.
        ''' </summary>
        Private myDisableValue As String = ""
        Private myControlEnable As Common.CConst.DoControlEnable = Common.CConst.DoControlEnable.No
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        ''' <summary>
        ''' The pair last passed to SetData, reported by GetData while the control is disabled.
        ''' </summary>
        Private myCheckInit As Boolean
        Private myTextInit As String = ""

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblTitleName_Acs = New Label()
            Me.txtItem = New PsaInputText()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.Location = New Drawing.Point(0, 0)
            Me.chkData_Acs.Size = New Drawing.Size(400, 24)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.Location = New Drawing.Point(20, 30)
            Me.lblTitleName_Acs.Size = New Drawing.Size(160, 20)
            Me.txtItem.Name = "txtItem"
            Me.txtItem.Location = New Drawing.Point(184, 28)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.Location = New Drawing.Point(0, 56)
            Me.lblDetail.Size = New Drawing.Size(400, 28)
            Me.Controls.Add(Me.chkData_Acs)
            Me.Controls.Add(Me.lblTitleName_Acs)
            Me.Controls.Add(Me.txtItem)
            Me.Controls.Add(Me.lblDetail)
            Me.Size = New Drawing.Size(404, 88)
            Me.ResumeLayout(False)
        End Sub

#Region "外部で使用するプロパティ"
        Public Property CheckText() As String
            Get
                Return Me.chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkData_Acs.Text = Value
            End Set
        End Property

        Public Property LabelText() As String
            Get
                Return Me.lblTitleName_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblTitleName_Acs.Text = Value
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

        Public Property PasswordChar() As Char
            Get
                Return Me.txtItem.PasswordChar
            End Get
            Set(ByVal Value As Char)
                Me.txtItem.PasswordChar = Value
            End Set
        End Property
#End Region

#Region "データセット・ゲット"
        ''' <summary>
        ''' The controls are set before the stored copies, and changing Checked or Text raises
        ''' DataChanged, so a listener reading during SetData sees the new controls. A Nothing value
        ''' is stored and shown as an empty string.
        ''' </summary>
        Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String)
            Me.chkData_Acs.Checked = _Checked
            Me.txtItem.Text = If(_Value, "")
            myCheckInit = _Checked
            myTextInit = If(_Value, "")
            SetControlEnabled()
        End Sub

        ''' <summary>
        ''' While disabled, the values given to SetData are reported.
        ''' </summary>
        Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String)
            If Me.Enabled Then
                _Checked = Me.chkData_Acs.Checked
                _Value = Me.txtItem.Text
            Else
                _Checked = myCheckInit
                _Value = myTextInit
            End If
        End Sub

        ''' <summary>
        ''' The text is dropped when the switch is off, so two off states with different texts
        ''' compare equal. For example, (True, "abc") gives "True,abc" and (False, "abc") gives
        ''' "False".
        ''' </summary>
        Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
            If _Checked Then
                Return Convert.ToString(_Checked) & "," & _Value
            End If
            Return Convert.ToString(_Checked)
        End Function

        Public Function GetValue() As String
            Dim blnChecked As Boolean
            Dim strValue As String = ""
            GetData(blnChecked, strValue)
            Return CreateValueList(blnChecked, strValue)
        End Function

        ''' <summary>
        ''' As the list shows it: the on message with the text, or the off message (the disable
        ''' text when one was given); the no-setting message while disabled, unless the value is to
        ''' be shown on the list anyway.
        ''' </summary>
        Public Function GetText() As String
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim blnChecked As Boolean
                Dim strValue As String = ""
                GetData(blnChecked, strValue)
                If blnChecked Then
                    ' With a password character set, the shown text is a run of asterisks of the
                    ' same length, so "abc" is shown as "***".
                    If Me.txtItem.PasswordChar <> Chr(0) Then strValue = New String("*"c, strValue.Length)
                    Return myOnMessage & GUI.Common.CConst.DISP_SEPARATER & strValue
                End If
                ' The disable text takes precedence over the off message when both exist.
                If myDisableValue <> "" Then Return myDisableValue
                Return myOffMessage
            End If
            ' Reached only when the control is disabled and the display mode hides values.
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function
#End Region

        ''' <summary>
        ''' With DoControlEnable.Yes the text is enabled only while the check box is on.
        ''' </summary>
        Private Sub SetControlEnabled()
            If Common.CConst.GetDoControlEnable(myControlEnable) Then
                Me.lblTitleName_Acs.Enabled = Me.chkData_Acs.Checked
                Me.txtItem.Enabled = Me.chkData_Acs.Checked
            End If
        End Sub

        ''' <summary>
        ''' The enable state is updated before DataChanged is raised, so listeners see the text box
        ''' already enabled or disabled for the new check state.
        ''' </summary>
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            SetControlEnabled()
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        ''' <summary>
        ''' Stores the messages and modes that GetText and SetControlEnabled read, applies the
        ''' read-only mode, and sets up the check box tool tip and the text box from the item
        ''' definition and the given control type, with the title label passed along.
        ''' </summary>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal enmControlType As PsaInputText.ControlType, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strOnMessage As String, _
                               ByVal strOffMessage As String, _
                               ByVal strDisableValue As String, _
                               ByVal enmControlEnable As Common.CConst.DoControlEnable, _
                               ByVal enmReadOnly As Common.CConst.IsReadOnly, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            ' A Nothing disable text is stored as empty, which GetText treats as no disable text.
            myDisableValue = If(strDisableValue, "")
            myControlEnable = enmControlEnable
            myDispSpread = enmDispSpread
            ' The read-only mode is applied before the text box's own InitControl runs.
            Me.txtItem.TextReadOnly = Common.CConst.GetReadOnly(enmReadOnly)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            Me.txtItem.InitControl(objDefineItem, enmControlType, Me.lblTitleName_Acs, Nothing, objToolTip)
            ' Applies the stored enable mode to the check state as it is now.
            SetControlEnabled()
        End Sub
#End Region

    End Class

End Namespace
