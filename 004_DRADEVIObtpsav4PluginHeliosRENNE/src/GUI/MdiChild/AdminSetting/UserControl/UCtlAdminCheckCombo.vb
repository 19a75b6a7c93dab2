' Shows an on/off check box with a drop-down choice under it and turns their state into two
' strings: GetValue for the stored setting and GetText for the list display. InitControl must run
' first: it stores the messages and the enable mode, fills the combo, and only then attaches the
' combo's change handler, so filling the items on the first call raises no DataChanged. SetData
' then loads the control and keeps a copy of what it was given. GetData reads the live controls
' while the user control is enabled and that copy while it is disabled, and both GetValue and
' GetText build on GetData. User changes are passed on as DataChanged with this control as sender.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' An on/off setting with a choice that belongs to it: check box chkData_Acs, and the combo
    ''' cmbData with its label, enabled with the check box when asked (DoControlEnable). While
    ''' disabled it reports the values last given to SetData, as UCtlAdminCheckText does.
    ''' </summary>
    Public Class UCtlAdminCheckCombo
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised with this control as sender for a change of the check box, and for a change of
        ''' the combo while SetCmbChangedEvents has its handler attached.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblTitleName_Acs As Label
        ''' <summary>
        ''' Not WithEvents: its SelectedValueChanged handler is attached and removed by
        ''' SetCmbChangedEvents, so its items can be replaced without raising DataChanged.
        ''' </summary>
        Friend cmbData As ComboBox
        Friend lblDetail As Label

        ''' <summary>
        ''' Source of the no-setting message that GetText returns while disabled; when it is
        ''' Nothing, that text is empty.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        ''' <summary>
        ''' Text that GetText shows for an unchecked setting in place of myOffMessage, when it is
        ''' not empty.
        ''' </summary>
        Private myDisableValue As String = ""
        ''' <summary>
        ''' Decides whether SetControlEnabled ties the label and combo to the check box; the default
        ''' No leaves their enabled state alone.
        ''' </summary>
        Private myControlEnable As Common.CConst.DoControlEnable = Common.CConst.DoControlEnable.No
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        ''' <summary>
        ''' myCheckInit and myValueInit hold the last SetData arguments, and GetData reports them
        ''' while the control is disabled.
        ''' </summary>
        Private myCheckInit As Boolean
        Private myValueInit As String = ""
        ''' <summary>
        ''' True while the combo handler is attached, so SetCmbChangedEvents never adds it twice and
        ''' never removes it when it is absent.
        ''' </summary>
        Private myComboEvents As Boolean = False

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblTitleName_Acs = New Label()
            Me.cmbData = New ComboBox()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.SetBounds(0, 0, 400, 24)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.SetBounds(20, 32, 160, 20)
            Me.cmbData.Name = "cmbData"
            Me.cmbData.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cmbData.SetBounds(184, 28, 216, 22)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.SetBounds(0, 58, 400, 28)
            Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.lblTitleName_Acs, Me.cmbData, Me.lblDetail})
            Me.Size = New Drawing.Size(404, 90)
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
#End Region

#Region "データセット・ゲット"
        Public Sub SetData(ByVal _Checked As Boolean, ByVal _SelectedValue As String)
            ' The copies are stored before the controls change, so a DataChanged handler that
            ' calls GetData during the assignments below already sees the new values when the
            ' control is disabled.
            myCheckInit = _Checked
            myValueInit = If(_SelectedValue, "")
            ' Setting Checked raises CheckedChanged when the value differs, which reapplies the
            ' enabled state and raises DataChanged; the combo assignment also raises DataChanged
            ' if its handler is attached.
            Me.chkData_Acs.Checked = _Checked
            ' If the combo ends up with no selected value, GetData falls back to myValueInit.
            Me.cmbData.SelectedValue = myValueInit
            ' Called again for the case where Checked did not change and so no CheckedChanged ran.
            SetControlEnabled()
        End Sub

        Public Sub GetData(ByRef _Checked As Boolean, ByRef _SelectedValue As String)
            ' Me.Enabled is the user control's own state, not that of the check box or combo,
            ' which SetControlEnabled may switch off while the setting still counts.
            If Me.Enabled Then
                _Checked = Me.chkData_Acs.Checked
                ' A combo without a selected value reports the SetData value rather than an empty
                ' string.
                _SelectedValue = If(Me.cmbData.SelectedValue Is Nothing, myValueInit, Convert.ToString(Me.cmbData.SelectedValue))
            Else
                _Checked = myCheckInit
                _SelectedValue = myValueInit
            End If
        End Sub

        Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _SelectedValue As String) As String
            ' Example: checked with value "1" gives "True", DATA_SEPARATER, "1"; unchecked gives
            ' just "False", so the combo value is dropped and changing it while off leaves the
            ' result unchanged.
            If _Checked Then Return Convert.ToString(_Checked) & GUI.Common.CConst.DATA_SEPARATER & _SelectedValue
            Return Convert.ToString(_Checked)
        End Function

        Public Function GetValue() As String
            Dim blnChecked As Boolean
            Dim strValue As String = ""
            GetData(blnChecked, strValue)
            Return CreateValueList(blnChecked, strValue)
        End Function

        Public Function GetText() As String
            ' Shows the value when the control is enabled, or while it is disabled when the
            ' DoDispValueOnSpread mode asks for it.
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim blnChecked As Boolean
                Dim strValue As String = ""
                GetData(blnChecked, strValue)
                ' The shown choice is cmbData.Text, the item's display text, read from the combo
                ' itself rather than from GetData's value.
                If blnChecked Then Return myOnMessage & GUI.Common.CConst.DISP_SEPARATER & Me.cmbData.Text
                ' An unchecked setting shows myDisableValue when InitControl gave one, and the off
                ' message otherwise.
                If myDisableValue <> "" Then Return myDisableValue
                Return myOffMessage
            End If
            ' Disabled with display off: the parameter's no-setting message, or an empty string
            ' when there is no parameter info.
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function

        ''' <summary>Whether a change of the combo raises DataChanged (off while its items are replaced).</summary>
        Public Sub SetCmbChangedEvents(ByVal blnOn As Boolean)
            If blnOn AndAlso Not myComboEvents Then
                AddHandler Me.cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
            ElseIf Not blnOn AndAlso myComboEvents Then
                RemoveHandler Me.cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
            End If
            myComboEvents = blnOn
        End Sub
#End Region

        Private Sub SetControlEnabled()
            ' With the mode off nothing is assigned, so the label and combo keep whatever enabled
            ' state they had.
            If Common.CConst.GetDoControlEnable(myControlEnable) Then
                Me.lblTitleName_Acs.Enabled = Me.chkData_Acs.Checked
                Me.cmbData.Enabled = Me.chkData_Acs.Checked
            End If
        End Sub

        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            SetControlEnabled()
            ' Raised after SetControlEnabled, so a listener sees the enabled state already in step
            ' with the check box.
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal aryComboList As ArrayList, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strOnMessage As String, _
                               ByVal strOffMessage As String, _
                               ByVal strDisableValue As String, _
                               ByVal enmControlEnable As Common.CConst.DoControlEnable, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            ' Nothing is stored as an empty string, so GetText's test for an empty disable value
            ' works.
            myDisableValue = If(strDisableValue, "")
            myControlEnable = enmControlEnable
            myDispSpread = enmDispSpread
            ' On the first call the combo handler is not yet attached, so filling the items raises
            ' no DataChanged.
            CFormUtility.SetComboBoxItem(Me.cmbData, aryComboList)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            CComboBox.InitControl(objDefineItem, Me.cmbData, Me.lblTitleName_Acs, objToolTip)
            ' Attached only after the items are in; the guard in SetCmbChangedEvents keeps a
            ' repeated InitControl from adding the handler twice.
            SetCmbChangedEvents(True)
            ' Applies the enable mode just stored to the current check state.
            SetControlEnabled()
        End Sub
#End Region

    End Class

End Namespace
