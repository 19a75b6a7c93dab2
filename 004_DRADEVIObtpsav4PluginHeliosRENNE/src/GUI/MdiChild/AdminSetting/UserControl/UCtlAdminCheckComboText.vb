' Shows a check box, a drop-down choice and a text box whose editing depends on the choice, and
' turns them into a stored value string (GetValue) and a list display (GetText). InitControl must
' come first: it stores the messages, the enable mode and the default choice, fills the combo and
' sets up the text box. SetData then loads the three values, keeps copies of them and records
' which combo value unlocks the text. GetData reads the live controls while the control is enabled
' and those copies while it is disabled. SetControlEnabled runs after every change of check box or
' choice, and every change of the three inputs raises DataChanged.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' An on/off setting with a choice and a free text (e.g. scan file names: use the initial
    ''' setting, what to add, and the string to add). The text (txtName) is editable only while the
    ''' choice is the one named by SetData's fourth argument (e.g. "AnyString"). While disabled it
    ''' reports the values last given to SetData.
    ''' </summary>
    Public Class UCtlAdminCheckComboText
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblTitleName_Acs As Label
        ''' <summary>
        ''' Bound through Handles, so its change handler runs from construction on, unlike the combo
        ''' of UCtlAdminCheckCombo.
        ''' </summary>
        Friend WithEvents cmbData As ComboBox
        Friend lblName_Acs As Label
        Friend WithEvents txtName As PsaInputText
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        ''' <summary>
        ''' Choice that SetData uses when it is given none; InitControl sets it, so InitControl must
        ''' run before SetData for it to apply.
        ''' </summary>
        Private myDefaultValue As String = ""
        ''' <summary>
        ''' The combo value under which the free text counts: it enables txtName, and GetValue
        ''' stores and GetText shows the text.
        ''' </summary>
        Private myTextValue As String = ""
        Private myControlEnable As Common.CConst.DoControlEnable = Common.CConst.DoControlEnable.No
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        ''' <summary>
        ''' myCheckInit, myValueInit and myTextInit are the last SetData values, reported by GetData
        ''' while the control is disabled.
        ''' </summary>
        Private myCheckInit As Boolean
        Private myValueInit As String = ""
        Private myTextInit As String = ""

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblTitleName_Acs = New Label()
            Me.cmbData = New ComboBox()
            Me.lblName_Acs = New Label()
            Me.txtName = New PsaInputText()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.SetBounds(0, 0, 400, 24)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.SetBounds(20, 32, 160, 20)
            Me.cmbData.Name = "cmbData"
            Me.cmbData.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cmbData.SetBounds(184, 28, 216, 22)
            Me.lblName_Acs.Name = "lblName_Acs"
            Me.lblName_Acs.SetBounds(20, 60, 160, 20)
            Me.txtName.Name = "txtName"
            Me.txtName.Location = New Drawing.Point(184, 56)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.SetBounds(0, 86, 400, 28)
            Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.lblTitleName_Acs, Me.cmbData, Me.lblName_Acs, Me.txtName, Me.lblDetail})
            Me.Size = New Drawing.Size(404, 118)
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

        Public Property NameLabelText() As String
            Get
                Return Me.lblName_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblName_Acs.Text = Value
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
        ''' <summary>strTextValue is the choice whose text txtName holds.</summary>
        Public Sub SetData(ByVal _Checked As Boolean, ByVal _SelectedValue As String, ByVal _Text As String, ByVal strTextValue As String)
            ' Stored first because the assignments below raise change events whose handlers call
            ' SetControlEnabled, which compares the choice with myTextValue.
            myTextValue = If(strTextValue, "")
            myCheckInit = _Checked
            ' Example: an empty or Nothing value with default "A" selects "A", and "A" is also
            ' what GetData reports while the control is disabled.
            myValueInit = If(String.IsNullOrEmpty(_SelectedValue), myDefaultValue, _SelectedValue)
            myTextInit = If(_Text, "")
            Me.chkData_Acs.Checked = _Checked
            Me.cmbData.SelectedValue = myValueInit
            Me.txtName.Text = myTextInit
            ' Called again in case no assignment raised a change event, so the enabled state
            ' follows the new values either way.
            SetControlEnabled()
        End Sub

        Public Sub GetData(ByRef _Checked As Boolean, ByRef _SelectedValue As String, ByRef _Text As String)
            If Me.Enabled Then
                _Checked = Me.chkData_Acs.Checked
                ' With no selected value, the SetData value is used.
                _SelectedValue = If(Me.cmbData.SelectedValue Is Nothing, myValueInit, Convert.ToString(Me.cmbData.SelectedValue))
                _Text = Me.txtName.Text
            Else
                _Checked = myCheckInit
                _SelectedValue = myValueInit
                _Text = myTextInit
            End If
        End Sub

        Public Function GetValue() As String
            Dim blnChecked As Boolean
            Dim strValue As String = ""
            Dim strText As String = ""
            GetData(blnChecked, strValue, strText)
            ' Example: checked, a choice equal to myTextValue and text "abc" give "True", the
            ' value and "abc" joined by DATA_SEPARATER; any other choice gives only "True" and the
            ' value. The choice is kept even when unchecked, unlike UCtlAdminCheckCombo, and the
            ' text is kept only under the text choice.
            If strValue = myTextValue Then Return String.Join(GUI.Common.CConst.DATA_SEPARATER, New String() {Convert.ToString(blnChecked), strValue, strText})
            Return Convert.ToString(blnChecked) & GUI.Common.CConst.DATA_SEPARATER & strValue
        End Function

        Public Function GetText() As String
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim blnChecked As Boolean
                Dim strValue As String = ""
                Dim strText As String = ""
                GetData(blnChecked, strValue, strText)
                ' An unchecked setting shows only the off message, with no choice or text.
                If Not blnChecked Then Return myOffMessage
                ' The choice is shown by the combo's display text, and the free text follows only
                ' for the text choice.
                If strValue = myTextValue Then Return myOnMessage & GUI.Common.CConst.DISP_SEPARATER & Me.cmbData.Text & GUI.Common.CConst.DISP_SEPARATER & strText
                Return myOnMessage & GUI.Common.CConst.DISP_SEPARATER & Me.cmbData.Text
            End If
            ' Disabled with display off: the no-setting message, or an empty string when there is
            ' no parameter info.
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function
#End Region

        Private Sub SetControlEnabled()
            ' Starts as True, so with the mode off the label and combo are always enabled and only
            ' the text depends on the choice.
            Dim blnOn As Boolean = True
            If Common.CConst.GetDoControlEnable(myControlEnable) Then blnOn = Me.chkData_Acs.Checked
            Me.lblTitleName_Acs.Enabled = blnOn
            Me.cmbData.Enabled = blnOn
            ' Convert.ToString of Nothing is an empty string, so with no selection the text is
            ' enabled only when myTextValue is empty. Example: checked, choice "AnyString" and
            ' myTextValue "AnyString" enable txtName; unchecked under DoControlEnable disables it
            ' whatever the choice.
            Dim blnText As Boolean = blnOn AndAlso Convert.ToString(Me.cmbData.SelectedValue) = myTextValue
            Me.lblName_Acs.Enabled = blnText
            Me.txtName.Enabled = blnText
        End Sub

        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            SetControlEnabled()
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbData.SelectedValueChanged
            ' Moving to or from the text choice must re-evaluate txtName's enabled state before
            ' listeners are told.
            SetControlEnabled()
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
            ' Every text change is passed on, so listeners hear of each edit.
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        ''' <summary>strDefaultValue is chosen when the setting holds none; objDefineText defines the free text.</summary>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal aryComboList As ArrayList, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strOnMessage As String, _
                               ByVal strOffMessage As String, _
                               ByVal strTitle As String, _
                               ByVal enmControlEnable As Common.CConst.DoControlEnable, _
                               ByVal strDefaultValue As String, _
                               ByVal objDefineText As Define.Objects.Defines.Parameter.CDefineItem, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            myControlEnable = enmControlEnable
            ' Nothing becomes an empty string, and an empty default leaves SetData's empty choice
            ' as it is.
            myDefaultValue = If(strDefaultValue, "")
            myDispSpread = enmDispSpread
            ' An empty title keeps the label text set through LabelText.
            If strTitle <> "" Then Me.lblTitleName_Acs.Text = strTitle
            ' Fills the choices that SetData's selected value and myTextValue are matched against.
            CFormUtility.SetComboBoxItem(Me.cmbData, aryComboList)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            CComboBox.InitControl(objDefineItem, Me.cmbData, Me.lblTitleName_Acs, objToolTip)
            ' The free text is set up from its own definition, objDefineText, with lblName_Acs as
            ' its label, apart from the combo's objDefineItem.
            Me.txtName.InitControl(objDefineText, PsaInputText.ControlType.All, Me.lblName_Acs, Nothing, objToolTip)
            ' myTextValue still holds its earlier value here (empty before the first SetData), so
            ' the text's state is settled only once SetData runs.
            SetControlEnabled()
        End Sub
#End Region

    End Class

End Namespace
