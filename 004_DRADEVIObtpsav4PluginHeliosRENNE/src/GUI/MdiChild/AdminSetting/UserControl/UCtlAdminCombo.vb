' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' Labelled drop-down list that remembers the value it was loaded with. Call InitControl before
    ''' SetData so the items exist.
    ''' </summary>
    Public Class UCtlAdminCombo
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Private myParameterInfo As CParameterInfo

        ''' <summary>
        ''' Last value passed to SetData. It is returned when nothing is selected or the control is
        ''' disabled.
        ''' </summary>
        Private myOriginalSelectedValue As String
        Private myDispSpread As CConst.DoDispValueOnSpread

        Public Sub New()
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            Me.InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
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

        Public Overloads Sub SetData(ByVal _SelectedValue As String)
            'Combo
            Me.cmbData.SelectedValue = _SelectedValue
            myOriginalSelectedValue = _SelectedValue
        End Sub

        Public Overloads Sub GetData(ByRef _SelectedValue As String)
            'Combo
            If (Me.cmbData.SelectedValue IsNot Nothing) Then
                ' Returns the value of the selected item, not its display text.
                _SelectedValue = Convert.ToString(Me.cmbData.SelectedValue)
            Else
                _SelectedValue = myOriginalSelectedValue
            End If
        End Sub

        Public Overloads Function GetText() As String
            If (Me.Enabled = True) Or (CConst.GetDoDispValueOnSpread(myDispSpread) = True) Then
                ' Shows the display text of the selected item, not its value.
                Return Me.cmbData.Text
            End If
            Return myParameterInfo.GetNoSettingMessage()
        End Function

        Public Overloads Function GetValue() As String
            If (Me.Enabled = True) Then
                ' With no selection this returns an empty string, not the original value.
                Return Convert.ToString(Me.cmbData.SelectedValue)
            End If
            Return myOriginalSelectedValue
        End Function

        Public Function GetDefaultValue(ByRef _SelectedValue As String) As String
            If (Me.Enabled = True) Then
                ' The argument comes back unchanged when the control is enabled.
                Return _SelectedValue
            End If
            Return myOriginalSelectedValue
        End Function

        Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Public Sub InitControl(ByVal objDefineItem As HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem, ByVal aryComboList As ArrayList, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread

            'Combo
            Call CFormUtility.SetComboBoxItem(Me.cmbData, aryComboList)

            Call CComboBox.InitControl(objDefineItem, Me.cmbData, Me.lblTitle_Acs, objToolTip)
            ' Attached after the items are loaded, so filling the list raises no DataChanged.
            ' Calling InitControl twice would raise the event twice per change.
            AddHandler Me.cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
        End Sub
    End Class
End Namespace
