' Edits a user's administrator rights with an edit switch (chkEdit_Acs), an admin-type switch
' (chkEditAdminType), admin and box-admin checkboxes, an admin-type combo box and network,
' security and authentication checkboxes. SetData fills the controls from a CEmpowermentAuthority
' and per-field CCheckBox/CComboBox flags. Where a flag's Equals is False, it shows that control
' Indeterminate and exposes the edit switch unchecked. SetControlEnable is driven by the edit
' switch, the admin-type switch and the combo box, and decides which controls are editable.
' GetData writes the controls back into the data object and flags only while the control is
' enabled and the edit switch is on.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AuthSetting.UserControl
Public Class UCtlEmpowermentAuthority

    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' IsAdmin and IsBoxAdmin as loaded by SetData; GetData and the Get...Value functions return
    ''' these when the live checkboxes are not read.
    ''' </summary>
    Private myOriginalAdminCheck As Boolean
    Private myOriginalBoxAdminCheck As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property TitleText() As String
        Get
            Return Me.chkAdmin_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkAdmin_Acs.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes the same chkAdmin_Acs text as TitleText.
    ''' </summary>
    Public Property GetAdminText() As String
        Get
            Return Me.chkAdmin_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkAdmin_Acs.Text = Value
        End Set
    End Property

    Public Property GetBoxAdminText() As String
        Get
            Return Me.chkBoxAdmin_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkBoxAdmin_Acs.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' データ設定(システム設定)
    ''' </summary>
    Public Sub SetData(
                  ByVal _CheckedAdminState As CCheckBox, ByVal _CheckedEditAdminTypeState As CCheckBox, ByVal _CheckedBoxAdminState As CCheckBox, _
                  ByVal _CheckedSecurityState As CCheckBox, ByVal _CheckedNetworkState As CCheckBox, ByVal _CheckedAuthenticationState As CCheckBox, _
                  ByVal _CheckedAdminTypeState As CComboBox, ByVal _AdminType As String, ByVal _CheckData As CEmpowermentAuthority, ByVal _Enabled As Boolean, _
                  ByVal m_device As CDevice, ByVal IsAdminTypeIntermediateDefault As Boolean)

        ' Re-enabled on every load, because the branches below may disable it again when values
        ' must first be unlocked through the edit switch.
        Me.chkEditAdminType.Enabled = True
        Me.myOriginalAdminCheck = _CheckData.IsAdmin
        Me.myOriginalBoxAdminCheck = _CheckData.IsBoxAdmin
        'CheckBoxの設定
        If _CheckedEditAdminTypeState.Equals = True Then
            Me.chkEditAdminType.Checked = _CheckData.IsEditAdminType
        Else
            Me.chkEditAdminType.CheckState = CheckState.Indeterminate
        End If
        ' When True, the control opens with the edit switch visible and unchecked. The combo box
        ' is forced to NoAdmin and the detail checkboxes are cleared rather than loaded from
        ' _CheckData.
        If IsAdminTypeIntermediateDefault = True Then ' 中間又はデフォルトの場合は読み取り専用

            Me.chkEdit_Acs.Visible = True
            Me.chkEdit_Acs.Checked = False
            Me.chkEditAdminType.Enabled = False 'チェックボックスをdisableに変更

            If _CheckedBoxAdminState.Equals = True Then
                Me.chkBoxAdmin_Acs.Checked = _CheckData.IsBoxAdmin
            Else
                Me.chkBoxAdmin_Acs.CheckState = CheckState.Indeterminate
            End If

            If _CheckedAdminState.Equals = True Then
                Me.chkAdmin_Acs.Checked = _CheckData.IsAdmin
            Else
                Me.chkAdmin_Acs.CheckState = CheckState.Indeterminate
            End If

            Me.cmbAdminType.SelectedValue = "NoAdmin"
            Me.chkNetwork_Acs.Checked = False
            Me.chkSecurity_Acs.Checked = False
            Me.chkAuthentication_Acs.Checked = False
        ElseIf IsAdminTypeIntermediateDefault = False Then

            ' Hidden but checked, so values are directly editable and read back by GetData, unless
            ' a later check below shows the switch again unchecked.
            Me.chkEdit_Acs.Visible = False
            Me.chkEdit_Acs.Checked = True

            If _CheckedAdminTypeState.Equals = True Then
                ' An empty or Nothing admin type selects NoAdmin; when the combo flag's Equals is
                ' False the combo box keeps whatever selection it already has.
                If String.IsNullOrEmpty(_AdminType) = True Then
                    Me.cmbAdminType.SelectedValue = "NoAdmin"
                Else
                    Me.cmbAdminType.SelectedValue = _AdminType
                End If
            End If

            If _CheckedBoxAdminState.Equals = True AndAlso _CheckedAdminState.Equals = True Then
                Me.chkAdmin_Acs.Checked = _CheckData.IsAdmin
                Me.chkBoxAdmin_Acs.Checked = _CheckData.IsBoxAdmin
            Else
                Me.chkEdit_Acs.Visible = True
                Me.chkEdit_Acs.Checked = False
                Me.chkEditAdminType.Enabled = False 'チェックボックスをdisableに変更

                If _CheckedAdminState.Equals = True Then
                    Me.chkAdmin_Acs.Checked = _CheckData.IsAdmin
                    Me.chkBoxAdmin_Acs.CheckState = CheckState.Indeterminate
                ElseIf _CheckedBoxAdminState.Equals = True Then
                    Me.chkBoxAdmin_Acs.Checked = _CheckData.IsBoxAdmin
                    Me.chkAdmin_Acs.CheckState = CheckState.Indeterminate
                Else
                    Me.chkBoxAdmin_Acs.CheckState = CheckState.Indeterminate
                    Me.chkAdmin_Acs.CheckState = CheckState.Indeterminate
                End If
            End If

            Me.chkNetwork_Acs.Checked = _CheckData.AdminEx.DetailMode.IsNetwork
            Me.chkSecurity_Acs.Checked = _CheckData.AdminEx.DetailMode.IsSecurity
            Me.chkAuthentication_Acs.Checked = _CheckData.AdminEx.DetailMode.IsAuthentication
            ' Any differing detail flag re-exposes the edit switch as in the admin case. Each
            ' differing box is then set Indeterminate on its own, after its value was loaded
            ' above.
            If _CheckedSecurityState.Equals = False OrElse _CheckedNetworkState.Equals = False OrElse _CheckedAuthenticationState.Equals = False Then
                Me.chkEdit_Acs.Visible = True
                Me.chkEdit_Acs.Checked = False
                Me.chkEditAdminType.Enabled = False
            End If
            If _CheckedSecurityState.Equals = False Then
                Me.chkSecurity_Acs.CheckState = CheckState.Indeterminate
            End If
            If _CheckedNetworkState.Equals = False Then
                Me.chkNetwork_Acs.CheckState = CheckState.Indeterminate
            End If
            If _CheckedAuthenticationState.Equals = False Then
                Me.chkAuthentication_Acs.CheckState = CheckState.Indeterminate
            End If

        End If


    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    Public Sub InitControl(ByVal objDefine As Define.Objects.Auth.CAuthUserSetting, ByRef objToolTip As ToolTip)

        UserComponent.CCheckBox.InitControl(Me.chkEdit_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkAdmin_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkBoxAdmin_Acs, objToolTip)
        ' The combo box is initialised with the AdminType definition before SetComboBoxItem fills
        ' its items from CUser.GetAdminTypeItemList.
        UserComponent.CComboBox.InitControl(objDefine.EmpowermentAuthority.AdminEx.AdminType, Me.cmbAdminType, Me.lblAdminType, objToolTip)

        UserComponent.CCheckBox.InitControl(Me.chkNetwork_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkSecurity_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkAuthentication_Acs, objToolTip)

        'コントロールの初期化
        Library.CFormUtility.SetComboBoxItem(Me.cmbAdminType, CUser.GetAdminTypeItemList())

    End Sub

    ''' <summary>
    ''' データ取得
    ''' </summary>
    Public Sub GetData(
                  ByRef _CheckData As CEmpowermentAuthority _
                  , ByRef _ChangeAdminState As CCheckBox _
                  , ByRef _ChangeEditAdminTypeState As CCheckBox _
                  , ByRef _ChangeBoxAdminState As CCheckBox _
                  , ByRef _ChangeSecurityState As CCheckBox _
                  , ByRef _ChangeNetworkState As CCheckBox _
                  , ByRef _ChangeAuthenticationState As CCheckBox _
                  , ByRef _ChangeAdminTypeState As CComboBox _
                  , ByVal m_Device As DataObjectV719.CDevice _
               )

        ' The Else branch restores only IsAdmin and IsBoxAdmin. The admin type, IsEditAdminType,
        ' the detail modes and all state flags stay as passed in.
        If (Me.Enabled = True) And (Me.chkEdit_Acs.Checked = True) Then
            ' AdminType and its Checked state are written only for a non-empty selection, but the
            ' combo flag's Equals is set True in either case.
            If String.IsNullOrEmpty(Me.cmbAdminType.SelectedValue.ToString()) = False Then
                _CheckData.AdminEx.AdminType = Me.cmbAdminType.SelectedValue.ToString()
                _ChangeAdminTypeState.CheckState = CheckState.Checked
            End If
            _ChangeAdminTypeState.Equals = True

            ' Each flag receives the full CheckState, so an untouched Indeterminate box stays
            ' Indeterminate in its flag. The Boolean written below comes from Checked, which
            ' WinForms reports as True for Indeterminate.
            _ChangeAdminState.CheckState = Me.chkAdmin_Acs.CheckState
            _ChangeEditAdminTypeState.CheckState = Me.chkEditAdminType.CheckState
            _ChangeBoxAdminState.CheckState = Me.chkBoxAdmin_Acs.CheckState


            _ChangeNetworkState.CheckState = Me.chkNetwork_Acs.CheckState
            _ChangeSecurityState.CheckState = Me.chkSecurity_Acs.CheckState
            _ChangeAuthenticationState.CheckState = Me.chkAuthentication_Acs.CheckState

            _CheckData.IsBoxAdmin = Me.chkBoxAdmin_Acs.Checked
            _CheckData.IsEditAdminType = Me.chkEditAdminType.Checked
            _CheckData.IsAdmin = Me.chkAdmin_Acs.Checked
            _CheckData.AdminEx.DetailMode.IsSecurity = Me.chkSecurity_Acs.Checked
            _CheckData.AdminEx.DetailMode.IsNetwork = Me.chkNetwork_Acs.Checked
            _CheckData.AdminEx.DetailMode.IsAuthentication = Me.chkAuthentication_Acs.Checked
        Else
            _CheckData.IsAdmin = Me.myOriginalAdminCheck
            _CheckData.IsBoxAdmin = Me.myOriginalBoxAdminCheck
        End If

        ' Runs in both branches, so editability is recomputed after every read-back.
        SetControlEnable()
    End Sub

    ''' <summary>
    ''' データ取得(AdminValue)
    ''' </summary>
    Public Function GetAdminValue() As String
        ' Tests only Me.Enabled, not the edit switch, so the live checkbox is returned even while
        ' the edit switch is off; the result is the text True or False.
        If Me.Enabled Then
            Return Convert.ToString(Me.chkAdmin_Acs.Checked)
        End If
        Return Convert.ToString(Me.myOriginalAdminCheck)
    End Function

    ''' <summary>
    ''' BoxAdmin用のデータ取得
    ''' </summary>
    Public Function GetBoxAdminValue() As String
        If Me.Enabled Then
            Return Convert.ToString(Me.chkBoxAdmin_Acs.Checked)
        End If
        Return Convert.ToString(Me.myOriginalBoxAdminCheck)
    End Function

    ''' <summary>
    ''' Data変更通知
    ''' </summary>
    Private Sub chkAdmin_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only value checkboxes raise DataChanged; the edit switch, admin-type switch and combo
        ' box instead recompute editability through SetControlEnable.
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 編集する
    ''' </summary>
    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlEnable()
    End Sub

    Private Sub chkBoxAdmin_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub SetControlEnable()
        ' Starts from everything disabled except chkEditAdminType, which AllControlDisable enables
        ' exactly when the edit switch is checked.
        Call Me.AllControlDisable()
        If Me.chkEdit_Acs.Checked = True Then
            ' Checked alone is True for Indeterminate, so the CheckState test sends a mixed
            ' admin-type switch down the chkAdmin_Acs path. Example: with the edit switch on, the
            ' admin-type switch Checked and the combo on AdminIndividual, the label, combo, three
            ' detail boxes and box admin are enabled, while chkAdmin_Acs stays disabled. With
            ' NoAdmin or AdminAll, the detail boxes stay disabled.
            If (Me.chkEditAdminType.Checked = True AndAlso Me.chkEditAdminType.CheckState <> CheckState.Indeterminate) Then
                Me.lblAdminType.Enabled = True
                Me.cmbAdminType.Enabled = True
                Me.chkAuthentication_Acs.Enabled = False
                Me.chkNetwork_Acs.Enabled = False
                Me.chkSecurity_Acs.Enabled = False
                If Me.cmbAdminType.SelectedValue.ToString() = "NoAdmin" Then

                End If
                If Me.cmbAdminType.SelectedValue.ToString() = "AdminIndividual" Then

                    Me.chkAuthentication_Acs.Enabled = True
                    Me.chkNetwork_Acs.Enabled = True
                    Me.chkSecurity_Acs.Enabled = True
                End If

                If Me.cmbAdminType.SelectedValue.ToString() = "AdminAll" Then

                End If
            Else
                ' Without a definite admin-type switch, the single admin checkbox is editable
                ' instead of the combo box.
                Me.chkAdmin_Acs.Enabled = True
            End If

            ' Box admin is editable whenever the edit switch is on, on both paths above.
            Me.chkBoxAdmin_Acs.Enabled = True

        End If
    End Sub


    Private Sub AllControlDisable()
        ' With the edit switch off nothing here is editable, including the admin-type switch. With
        ' it on, the switch is enabled even if SetData disabled it.
        If Me.chkEdit_Acs.Checked = False Then
            Me.chkEditAdminType.Enabled = False
        Else
            Me.chkEditAdminType.Enabled = True
        End If
        Me.chkAdmin_Acs.Enabled = False
        Me.chkAuthentication_Acs.Enabled = False
        Me.chkNetwork_Acs.Enabled = False
        Me.chkSecurity_Acs.Enabled = False

        Me.chkBoxAdmin_Acs.Enabled = False

        Me.cmbAdminType.Enabled = False
        Me.lblAdminType.Enabled = False

    End Sub

    ''' <summary>
    ''' A new admin type can lock or unlock the detail checkboxes, so editability is recomputed.
    ''' </summary>
    Private Sub cmbAdminType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlEnable()
    End Sub

    Private Sub chkSecurity_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub chkNetwork_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub chkAuthentication_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Toggling the admin-type switch moves editing between chkAdmin_Acs and the combo box.
    ''' </summary>
    Private Sub chkEditAdminType_CheckedChanged(sender As Object, e As EventArgs)
        SetControlEnable()
    End Sub
End Class
End Namespace
