' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.Parameter
Imports AuthDefine = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth
Imports UserAuthParameter = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

Namespace GUI.Setting.Authentication.UserControl

''' <summary>
''' Wraps a UCtlLimitSetting with an edit switch. The inner box is enabled only while chkEdit_Acs is
''' Checked.
''' </summary>
Public Class UCtlLimitSettingNum
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
        myInit()
    End Sub

#Region " 定数定義 "

#End Region

#Region " フィールド "

#End Region

#Region " プロパティ "
    Public Property LabelLimitSetting() As String
        Get
            Return lblMaxValue.Text
        End Get
        Set(ByVal value As String)
            lblMaxValue.Text = value
        End Set
    End Property
    Public ReadOnly Property ControlBoxSetting() As UCtlLimitSetting
        Get
            Return ctlBox
        End Get
    End Property
#End Region

#Region " メソッド "

#End Region

#Region " 初期処理 "

    ' ****************************************
    ' 初期化処理
    ' ****************************************
    Private Sub myInit()
        ' The inner counter and name labels are hidden because this control shows its own
        ' lblCurrentValue and lblMaxValue headings above the box.
        Me.ctlBox.lblCounterValue.Visible = False
        Me.ctlBox.lblName.Visible = False
        Me.ctlBox.lblCounterValue.Visible = False
    End Sub

#End Region

#Region " 公開処理 "

#Region " ユーザーデータ設定 GUI→フォーム "

    Public Sub SetData(ByVal objTrackSetting As UserAuthParameter.CTrackSetting, _
        ByVal objTrackSettingOriginal As UserAuthParameter.CTrackSetting, _
        ByVal objBoxLimitSetting As CBoxLimitSetting, _
        ByVal intBoxCount As Integer)
        Me.ctlBox.SetData(objTrackSetting.BoxNumberLimit.IsLimitOn, _
                    objTrackSetting.BoxNumberLimit.Limit, _
                    "0", _
                    objBoxLimitSetting.BoxLimit, True, _
                    intBoxCount.ToString, True)
        ' When objBoxLimitSetting.Equals is True, edit is forced on and the switch is hidden, so
        ' the user cannot turn it off. Otherwise edit starts off and must be ticked.
        If objBoxLimitSetting.Equals = True Then
            Me.chkEdit_Acs.CheckState = CheckState.Checked
            Me.chkEdit_Acs.Visible = False
        Else
            Me.chkEdit_Acs.CheckState = CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
        End If
        ' Setting CheckState to the value it already has raises no CheckedChanged, so Enabled is
        ' refreshed explicitly here.
        SetEnabled()
    End Sub
    Public Sub SetData(ByVal objUserSetting As UserAuthParameter.CAuthUserSetting, _
    ByVal objUserSettingOriginal As UserAuthParameter.CAuthUserSetting, _
    ByVal objBoxLimitSetting As CBoxLimitSetting, _
    ByVal intBoxCount As Integer)
        Me.ctlBox.SetData(objUserSetting.BoxNumberLimit.IsLimitOn, _
                    objUserSetting.BoxNumberLimit.Limit, _
                    "0", _
                    objBoxLimitSetting.BoxLimit, True, _
                    intBoxCount.ToString, True)
        If objBoxLimitSetting.Equals = True Then
            Me.chkEdit_Acs.CheckState = CheckState.Checked
            Me.chkEdit_Acs.Visible = False
        Else
            Me.chkEdit_Acs.CheckState = CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
        End If
        SetEnabled()
    End Sub

#End Region

#Region " ユーザーデータ取得 フォーム→GUI "

    Public Sub GetData(ByRef objTrackSetting As UserAuthParameter.CTrackSetting, _
    ByRef objBoxLimitSetting As CBoxLimitSetting)
        ' Only a Checked switch copies the box values back. Unchecked forces IsLimitOn off, leaves
        ' Limit as it was, and sets ExecuteBoxLimitSetting to False.
        If Me.chkEdit_Acs.CheckState = CheckState.Checked Then
            Me.ctlBox.GetData(objTrackSetting.BoxNumberLimit.IsLimitOn, _
                                             objTrackSetting.BoxNumberLimit.Limit, _
                                             objBoxLimitSetting.BoxLimit)
            objBoxLimitSetting.ExecuteBoxLimitSetting = True
        Else
            objTrackSetting.BoxNumberLimit.IsLimitOn = False

            objBoxLimitSetting.ExecuteBoxLimitSetting = False
        End If
    End Sub

    Public Sub GetData(ByRef objUserSetting As UserAuthParameter.CAuthUserSetting, _
       ByRef objBoxLimitSetting As CBoxLimitSetting)
        If Me.chkEdit_Acs.CheckState = CheckState.Checked Then
            Me.ctlBox.GetData(objUserSetting.BoxNumberLimit.IsLimitOn, _
                                             objUserSetting.BoxNumberLimit.Limit, _
                                             objBoxLimitSetting.BoxLimit)
            objBoxLimitSetting.ExecuteBoxLimitSetting = True
        Else
            objUserSetting.BoxNumberLimit.IsLimitOn = False
            objBoxLimitSetting.ExecuteBoxLimitSetting = False
        End If
    End Sub
#End Region

#Region " GUI初期値設定 "

    Public Sub InitControl(ByVal objDefine As AuthDefine.CTrackSetting, _
    ByVal intBoxCount As Integer, _
    ByRef objToolTip As System.Windows.Forms.ToolTip)
        ' The minimum becomes the current box count. For example, 12 boxes give Min "12" and
        ' MinLength "2".
        Dim objDefItem As CDefineItem = objDefine.BoxNumberLimit.Limit.Copy
        objDefItem.Min = intBoxCount.ToString
        objDefItem.MinLength = intBoxCount.ToString.Length.ToString
        Me.ctlBox.InitControl(objDefItem, objToolTip)
        ' This appends to the current label text, so each call adds another "*:". Call InitControl
        ' only once.
        Me.LabelLimitSetting = Me.LabelLimitSetting & "*:"
    End Sub

    Public Sub InitControl(ByVal objDefine As AuthDefine.CAuthUserSetting, _
ByVal intBoxCount As Integer, _
    ByRef objToolTip As System.Windows.Forms.ToolTip)
        Dim objDefItem As CDefineItem = objDefine.BoxNumberLimit.Limit.Copy
        objDefItem.Min = intBoxCount.ToString
        objDefItem.MinLength = intBoxCount.ToString.Length.ToString
        Me.ctlBox.InitControl(objDefItem, objToolTip)
        Me.LabelLimitSetting = Me.LabelLimitSetting & "*:"
    End Sub

#End Region


#End Region

#Region " 非公開処理 "

#Region " コントロールの状態設定 "

    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEdit_Acs.CheckedChanged

        Me.SetEnabled()

    End Sub

    Private Sub SetEnabled()

        Dim bolEnabled As Boolean = False

        ' Indeterminate leaves bolEnabled False, so only Checked enables the box.
        Select Case Me.chkEdit_Acs.CheckState

            Case CheckState.Unchecked
                bolEnabled = False
            Case CheckState.Indeterminate

            Case CheckState.Checked
                bolEnabled = True


        End Select

        Me.ctlBox.Enabled = bolEnabled

    End Sub

#End Region

    ''' <summary>
    ''' Call this after GetData. GetData writes IsLimitOn from the box, and this then forces it off
    ''' when the inner setting is Indeterminate while editing.
    ''' </summary>
    Public Sub CheckIndeterminate(ByRef objTrackSetting As UserAuthParameter.CTrackSetting)
        'ユーザーデータ設定　GUI→フォーム
        If Me.chkEdit_Acs.CheckState = CheckState.Checked AndAlso Me.ctlBox.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
            objTrackSetting.BoxNumberLimit.IsLimitOn = False
        End If
    End Sub

    Public Sub CheckIndeterminate(ByRef objUserSetting As UserAuthParameter.CAuthUserSetting)
        'ユーザーデータ設定　GUI→フォーム
        If Me.chkEdit_Acs.CheckState = CheckState.Checked AndAlso Me.ctlBox.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
            objUserSetting.BoxNumberLimit.IsLimitOn = False
        End If
    End Sub
#End Region

End Class
End Namespace
