' A caption, a drop-down list of CComboBoxListItem entries and a help line, laid out as one row
' with the help line below it. SetData loads a stored value. GetValue returns the chosen entry's
' ValueMember, or the stored value while the control is disabled or has no selection. InitControl
' fills the list and hands the combo and caption to CComboBox.InitControl. Each change of the
' selected index is passed on as DataChanged, with this control as the sender.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl

    ''' <summary>
    ''' One choice of a program key's detail settings: the caption (lblTitle_Acs), the list
    ''' (cmbData) of CComboBoxListItem entries and the help text (lblDetail). A disabled choice
    ''' reports the value given to SetData.
    ''' </summary>
    Public Class UCtlDetailCombo
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend lblTitle_Acs As Label
        Friend WithEvents cmbData As ComboBox
        Friend lblDetail As Label

        ''' <summary>
        ''' Set only by the five-argument InitControl; while it is Nothing, GetText always returns
        ''' the list's text.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary>
        ''' The value last given to SetData, with Nothing kept as an empty string; GetValue falls
        ''' back to it while the control is disabled or nothing is selected.
        ''' </summary>
        Private myOriginalValue As String = ""
        ''' <summary>
        ''' Starts as Yes, so a control set up through the tooltip-only InitControl keeps this mode.
        ''' </summary>
        Private myDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread = GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread.Yes

        Public Sub New()
            MyBase.New()
            Me.lblTitle_Acs = New Label()
            Me.cmbData = New ComboBox()
            Me.lblDetail = New Label()
            ' The caption is 180 wide at the left, the list starts at x 184 (a 4-pixel gap), and
            ' the help line spans the full 400 width at y 26.
            Me.SuspendLayout()
            Me.lblTitle_Acs.Name = "lblTitle_Acs"
            Me.lblTitle_Acs.Location = New Drawing.Point(0, 3)
            Me.lblTitle_Acs.Size = New Drawing.Size(180, 20)
            Me.cmbData.Name = "cmbData"
            Me.cmbData.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cmbData.Location = New Drawing.Point(184, 0)
            Me.cmbData.Size = New Drawing.Size(216, 20)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.Location = New Drawing.Point(0, 26)
            Me.lblDetail.Size = New Drawing.Size(400, 20)
            Me.Controls.Add(Me.lblTitle_Acs)
            Me.Controls.Add(Me.cmbData)
            Me.Controls.Add(Me.lblDetail)
            Me.Size = New Drawing.Size(400, 48)
            Me.ResumeLayout(False)
        End Sub

        Public Property TitleText() As String
            Get
                Return Me.lblTitle_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblTitle_Acs.Text = Value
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

        ''' <summary>Fills the list; each entry shows its DisplayMember and stands for its ValueMember.</summary>
        Public Sub InitCombo(ByVal aryItems As ArrayList)
            Me.cmbData.DataSource = aryItems
            Me.cmbData.DisplayMember = "DisplayMember"
            Me.cmbData.ValueMember = "ValueMember"
        End Sub

        Public Sub SetData(ByVal _Value As String)
            ' The value is kept even if no entry has it as ValueMember, so a disabled control
            ' still gives back exactly what was loaded; SetData(Nothing) stores "".
            myOriginalValue = If(_Value, "")
            Me.cmbData.SelectedValue = myOriginalValue
        End Sub

        Public Sub GetData(ByRef _Value As String)
            _Value = GetValue()
        End Sub

        Public Function GetValue() As String
            ' Example: enabled with the entry whose ValueMember is "2" selected gives "2";
            ' disabled, or with no selection, gives the value SetData stored.
            If Me.Enabled AndAlso Me.cmbData.SelectedValue IsNot Nothing Then
                Return Convert.ToString(Me.cmbData.SelectedValue)
            End If
            Return myOriginalValue
        End Function

        ''' <summary>The chosen entry's text; while disabled the no-setting message, unless shown anyway.</summary>
        Public Function GetText() As String
            ' The list's text is shown when the control is enabled, when GetDoDispValueOnSpread is
            ' true for myDispSpread, or when there is no CParameterInfo; only a disabled control
            ' without those gets the no-setting message.
            If Me.Enabled OrElse GUI.MdiChild.AdminSetting.Common.CConst.GetDoDispValueOnSpread(myDispSpread) OrElse myParameterInfo Is Nothing Then
                Return Me.cmbData.Text
            End If
            Return myParameterInfo.GetNoSettingMessage()
        End Function

        ''' <summary>
        ''' Runs for selection changes made in code (binding, SetData) as well as by the user.
        ''' </summary>
        Private Sub cmbData_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbData.SelectedIndexChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' Leaves myParameterInfo and myDispSpread as they are and binds no list; InitCombo must be
        ''' called separately.
        ''' </summary>
        Public Sub InitControl(ByRef objToolTip As ToolTip)
            CComboBox.InitControl(Nothing, Me.cmbData, Me.lblTitle_Acs, objToolTip)
        End Sub

        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal aryItems As ArrayList, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread = GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread.Yes)
            ' The info and mode are stored before the list is bound, so a GetText call from a
            ' DataChanged handler during binding already uses them.
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            InitCombo(aryItems)
            CComboBox.InitControl(objDefineItem, Me.cmbData, Me.lblTitle_Acs, objToolTip)
        End Sub

    End Class

End Namespace
