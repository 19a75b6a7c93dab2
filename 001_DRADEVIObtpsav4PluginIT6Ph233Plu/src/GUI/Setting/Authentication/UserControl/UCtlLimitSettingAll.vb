' Groups three limit editors (total, color and black) with an edit checkbox and a counter-clear
' checkbox. It loads them from either a track setting or an authenticated user setting, and writes
' the user's choices back. Each SetData overload blanks limits that differ across a
' multi-selection, passes current, original and counter values to the three child UCtlLimitSetting
' controls, and ends by calling SetEnabled so the children follow the edit checkbox. GetData
' copies child values back only while the edit checkbox is Checked, and records in the
' CLimitSetting whether the limit and counter settings should be applied. CheckedChanged handlers
' keep the total editor exclusive of the color and black editors, but are muted while a
' multi-selection is being loaded.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define

Namespace GUI.Setting.Authentication.UserControl
''' <summary>
''' m_IsMulti and m_Setting are the fields at the end of the class. m_IsMulti records whether the
''' last SetData saw a multi-selection. m_Setting is True only from the multi-selection branch of
''' SetData until that method ends. The CheckedChanged handlers return early only when both are
''' True, so during that window filling one child cannot switch another off.
''' </summary>
Public Class UCtlLimitSettingAll

    '============================================================================
    'プロパティ定義
    '============================================================================

    '----------------------------------------------------------------------------
    '........タイトル
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' タイトルプロパティ
    ''' </summary>
    Public Property LabelLimitValue() As String
        Get
            ' Reads and writes lblCurrentMaxValue, while LabelLimitSetting below uses lblMaxValue.
            Return Me.lblCurrentMaxValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblCurrentMaxValue.Text = Value
        End Set
    End Property

    '----------------------------------------------------------------------------
    '........設定ラベル
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 設定ラベル
    ''' </summary>
    Public Property LabelLimitSetting() As String
        Get
            Return Me.lblMaxValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblMaxValue.Text = Value
        End Set
    End Property

    '----------------------------------------------------------------------------
    '........カウンター値ラベル
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' カウンター値ラベルプロパティ
    ''' </summary>
    Public Property LabelCounterValue() As String
        Get
            Return Me.lblCounterValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblCounterValue.Text = Value
        End Set
    End Property

    '----------------------------------------------------------------------------
    '........トータルコントロール設定
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' トータルコントロール設定
    ''' </summary>
    Public ReadOnly Property ControlTotalSetting() As UCtlLimitSetting
        Get
            ' Returns the live child control, so a caller's changes to it show directly in this
            ' control.
            Return Me.ctlTotal
        End Get
    End Property

    '----------------------------------------------------------------------------
    '........カラーコントロール設定
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' カラーコントロール設定
    ''' </summary>
    Public ReadOnly Property ControlColorSetting() As UCtlLimitSetting
        Get
            Return Me.ctlColor
        End Get
    End Property

    '----------------------------------------------------------------------------
    '........黒コントロール設定
    '----------------------------------------------------------------------------
    ''' <summary>
    ''' 黒コントロール設定
    ''' </summary>
    Public ReadOnly Property ControlBwSetting() As UCtlLimitSetting
        Get
            Return Me.ctlBw
        End Get
    End Property

    '============================================================================
    'メソッド定義
    '============================================================================
    ''' <summary>
    ''' 表示
    ''' </summary>
    ''' <param name="objTrackSetting">トラック設定情報</param>
    ''' <param name="objTrackCounter">トラックカウンター情報</param>
    ''' <param name="blnClearCounter">カウンターをクリアするかのチェックステータス</param>
    ''' <param name="objTrackSettingOriginal">Limitチェッック状態保持のため渡された未更新のトラック設定情報(プロンプト変更監視用)</param>
    ''' <param name="objLimitSetting">黙示設定状態保持オブジェクト</param> 
    ''' <param name="objIsDisplaly">データを表示する場合true</param>
    ''' <param name="objColorManage">トラック：ユーザー色管理情報</param>
    Public Sub SetData(ByVal objTrackSetting As CTrackSetting _
                       , ByVal objTrackCounter As CTrackCounter _
                       , ByVal blnClearCounter As Boolean _
                       , ByVal objTrackSettingOriginal As CTrackSetting _
                       , ByVal objLimitSetting As CLimitSetting _
                       , ByVal objIsDisplaly As Boolean _
                       , ByVal objColorManage As CUserAndTrack _
                       , ByVal IsMonochrom As Boolean)

        '複数選択されているかの判定
        If objLimitSetting.Equals Then
            '複数選択でない場合
            '機能設定チェックボックス設定
            chkEdit_Acs.CheckState = CheckState.Checked
            ' In single-selection mode editing is always on and the checkbox is hidden. SetEnabled
            ' therefore enables all three editors, and GetData always copies their values back.
            chkEdit_Acs.Visible = False
            '複数選択かどうかを設定
            m_IsMulti = False

            ' m_Setting stays False here, so CheckedChanged events raised while the children load
            ' still enforce the total/color/black exclusion.
            m_Setting = False
        Else
            '複数選択の場合

            '上限値が複数に渡る場合は空白に
            'トータル
            If objLimitSetting.TotalLimit.Equals = False Then
                ' A limit that the selected items do not share is blanked, so the child editor
                ' shows no value instead of one item's value.
                objTrackSetting.TotalPrint.Limit = ""
            End If

            'カラー
            If objLimitSetting.ColorLimit.Equals = False Then
                objTrackSetting.ColorPrint.Limit = ""
            End If

            '黒
            If objLimitSetting.BwLimit.Equals = False Then
                objTrackSetting.BwPrint.Limit = ""
            End If

            '機能設定チェックボックス設定
            chkEdit_Acs.CheckState = CheckState.Unchecked
            ' For a multi-selection, editing starts off and the checkbox is shown. The user must
            ' tick it before the editors are enabled and before GetData applies their values.
            chkEdit_Acs.Visible = True
            '複数選択かどうかを設定
            m_IsMulti = True

            ' Set before the child SetData calls so that the handlers ignore any CheckedChanged
            ' events during them; it is reset to False at the end of this method.
            m_Setting = True
        End If

        'トータル
        Me.ctlTotal.SetData(objTrackSetting.TotalPrint.IsLimitOn, objTrackSetting.TotalPrint.Limit _
                            , objTrackCounter.TotalCounter(IsMonochrom), objLimitSetting.TotalLimit _
                            , objTrackSettingOriginal.TotalPrint.IsLimitOn, objTrackSettingOriginal.TotalPrint.Limit, objIsDisplaly)

        'カラー
        Me.ctlColor.SetData(objTrackSetting.ColorPrint.IsLimitOn, objTrackSetting.ColorPrint.Limit _
                            , objTrackCounter.ColorCounter(objColorManage), objLimitSetting.ColorLimit _
                            , objTrackSettingOriginal.ColorPrint.IsLimitOn, objTrackSettingOriginal.ColorPrint.Limit, objIsDisplaly)

        '黒
        Me.ctlBw.SetData(objTrackSetting.BwPrint.IsLimitOn, objTrackSetting.BwPrint.Limit _
                         , objTrackCounter.BwCounter(objColorManage), objLimitSetting.BwLimit _
                         , objTrackSettingOriginal.BwPrint.IsLimitOn, objTrackSettingOriginal.BwPrint.Limit, objIsDisplaly)

        'カウンタークリアチェックボックス設定
        If objLimitSetting.ClearCounterCheck.CheckState = CheckState.Indeterminate Then
            ' An Indeterminate stored state is carried over unchanged; otherwise the boolean
            ' argument decides the clear checkbox.
            Me.chkClearCounter_Acs.CheckState = CheckState.Indeterminate
        Else
            ' Assigning Checked gives CheckState Checked or Unchecked, so Indeterminate can arise
            ' only from the branch above.
            Me.chkClearCounter_Acs.Checked = blnClearCounter
        End If

        'グレーアウト設定
        If objLimitSetting.Equals Then
            ' The edit checkbox is set again after the child SetData calls so that SetEnabled
            ' reads this final state; neither branch ever sets Indeterminate.
            Me.chkEdit_Acs.CheckState = CheckState.Checked
            Me.chkEdit_Acs.Visible = False
        Else
            Me.chkEdit_Acs.CheckState = CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
        End If
        ' The CheckedChanged handler also calls SetEnabled, but assigning a CheckState equal to
        ' the current one raises no event. This explicit call keeps the editors' Enabled state
        ' correct either way.
        SetEnabled()

        ' Monochrome hides the color and black editors and also selects the total counter through
        ' TotalCounter(IsMonochrom). This method only hides them and never shows them again.
        If (IsMonochrom = True) Then
            Me.ctlBw.Visible = False
            Me.ctlColor.Visible = False
        End If

        'デフォルト値の設定
        m_Setting = False

    End Sub

    ''' <summary>
    ''' Runs the same steps as the CTrackSetting overload, applied to a user's setting and counter
    ''' objects; keep the two overloads matching when changing either.
    ''' </summary>
    Public Sub SetData(ByVal objUserSetting As CAuthUserSetting _
                       , ByVal objUserCounter As CAuthCounter _
                       , ByVal blnClearCounter As Boolean _
                       , ByVal objUserSettingOriginal As CAuthUserSetting _
                       , ByVal objLimitSetting As CLimitSetting _
                       , ByVal objIsDisplaly As Boolean _
                       , ByVal objColorManage As CUserAndTrack _
                       , ByVal IsMonochrom As Boolean)

        '複数選択されているかの判定
        If objLimitSetting.Equals = True Then
            '複数選択でない場合
            '機能設定チェックボックス設定
            Me.chkEdit_Acs.CheckState = CheckState.Checked
            Me.chkEdit_Acs.Visible = False
            '複数選択かどうかを設定
            Me.m_IsMulti = False

            m_Setting = False
        Else
            '複数選択の場合
            '上限値が複数に渡る場合は空白に
            'トータル
            If objLimitSetting.TotalLimit.Equals = False Then
                ' Same blanking as the track overload: only limits whose CLimitBox reports Equals
                ' False are cleared.
                objUserSetting.TotalPrint.Limit = ""
            End If

            'カラー
            If objLimitSetting.ColorLimit.Equals = False Then
                objUserSetting.ColorPrint.Limit = ""
            End If

            '黒
            If objLimitSetting.BwLimit.Equals = False Then
                objUserSetting.BwPrint.Limit = ""
            End If

            '機能設定チェックボックス設定
            Me.chkEdit_Acs.CheckState = CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
            '複数選択かどうかを設定
            Me.m_IsMulti = True

            ' Raised before the child loads so the CheckedChanged handlers skip during them, then
            ' lowered at the end.
            m_Setting = True
        End If

        'トータル
        Me.ctlTotal.SetData(objUserSetting.TotalPrint.IsLimitOn, objUserSetting.TotalPrint.Limit _
                            , objUserCounter.TotalCounter(IsMonochrom), objLimitSetting.TotalLimit _
                            , objUserSettingOriginal.TotalPrint.IsLimitOn, objUserSettingOriginal.TotalPrint.Limit, objIsDisplaly)

        'カラー
        Me.ctlColor.SetData(objUserSetting.ColorPrint.IsLimitOn, objUserSetting.ColorPrint.Limit _
                            , objUserCounter.ColorCounter(objColorManage), objLimitSetting.ColorLimit _
                            , objUserSettingOriginal.ColorPrint.IsLimitOn, objUserSettingOriginal.ColorPrint.Limit, objIsDisplaly)

        '黒
        Me.ctlBw.SetData(objUserSetting.BwPrint.IsLimitOn, objUserSetting.BwPrint.Limit _
                         , objUserCounter.BwCounter(objColorManage), objLimitSetting.BwLimit _
                         , objUserSettingOriginal.BwPrint.IsLimitOn, objUserSettingOriginal.BwPrint.Limit, objIsDisplaly)

        'カウンタークリアチェックボックス設定
        If objLimitSetting.ClearCounterCheck.CheckState = CheckState.Indeterminate Then
            Me.chkClearCounter_Acs.CheckState = CheckState.Indeterminate
        Else
            Me.chkClearCounter_Acs.Checked = blnClearCounter
        End If

        'グレーアウト設定
        If objLimitSetting.Equals = True Then
            Me.chkEdit_Acs.CheckState = CheckState.Checked
            Me.chkEdit_Acs.Visible = False
        Else
            Me.chkEdit_Acs.CheckState = CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
        End If
        ' SetEnabled reads chkEdit_Acs as set just above. Unchecked disables all three editors, so
        ' after a multi-selection load the editors stay grey until the user ticks the box.
        SetEnabled()

        If (IsMonochrom = True) Then
            Me.ctlBw.Visible = False
            Me.ctlColor.Visible = False
        End If

        'デフォルト値の設定
        m_Setting = False

    End Sub

    ''' <summary>
    ''' 設定データの取得
    ''' </summary>
    ''' <param name="objTrackSetting">トラック設定情報</param>
    ''' <param name="blnClearCounter">カウンターをクリアするか</param>
    ''' <param name="objLimitSetting">各黙示設定状態保持オブジェクト</param> 
    Public Sub GetData(ByRef objTrackSetting As CTrackSetting, ByRef blnClearCounter As Boolean, ByRef objLimitSetting As CLimitSetting)

        ' Child values are copied only when editing is Checked. Unchecked and Indeterminate both
        ' take the Else branch, which switches every IsLimitOn off but leaves the Limit strings
        ' untouched.
        If Me.chkEdit_Acs.CheckState = CheckState.Checked Then
            'チェックボックスがオンの場合

            Dim objIsLimitOnTotal As Boolean = objTrackSetting.TotalPrint.IsLimitOn
            ' The locals start from the current IsLimitOn flags and the CLimitSetting boxes, so
            ' whatever the child GetData calls leave in them is what gets written back below.
            Dim objLimitBoxTotal As CLimitBox = objLimitSetting.TotalLimit
            Dim objIsLimitOnColor As Boolean = objTrackSetting.ColorPrint.IsLimitOn
            Dim objLimitBoxColor As CLimitBox = objLimitSetting.ColorLimit
            Dim objIsLimitOnBw As Boolean = objTrackSetting.BwPrint.IsLimitOn
            Dim objLimitBoxBw As CLimitBox = objLimitSetting.BwLimit

            'トータル
            Me.ctlTotal.GetData(objIsLimitOnTotal, objTrackSetting.TotalPrint.Limit, objLimitBoxTotal)

            'カラー
            Me.ctlColor.GetData(objIsLimitOnColor, objTrackSetting.ColorPrint.Limit, objLimitBoxColor)

            '黒
            Me.ctlBw.GetData(objIsLimitOnBw, objTrackSetting.BwPrint.Limit, objLimitBoxBw)

            ' The flags are stored only after all three child reads, so each print type receives
            ' its own child's result.
            objTrackSetting.TotalPrint.IsLimitOn = objIsLimitOnTotal
            objTrackSetting.ColorPrint.IsLimitOn = objIsLimitOnColor
            objTrackSetting.BwPrint.IsLimitOn = objIsLimitOnBw

            '機能設定フラグ設定
            objLimitSetting.ExecuteLimitSetting = True
        Else
            'チェックボックスがオフの場合

            'トータル
            objTrackSetting.TotalPrint.IsLimitOn = False

            'カラー
            objTrackSetting.ColorPrint.IsLimitOn = False

            '黒
            objTrackSetting.BwPrint.IsLimitOn = False

            '機能設定フラグ設定
            objLimitSetting.ExecuteLimitSetting = False
        End If

        'クリアカウンター用チェックボックスの設定
        objLimitSetting.ClearCounterCheck.CheckState = Me.chkClearCounter_Acs.CheckState
        'カウンターチェックボックス設定
        blnClearCounter = Me.chkClearCounter_Acs.Checked

        '実行フラグ設定
        If Me.chkClearCounter_Acs.CheckState = CheckState.Indeterminate Then
            ' The counter action is applied only when the clear checkbox has a definite state.
            ' CheckBox.Checked is True for both Checked and Indeterminate, so blnClearCounter can
            ' be True here while ExecuteCounterSetting is False.
            objLimitSetting.ExecuteCounterSetting = False
        Else
            objLimitSetting.ExecuteCounterSetting = True
        End If


    End Sub

    ''' <summary>
    ''' Mirrors the CTrackSetting overload for CAuthUserSetting. For example, with editing Checked
    ''' and the clear box Indeterminate, the three IsLimitOn flags come from the children,
    ''' ExecuteLimitSetting is True and ExecuteCounterSetting is False.
    ''' </summary>
    Public Sub GetData(ByRef objUserSetting As CAuthUserSetting, ByRef blnClearCounter As Boolean, ByRef objLimitSetting As CLimitSetting)

        If Me.chkEdit_Acs.CheckState = CheckState.Checked Then
            'チェックボックスがオンの場合

            Dim objIsLimitOnTotal As Boolean = objUserSetting.TotalPrint.IsLimitOn
            ' Each CLimitBox is taken from objLimitSetting and handed to the matching child, so
            ' the child reads and fills the same box object.
            Dim objLimitBoxTotal As CLimitBox = objLimitSetting.TotalLimit
            Dim objIsLimitOnColor As Boolean = objUserSetting.ColorPrint.IsLimitOn
            Dim objLimitBoxColor As CLimitBox = objLimitSetting.ColorLimit
            Dim objIsLimitOnBw As Boolean = objUserSetting.BwPrint.IsLimitOn
            Dim objLimitBoxBw As CLimitBox = objLimitSetting.BwLimit

            'トータル
            Me.ctlTotal.GetData(objIsLimitOnTotal, objUserSetting.TotalPrint.Limit, objLimitBoxTotal)

            'カラー
            Me.ctlColor.GetData(objIsLimitOnColor, objUserSetting.ColorPrint.Limit, objLimitBoxColor)

            '黒
            Me.ctlBw.GetData(objIsLimitOnBw, objUserSetting.BwPrint.Limit, objLimitBoxBw)

            objUserSetting.TotalPrint.IsLimitOn = objIsLimitOnTotal
            objUserSetting.ColorPrint.IsLimitOn = objIsLimitOnColor
            objUserSetting.BwPrint.IsLimitOn = objIsLimitOnBw

            '機能設定フラグ設定
            objLimitSetting.ExecuteLimitSetting = True
        Else
            'チェックボックスがオフの場合

            'トータル
            objUserSetting.TotalPrint.IsLimitOn = False

            'カラー
            objUserSetting.ColorPrint.IsLimitOn = False

            '黒
            objUserSetting.BwPrint.IsLimitOn = False

            '機能設定フラグ設定
            objLimitSetting.ExecuteLimitSetting = False
        End If

        'クリアカウンター用チェックボックスの設定
        objLimitSetting.ClearCounterCheck.CheckState = Me.chkClearCounter_Acs.CheckState
        'カウンターチェックボックス設定
        blnClearCounter = Me.chkClearCounter_Acs.Checked

        '実行フラグ設定
        If Me.chkClearCounter_Acs.CheckState = CheckState.Indeterminate Then
            ' Indeterminate means "leave counters as they are" for this call; Checked or Unchecked
            ' both set ExecuteCounterSetting True, and blnClearCounter then says which.
            objLimitSetting.ExecuteCounterSetting = False
        Else
            objLimitSetting.ExecuteCounterSetting = True
        End If


    End Sub


    ''' <summary>
    ''' カスタムイベント(CheckedChangedイベント)
    ''' </summary>
    Private Sub ctlTotal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctlTotal.CheckedChanged

        '複数選択されている場合は後続の処理を行わない
        If m_IsMulti = True AndAlso m_Setting = True Then
            ' Skips only while a multi-selection SetData is loading. After loading, or in
            ' single-selection mode, the exclusion below always runs.
            Exit Sub
        End If

        ' Total is exclusive of the per-color limits. For example, if color is on and the user
        ' ticks total, both color and black DoSetting become False.
        If Me.ctlTotal.DoSetting = True Then
            Me.ctlColor.DoSetting = False
            Me.ctlBw.DoSetting = False
        End If

    End Sub

    ''' <summary>
    ''' カスタムイベント(CheckedChangedイベント)
    ''' </summary>
    Private Sub ctlColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctlColor.CheckedChanged

        '複数選択されている場合は後続の処理を行わない
        If m_IsMulti = True AndAlso m_Setting = True Then
            Exit Sub
        End If

        ' Turning color on turns total off but leaves black alone, so color and black can both be
        ' on at once.
        If Me.ctlColor.DoSetting = True Then
            Me.ctlTotal.DoSetting = False
        End If

    End Sub

    ''' <summary>
    ''' カスタムイベント(CheckedChangedイベント)
    ''' </summary>
    Private Sub ctlBw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctlBw.CheckedChanged

        '複数選択されている場合は後続の処理を行わない
        If m_IsMulti = True AndAlso m_Setting = True Then
            Exit Sub
        End If


        If Me.ctlBw.DoSetting = True Then
            ' Same rule as color: black on clears total only, never color.
            Me.ctlTotal.DoSetting = False
        End If

    End Sub

    '----------------------------------------------------------------------------
    '........初期化
    '----------------------------------------------------------------------------
    Public Sub InitControl(ByVal objDefine As Objects.Auth.CTrackSetting, ByRef objToolTip As ToolTip)

        ' Each editor gets the default limit for its print type from objDefine, along with the
        ' shared tooltip.
        Me.ctlTotal.InitControl(objDefine.TotalPrint.Limit, objToolTip)
        Me.ctlColor.InitControl(objDefine.ColorPrint.Limit, objToolTip)
        Me.ctlBw.InitControl(objDefine.BwPrint.Limit, objToolTip)
        ' Appends to whatever text lblMaxValue already holds, so each further InitControl call
        ' appends the suffix once more.
        Me.LabelLimitSetting += "*:"
        ' Both checkboxes are prepared through the shared CCheckBox helper with the same tooltip
        ' as the editors.
        GUI.UserComponent.CCheckBox.InitControl(chkClearCounter_Acs, objToolTip)
        GUI.UserComponent.CCheckBox.InitControl(chkEdit_Acs, objToolTip)

    End Sub

    ''' <summary>
    ''' Same steps as the CTrackSetting overload, taking default limits from a CAuthUserSetting.
    ''' </summary>
    Public Sub InitControl(ByVal objDefine As Objects.Auth.CAuthUserSetting, ByRef objToolTip As ToolTip)

        Me.ctlTotal.InitControl(objDefine.TotalPrint.Limit, objToolTip)
        Me.ctlColor.InitControl(objDefine.ColorPrint.Limit, objToolTip)
        Me.ctlBw.InitControl(objDefine.BwPrint.Limit, objToolTip)
        Me.LabelLimitSetting += "*:"
        GUI.UserComponent.CCheckBox.InitControl(chkClearCounter_Acs, objToolTip)
        GUI.UserComponent.CCheckBox.InitControl(chkEdit_Acs, objToolTip)

    End Sub

    ''' <summary>
    ''' 設定変更時
    ''' </summary>
    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEdit_Acs.CheckedChanged
        ' Keeps the three editors' Enabled state following the edit checkbox whenever its checked
        ' state changes, including when SetData or GetData flows change it.
        SetEnabled()
    End Sub
    ''' <summary>
    ''' 個々の設定
    ''' </summary>
    Private Sub SetEnabled()

        ' Starts False so any state other than Checked, including Indeterminate, which no Case
        ' covers, disables all three editors.
        Dim blnCheck As Boolean = False

        Select Case Me.chkEdit_Acs.CheckState
            Case CheckState.Unchecked
                blnCheck = False
            Case CheckState.Checked
                blnCheck = True
        End Select

        ' All three editors always share one Enabled value; for example, a multi-selection load
        ' leaves chkEdit Unchecked, so all are disabled until it is ticked.
        Me.ctlTotal.Enabled = blnCheck
        Me.ctlColor.Enabled = blnCheck
        Me.ctlBw.Enabled = blnCheck

    End Sub

    ''' <summary>
    ''' 不確定ステータスの確認
    ''' </summary>
    Public Sub CheckIndeterminate(ByRef objTrackSetting As CTrackSetting)

        ' Acts only when editing is on. A child whose own checkbox is still Indeterminate has its
        ' limit switched off rather than keeping a mixed value.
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
    ''' Same check for a CAuthUserSetting. When editing is off nothing is changed here, since
    ''' GetData's Else branch already sets every IsLimitOn False in that case.
    ''' </summary>
    Public Sub CheckIndeterminate(ByRef objUserSetting As CAuthUserSetting)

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


    '============================================================================
    'フィールド定義
    '============================================================================
    ''' <summary>複数選択かどうかの状態</summary>
    Private m_IsMulti As Boolean
    ''' <summary>設定モード</summary>
    Private m_Setting As Boolean

End Class
End Namespace
