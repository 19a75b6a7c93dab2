' Groups three limit editors (total, color, black-and-white) with an edit checkbox and a
' counter-clear checkbox, for either a track setting or an authenticated-user setting. SetData
' loads a setting, its counters and its original values into the child editors; GetData reads them
' back and sets the ExecuteLimitSetting and ExecuteCounterSetting flags on the CLimitSetting. The
' fields m_IsMulti and m_Setting mute the editors' CheckedChanged handlers while SetData loads a
' CLimitSetting whose Equals is false. Those handlers keep total exclusive from color and
' black-and-white, and SetEnabled ties the editors' Enabled state to the edit checkbox.
Namespace GUI.Setting.Authentication.UserControl

Public Class UCtlLimitSettingAll
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Reads and writes lblCurrentMaxValue's text directly; no other control changes.
    ''' </summary>
    Public Property LabelLimitValue() As String
        Get
            Return Me.lblCurrentMaxValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblCurrentMaxValue.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Backs lblMaxValue; InitControl appends "*:" to this text.
    ''' </summary>
    Public Property LabelLimitSetting() As String
        Get
            Return Me.lblMaxValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblMaxValue.Text = Value
        End Set
    End Property

    Public Property LabelCounterValue() As String
        Get
            Return Me.lblCounterValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblCounterValue.Text = Value
        End Set
    End Property



    ''' <summary>
    ''' Returns the same child editor instance that SetData fills and GetData reads.
    ''' </summary>
    Public ReadOnly Property ControlTotalSetting() As UCtlLimitSetting
        Get
            Return Me.ctlTotal
        End Get
    End Property

    Public ReadOnly Property ControlColorSetting() As UCtlLimitSetting
        Get
            Return Me.ctlColor
        End Get
    End Property

    Public ReadOnly Property ControlBwSetting() As UCtlLimitSetting
        Get
            Return Me.ctlBw
        End Get
    End Property

    ''' <summary>
    ''' True after a SetData call whose objLimitSetting.Equals was false; only matters together with
    ''' m_Setting.
    ''' </summary>
    Private m_IsMulti As Boolean
    ''' <summary>
    ''' True only between the start and end of a SetData call whose objLimitSetting.Equals was
    ''' false, so the three CheckedChanged handlers skip their exclusion logic while values are
    ''' loaded.
    ''' </summary>
    Private m_Setting As Boolean

    ''' <summary>
    ''' Track overload. When Equals is false, it blanks some limits on objTrackSetting, then feeds
    ''' each editor its current, counter and original values, sets the two checkboxes and applies
    ''' enabled and visible states.
    ''' </summary>
    Public Sub SetData(ByVal objTrackSetting As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, ByVal objTrackCounter As DataObjectV719.Device.UserAuth.Parameter.CTrackCounter, ByVal blnClearCounter As Boolean, ByVal objTrackSettingOriginal As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, ByVal objLimitSetting As Parameter.CLimitSetting, ByVal objIsDisplaly As Boolean, ByVal objColorManage As DataObjectV719.Device.UserAuth.Parameter.CUserAndTrack, ByVal IsMonochrom As Boolean)

        ' Equals true: the edit box is checked and hidden, so SetEnabled enables the editors;
        ' m_IsMulti is false, so the handlers run even during loading.
        If objLimitSetting.Equals Then
            Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkEdit_Acs.Visible = False
            Me.m_IsMulti = False
            Me.m_Setting = False
        Else
            ' Each limit whose own Equals is false is emptied on objTrackSetting, so its editor
            ' shows a blank limit.
            If Not objLimitSetting.TotalLimit.Equals Then
                objTrackSetting.TotalPrint.Limit = String.Empty
            End If
            If Not objLimitSetting.ColorLimit.Equals Then
                objTrackSetting.ColorPrint.Limit = String.Empty
            End If
            If Not objLimitSetting.BwLimit.Equals Then
                objTrackSetting.BwPrint.Limit = String.Empty
            End If
            ' Edit box shown and unchecked, so the editors stay disabled until the user ticks it.
            Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
            Me.m_IsMulti = True
            Me.m_Setting = True
        End If
        ' The total counter is chosen by IsMonochrom, while the color and black-and-white counters
        ' use objColorManage.
        Me.ctlTotal.SetData(objTrackSetting.TotalPrint.IsLimitOn, _
                     objTrackSetting.TotalPrint.Limit, _
                     objTrackCounter.TotalCounter(IsMonochrom), objLimitSetting.TotalLimit, _
                     objTrackSettingOriginal.TotalPrint.IsLimitOn, _
                     objTrackSettingOriginal.TotalPrint.Limit, _
                     objIsDisplaly)
        Me.ctlColor.SetData(objTrackSetting.ColorPrint.IsLimitOn, _
                            objTrackSetting.ColorPrint.Limit, _
                            objTrackCounter.ColorCounter(objColorManage), objLimitSetting.ColorLimit, _
                            objTrackSettingOriginal.ColorPrint.IsLimitOn, _
                            objTrackSettingOriginal.ColorPrint.Limit, _
                            objIsDisplaly)
        Me.ctlBw.SetData(objTrackSetting.BwPrint.IsLimitOn, _
                         objTrackSetting.BwPrint.Limit, _
                         objTrackCounter.BwCounter(objColorManage), objLimitSetting.BwLimit, _
                         objTrackSettingOriginal.BwPrint.IsLimitOn, _
                         objTrackSettingOriginal.BwPrint.Limit, _
                         objIsDisplaly)

        ' An Indeterminate state stored in the CLimitSetting wins over blnClearCounter; otherwise
        ' the Boolean alone decides the box.
        If objLimitSetting.ClearCounterCheck.CheckState = System.Windows.Forms.CheckState.Indeterminate Then
            Me.chkClearCounter_Acs.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Else
            Me.chkClearCounter_Acs.Checked = blnClearCounter
        End If

        ' Repeats the edit-box state from the first branch; SetEnabled is then called directly,
        ' because CheckedChanged is not raised when the state is unchanged.
        If objLimitSetting.Equals Then
            Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkEdit_Acs.Visible = False
        Else
            Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
        End If
        SetEnabled()

        ' Only visibility changes: hidden editors still receive data and GetData still reads them;
        ' nothing here makes them visible again.
        If IsMonochrom = True Then
            Me.ctlBw.Visible = False
            Me.ctlColor.Visible = False
        End If
        ' From here on, user clicks trigger the exclusion handlers again.
        Me.m_Setting = False
    End Sub


    ''' <summary>
    ''' User-setting overload; same steps as the track overload, with counters taken from a
    ''' CAuthCounter.
    ''' </summary>
    Public Sub SetData(ByVal objUserSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, ByVal objUserCounter As DataObjectV719.Device.UserAuth.Parameter.CAuthCounter, ByVal blnClearCounter As Boolean, ByVal objUserSettingOriginal As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, ByVal objLimitSetting As Parameter.CLimitSetting, ByVal objIsDisplaly As Boolean, ByVal objColorManage As DataObjectV719.Device.UserAuth.Parameter.CUserAndTrack, ByVal IsMonochrom As Boolean)

        If objLimitSetting.Equals Then
            Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkEdit_Acs.Visible = False
            Me.m_IsMulti = False
            Me.m_Setting = False


        Else
            If Not objLimitSetting.TotalLimit.Equals Then
                objUserSetting.TotalPrint.Limit = String.Empty
            End If
            If Not objLimitSetting.ColorLimit.Equals Then
                objUserSetting.ColorPrint.Limit = String.Empty
            End If
            If Not objLimitSetting.BwLimit.Equals Then
                objUserSetting.BwPrint.Limit = String.Empty
            End If
            Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
            Me.m_IsMulti = True
            Me.m_Setting = True
        End If
        Me.ctlTotal.SetData(objUserSetting.TotalPrint.IsLimitOn, _
                objUserSetting.TotalPrint.Limit, _
                objUserCounter.TotalCounter(IsMonochrom), objLimitSetting.TotalLimit, _
                objUserSettingOriginal.TotalPrint.IsLimitOn, _
                objUserSettingOriginal.TotalPrint.Limit, objIsDisplaly)
        Me.ctlColor.SetData(objUserSetting.ColorPrint.IsLimitOn, _
                            objUserSetting.ColorPrint.Limit, _
                            objUserCounter.ColorCounter(objColorManage), objLimitSetting.ColorLimit, _
                            objUserSettingOriginal.ColorPrint.IsLimitOn, _
                            objUserSettingOriginal.ColorPrint.Limit, objIsDisplaly)
        Me.ctlBw.SetData(objUserSetting.BwPrint.IsLimitOn, _
                         objUserSetting.BwPrint.Limit, _
                         objUserCounter.BwCounter(objColorManage), objLimitSetting.BwLimit, _
                         objUserSettingOriginal.BwPrint.IsLimitOn, _
                         objUserSettingOriginal.BwPrint.Limit, objIsDisplaly)

        If objLimitSetting.ClearCounterCheck.CheckState = System.Windows.Forms.CheckState.Indeterminate Then
            Me.chkClearCounter_Acs.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Else
            Me.chkClearCounter_Acs.Checked = blnClearCounter
        End If

        If objLimitSetting.Equals Then
            Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkEdit_Acs.Visible = False
        Else
            Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
        End If
        SetEnabled()

        If IsMonochrom = True Then
            Me.ctlBw.Visible = False
            Me.ctlColor.Visible = False
        End If
        Me.m_Setting = False
    End Sub

    ''' <summary>
    ''' If the edit box is checked, each editor writes back IsLimitOn, Limit and its CLimitSetting
    ''' entry. VB passes these properties ByRef by copy-in and copy-out. Otherwise all three limits
    ''' are switched off, Limit strings are left as they were, and ExecuteLimitSetting is false.
    ''' </summary>
    Public Sub GetData(ByRef objTrackSetting As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, ByRef blnClearCounter As Boolean, ByRef objLimitSetting As Parameter.CLimitSetting)

        If Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked Then
            Me.ctlTotal.GetData(objTrackSetting.TotalPrint.IsLimitOn, objTrackSetting.TotalPrint.Limit, objLimitSetting.TotalLimit)
            Me.ctlColor.GetData(objTrackSetting.ColorPrint.IsLimitOn, objTrackSetting.ColorPrint.Limit, objLimitSetting.ColorLimit)
            Me.ctlBw.GetData(objTrackSetting.BwPrint.IsLimitOn, objTrackSetting.BwPrint.Limit, objLimitSetting.BwLimit)
            objLimitSetting.ExecuteLimitSetting = True
        Else
            objTrackSetting.TotalPrint.IsLimitOn = False
            objTrackSetting.ColorPrint.IsLimitOn = False
            objTrackSetting.BwPrint.IsLimitOn = False
            objLimitSetting.ExecuteLimitSetting = False
        End If

        ' Checked is also true when the state is Indeterminate, so blnClearCounter comes back True
        ' in that case; ExecuteCounterSetting false tells the caller to ignore it.
        objLimitSetting.ClearCounterCheck.CheckState = Me.chkClearCounter_Acs.CheckState
        blnClearCounter = Me.chkClearCounter_Acs.Checked
        If Me.chkClearCounter_Acs.CheckState = CheckState.Indeterminate Then
            objLimitSetting.ExecuteCounterSetting = False
            Return
        End If
        objLimitSetting.ExecuteCounterSetting = True

    End Sub


    ''' <summary>
    ''' User-setting twin of the track GetData, with the same rules for the edit box and the
    ''' counter-clear box.
    ''' </summary>
    Public Sub GetData(ByRef objUserSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, ByRef blnClearCounter As Boolean, ByRef objLimitSetting As Parameter.CLimitSetting)
        If Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked Then
            Me.ctlTotal.GetData(objUserSetting.TotalPrint.IsLimitOn, objUserSetting.TotalPrint.Limit, objLimitSetting.TotalLimit)
            Me.ctlColor.GetData(objUserSetting.ColorPrint.IsLimitOn, objUserSetting.ColorPrint.Limit, objLimitSetting.ColorLimit)
            Me.ctlBw.GetData(objUserSetting.BwPrint.IsLimitOn, objUserSetting.BwPrint.Limit, objLimitSetting.BwLimit)
            objLimitSetting.ExecuteLimitSetting = True
        Else
            objUserSetting.TotalPrint.IsLimitOn = False
            objUserSetting.ColorPrint.IsLimitOn = False
            objUserSetting.BwPrint.IsLimitOn = False
            objLimitSetting.ExecuteLimitSetting = False
        End If

        objLimitSetting.ClearCounterCheck.CheckState = Me.chkClearCounter_Acs.CheckState
        blnClearCounter = Me.chkClearCounter_Acs.Checked
        If Me.chkClearCounter_Acs.CheckState = CheckState.Indeterminate Then
            objLimitSetting.ExecuteCounterSetting = False
            Return
        End If
        objLimitSetting.ExecuteCounterSetting = True
    End Sub

    ''' <summary>
    ''' Turning Total on clears Color and Black-and-white. For example, with Color on, ticking Total
    ''' leaves only Total on. Turning it off changes nothing else.
    ''' </summary>
    Private Sub ctlTotal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlTotal.CheckedChanged
        If Me.m_IsMulti AndAlso Me.m_Setting Then Return
        If Me.ctlTotal.DoSetting Then
            Me.ctlColor.DoSetting = False
            Me.ctlBw.DoSetting = False
        End If
    End Sub

    ''' <summary>
    ''' Color only clears Total, so Color and Black-and-white may both be on.
    ''' </summary>
    Private Sub ctlColor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlColor.CheckedChanged
        If Me.m_IsMulti AndAlso Me.m_Setting Then Return
        If Me.ctlColor.DoSetting Then
            Me.ctlTotal.DoSetting = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Color: Black-and-white on clears only Total.
    ''' </summary>
    Private Sub ctlBw_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlBw.CheckedChanged
        If Me.m_IsMulti AndAlso Me.m_Setting Then Return
        If Me.ctlBw.DoSetting Then
            Me.ctlTotal.DoSetting = False
        End If
    End Sub

    ''' <summary>
    ''' Hands each editor its limit definition and the shared tooltip, then prepares both checkboxes
    ''' through CCheckBox.InitControl.
    ''' </summary>
    Public Sub InitControl(ByVal objDefine As Define.Objects.Auth.CTrackSetting, ByRef objToolTip As ToolTip)

        Me.ctlTotal.InitControl(objDefine.TotalPrint.Limit, objToolTip)
        Me.ctlColor.InitControl(objDefine.ColorPrint.Limit, objToolTip)
        Me.ctlBw.InitControl(objDefine.BwPrint.Limit, objToolTip)

        ' Appended on every call, so a second call leaves "*:*:" on the label.
        Me.LabelLimitSetting += "*:"

        UserComponent.CCheckBox.InitControl(Me.chkClearCounter_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkEdit_Acs, objToolTip)
    End Sub

    ''' <summary>
    ''' User-setting twin of the track InitControl, with the same appended label suffix.
    ''' </summary>
    Public Sub InitControl(ByVal objDefine As Define.Objects.Auth.CAuthUserSetting, ByRef objToolTip As ToolTip)

        Me.ctlTotal.InitControl(objDefine.TotalPrint.Limit, objToolTip)
        Me.ctlColor.InitControl(objDefine.ColorPrint.Limit, objToolTip)
        Me.ctlBw.InitControl(objDefine.BwPrint.Limit, objToolTip)

        Me.LabelLimitSetting += "*:"

        UserComponent.CCheckBox.InitControl(Me.chkClearCounter_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkEdit_Acs, objToolTip)
    End Sub

    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEdit_Acs.CheckedChanged
        SetEnabled()
    End Sub

    ''' <summary>
    ''' Only Checked enables the editors; Unchecked and Indeterminate both leave enabled at its
    ''' False default.
    ''' </summary>
    Private Sub SetEnabled()
        Dim enabled As Boolean = False
        Select Case Me.chkEdit_Acs.CheckState

            Case CheckState.Unchecked
                enabled = False

            Case CheckState.Checked
                enabled = True

        End Select
        Me.ctlTotal.Enabled = enabled
        Me.ctlColor.Enabled = enabled
        Me.ctlBw.Enabled = enabled

    End Sub

    ''' <summary>
    ''' Runs only when the edit box is checked. Any editor whose chkSetting_Acs is Indeterminate has
    ''' its IsLimitOn forced False, and the others keep what GetData wrote. For example, if Total is
    ''' Indeterminate and Color is checked, only TotalPrint.IsLimitOn becomes False.
    ''' </summary>
    Public Sub CheckIndeterminate(ByRef objTrackSetting As DataObjectV719.Device.UserAuth.Parameter.CTrackSetting)

        If Me.chkEdit_Acs.CheckState = CheckState.Checked Then
            If Me.ctlTotal.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
                objTrackSetting.TotalPrint.IsLimitOn = False
            End If

            If Me.ctlColor.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
                objTrackSetting.ColorPrint.IsLimitOn = False
            End If

            If Me.ctlBw.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
                objTrackSetting.BwPrint.IsLimitOn = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' User-setting twin of the track CheckIndeterminate, with the same per-editor rule.
    ''' </summary>
    Public Sub CheckIndeterminate(ByRef objUserSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting)

        If Me.chkEdit_Acs.CheckState = CheckState.Checked Then
            If Me.ctlTotal.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
                objUserSetting.TotalPrint.IsLimitOn = False
            End If

            If Me.ctlColor.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
                objUserSetting.ColorPrint.IsLimitOn = False
            End If

            If Me.ctlBw.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
                objUserSetting.BwPrint.IsLimitOn = False
            End If
        End If

    End Sub



End Class
End Namespace
