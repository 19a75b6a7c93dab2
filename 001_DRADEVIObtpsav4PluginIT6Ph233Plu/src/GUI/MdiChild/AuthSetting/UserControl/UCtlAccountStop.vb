' Counterpart of plugin 004's UCtlAccountStop (data objects V751 instead of V719).
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Auth

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Edits one boolean setting through a data check box gated by an "edit" check box. SetData either
''' shows the value ready to edit, or shows it as indeterminate and locked until the user ticks the
''' edit box. GetData and GetValue read the data box back or fall back to a stored value, and any
''' change to the data box is raised as DataChanged.
''' </summary>
Public Class UCtlAccountStop

    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Fallback for GetData and GetValue when the control is disabled or, for GetData, when not in
    ''' edit mode.
    ''' </summary>
    Private myOriginalCheck As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property TitleText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkData_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' データ設定
    ''' </summary>
    Public Sub SetData(ByVal _Checked As CCheckBox, ByVal _CheckData As Boolean, ByVal _Enabled As Boolean)
        ' When _Checked.Equals is True, the edit box is hidden and pre-ticked, so the data box
        ' holds the real value and is editable. Otherwise the edit box is shown unticked, and the
        ' data box is indeterminate and disabled until the edit box is ticked.
        If _Checked.Equals = True Then
            Me.Enabled = _Enabled
            'chkEditのみ非表示にする
            Me.chkEdit_Acs.Visible = False
            Me.chkEdit_Acs.Checked = True

            'データの設定
            Me.chkData_Acs.Checked = _CheckData
            Me.chkData_Acs.Visible = True
        Else
            Me.chkEdit_Acs.Visible = True
            Me.chkEdit_Acs.Checked = False
            Me.chkData_Acs.Checked = True
            ' In WinForms Checked stays True for Indeterminate, so setting Checked first and then
            ' Indeterminate does not change Checked a second time.
            Me.chkData_Acs.CheckState = CheckState.Indeterminate
            Me.chkData_Acs.Visible = True
            Me.chkData_Acs.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    Public Sub InitControl(ByVal objDefine As CAuthUserSetting, ByRef objToolTip As ToolTip)
        ' Both overloads do the same setup, wiring only the edit check box to the tooltip,
        ' whatever definition object is passed.
        UserComponent.CCheckBox.InitControl(Me.chkEdit_Acs, objToolTip)
    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    Public Sub InitControl(ByVal objDefine As CTrackSetting, ByRef objToolTip As ToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkEdit_Acs, objToolTip)
    End Sub


    ''' <summary>
    ''' データ取得
    ''' </summary>
    Public Sub GetData(ByRef _CheckData As Boolean, ByRef _Checked As CCheckBox)
        ' In edit mode the data box's value and its tri-state are copied out. Otherwise only
        ' _CheckData gets the fallback and _Checked keeps its previous state.
        If (Me.Enabled = True) And (Me.chkEdit_Acs.Checked = True) Then
            _CheckData = Me.chkData_Acs.Checked
            _Checked.CheckState = Me.chkData_Acs.CheckState
        Else
            _CheckData = Me.myOriginalCheck
        End If
    End Sub

    ''' <summary>
    ''' データ取得
    ''' </summary>
    Public Function GetValue() As String
        ' Checks only Enabled, not the edit box: an enabled control with the edit box unticked
        ' still returns the data box, as "True" or "False".
        If Me.Enabled Then
            Return Convert.ToString(Me.chkData_Acs.Checked)
        End If
        Return Convert.ToString(Me.myOriginalCheck)
    End Function

    ''' <summary>
    ''' Data変更通知
    ''' </summary>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' After listeners are told, the state is forced to plain Checked or Unchecked, so an
        ' indeterminate mark from SetData does not survive a change.
        RaiseEvent DataChanged(Me, e)

        If chkData_Acs.Checked = True Then
            chkData_Acs.CheckState = CheckState.Checked
        Else
            chkData_Acs.CheckState = CheckState.Unchecked
        End If
    End Sub
    ''' <summary>
    ''' 編集する　checkedChanged
    ''' </summary>
    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The data box becomes editable only while the edit box is ticked.
        If chkEdit_Acs.Checked = True Then
            ' 「編集する」が trueの場合に設定可能となるコントロールの処理
            chkData_Acs.Enabled = True
        Else
            chkData_Acs.Enabled = False
        End If
    End Sub

End Class
End Namespace
