' Lets the user edit an IdP cache setting as a check box plus an operation combo box whose item
' values are the strings True and False. The combo and its label are enabled only while the check
' box is checked, both when InitControl runs and on every CheckedChanged. The SetData methods load
' the values and keep them as originals. The GetData methods return live values while the control
' is enabled and the originals otherwise; GetText and the GetValue methods turn the state into
' display text or True/False strings. InitCombo has to fill the combo before SetDataCacheOperation
' can select an item, and changes to the check box or the combo raise DataChanged.
Namespace GUI.MdiChild.AuthSetting.UserControl
Public Class UCtlIdPCacheUserSetting


#Region "Member"

    Private myParameterInfo As CParameterInfo
    ''' <summary>設定されていたCacheSettingの値</summary>
    Private myOriginalCacheSetting As Boolean

    ''' <summary>設定されていたCacheOperationの値</summary>
    Private myOriginalCacheOperation As Boolean

    ''' <summary>コンボボックスで選択されている値</summary>
    Private mySelectedValue As String = ""

#End Region

#Region "Properties"

    ''' <summary>タイトル部の文字列を設定または取得します。</summary>
    Public Property TitleText() As String
        Get
            Return Me.chkCacheSetting_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkCacheSetting_Acs.Text = Value
        End Set
    End Property

    ''' <summary>説明文の文字列を設定または取得します。</summary>
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "Events"

    ''' <summary>データが変更される場合に発生する事を指定します。</summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "Method"

    ''' <summary>コントロールにデータをセットします。</summary>
    ''' <param name="_Checked">チェック状態</param>
    ''' <param name="_Enabled">有効状態</param>
    Public Sub SetDataCacheSetting(ByVal _Checked As Boolean, ByVal _Enabled As Boolean)
        ' Setting Checked raises CheckedChanged, which raises DataChanged and syncs the combo's
        ' enabled state before the original is stored.
        Me.Enabled = _Enabled
        Me.chkCacheSetting_Acs.Checked = _Checked
        myOriginalCacheSetting = _Checked
    End Sub

    ''' <summary>コントロールにデータをセットします。</summary>
    ''' <param name="_Checked">チェック状態</param>
    Public Sub SetDataCacheOperation(ByVal _Checked As Boolean)
        ' The boolean is matched as Boolean.TrueString or Boolean.FalseString ("True"/"False"),
        ' which finds an item only if InitCombo loaded items carrying those values.
        myOriginalCacheOperation = _Checked
        If _Checked Then

            Me.cmbCacheOperation.SelectedValue = Boolean.TrueString
        Else
            Me.cmbCacheOperation.SelectedValue = Boolean.FalseString
        End If
    End Sub

    ''' <summary>コンボボックスの初期化</summary>
    Public Sub InitCombo(ByVal _DataList As ArrayList)
        ' Fills the combo through the shared utility; this has to happen before
        ' SetDataCacheOperation.
        Library.CFormUtility.SetComboBoxItem(Me.cmbCacheOperation, _DataList)
    End Sub

    ''' <summary>コントロールからデータを取得します。</summary>
    ''' <param name="_Checked">チェック状態</param>
    Public Sub GetDataCacheSetting(ByRef _Checked As Boolean)
        ' A disabled control reports the value last passed to SetDataCacheSetting.
        If Me.Enabled Then
            _Checked = Me.chkCacheSetting_Acs.Checked
        Else
            _Checked = myOriginalCacheSetting
        End If
    End Sub

    ''' <summary>コントロールからデータを取得します。</summary>
    ''' <param name="_Checked">チェック状態</param>
    Public Sub GetDataCacheOperation(ByRef _Checked As Boolean)
        If Me.Enabled Then
            ' With nothing selected, the stored original is used; a selected value that is not
            ' True/False text would make Convert.ToBoolean throw a FormatException.
            If Me.cmbCacheOperation.SelectedValue IsNot Nothing Then
                _Checked = Convert.ToBoolean(Me.cmbCacheOperation.SelectedValue)
            Else
                _Checked = myOriginalCacheOperation
            End If
        Else
            _Checked = myOriginalCacheOperation
        End If
    End Sub

    ''' <summary>コントロールの有効、無効に関わらず、データを返す（ShowState用)。</summary>
    ''' <param name="_CacheSettingCheckedValue">CacheSetting</param>
    ''' <param name="_CacheSettingUnCheckedValue">CacheSetting</param>
    ''' <param name="_CheckedValue">CacheOperation</param>
    ''' <param name="_UnCheckedValue">CacheOperation</param>
    ''' <returns>表示文字列</returns>
    Public Function GetText(ByVal _CacheSettingCheckedValue As String, _
                       ByVal _CacheSettingUnCheckedValue As String, _
                       ByVal _CheckedValue As String, _
                       ByVal _UnCheckedValue As String) As String
        ' Reads the live controls regardless of Enabled. The checked template needs a {0} slot:
        ' for example, "Cache on ({0})" with operation text "Refresh" gives "Cache on (Refresh)".
        ' When unchecked, the second template is returned as it is.
        If Me.chkCacheSetting_Acs.Checked Then
            Return String.Format(_CacheSettingCheckedValue, GetTextCacheOperation(_CheckedValue, _UnCheckedValue))
        Else
            Return _CacheSettingUnCheckedValue
        End If

    End Function

    ''' <summary>
    ''' コントロールの有効、無効に関わらず、データを返す（取得用CacheOperation）。</summary>
    ''' <param name="_CheckedValue">表示文字列</param>
    Public Function GetTextCacheOperation(ByVal _CheckedValue As String, _
                                          ByVal _UnCheckedValue As String) As String

        ' Convert.ToBoolean of Nothing is False, so with no selection the unchecked text is
        ' returned.
        If Convert.ToBoolean(Me.cmbCacheOperation.SelectedValue) = True Then
            Return _CheckedValue
        Else
            Return _UnCheckedValue
        End If

    End Function

    ''' <summary>コントロールの有効・無効に関わらず、値を返す（CacheSetting)</summary>
    ''' <returns>変換された値</returns>
    Public Function GetValueCacheSetting() As String
        Dim strFormattedValue As String = ""

        ' Gives Boolean text, "True" or "False", taken from the check box when enabled and from
        ' the stored original when not.
        If Me.Enabled Then
            strFormattedValue = Convert.ToString(Me.chkCacheSetting_Acs.Checked)
        Else
            strFormattedValue = Convert.ToString(myOriginalCacheSetting)

        End If
        Return strFormattedValue
    End Function

    ''' <summary>コントロールの有効・無効に関わらず、値を返す（CacheOperation)</summary>
    ''' <returns>変換された値</returns>
    Public Function GetValueCacheOperation() As String

        Dim strFormattedValue As String

        ' Chooses by the check box, not by Enabled: when checked it returns the combo's value as
        ' text (empty when nothing is selected), and when unchecked it returns the
        ' SetDataCacheOperation original as "True" or "False".
        If Me.chkCacheSetting_Acs.Checked Then
            strFormattedValue = Convert.ToString(Me.cmbCacheOperation.SelectedValue)

        Else
            strFormattedValue = Convert.ToString(myOriginalCacheOperation)

        End If
        Return strFormattedValue

    End Function

#End Region

#Region "Event"

    ''' <summary>
    ''' CacheSettingのCheckedChangedイベント
    ''' </summary>
    Private Sub chkCacheSetting_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCacheSetting_Acs.CheckedChanged


        ' DataChanged is raised before the combo and label are toggled, so listeners still see
        ' those two controls in their previous enabled state.
        RaiseEvent DataChanged(Me, e)
        If Me.chkCacheSetting_Acs.Checked Then
            Me.cmbCacheOperation.Enabled = True
            Me.lblCacheOperation.Enabled = True
            Return
        Else
            Me.cmbCacheOperation.Enabled = False
            Me.lblCacheOperation.Enabled = False
        End If

    End Sub


    ''' <summary>CacheOperationの選択が変更された場合に発生します。</summary>
    ''' <param name="sender">引数 sender。</param>
    ''' <param name="e">イベント情報を格納している EventArgs。</param>
    Private Sub cmbCacheOperation_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCacheOperation.SelectedValueChanged

        ' Every selection change is reported, including the one made by SetDataCacheOperation.
        RaiseEvent DataChanged(Me, e)

    End Sub

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     初期化を行う</summary>
    ''' <param name="objDefineItem">
    '''     定義情報</param>
    ''' <param name="objToolTip">
    '''     ToolTip</param>
    '''--------------------------------------------------------------------------------
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                    ByRef objToolTip As ToolTip, _
                    ByVal objParameterInfo As CParameterInfo)

        Me.myParameterInfo = objParameterInfo
        GUI.UserComponent.CCheckBox.InitControl(Me.chkCacheSetting_Acs, objToolTip)
        GUI.UserComponent.CComboBox.InitControl(objDefineItem, Me.cmbCacheOperation, Me.lblCacheOperation, objToolTip)
        ' Removing first means the handler, already attached by its Handles clause, stays
        ' subscribed once rather than twice, however often InitControl runs.
        RemoveHandler Me.cmbCacheOperation.SelectedValueChanged, AddressOf Me.cmbCacheOperation_SelectedValueChanged
        AddHandler Me.cmbCacheOperation.SelectedValueChanged, AddressOf Me.cmbCacheOperation_SelectedValueChanged

        ' CheckedChanged fires only on a change, so the initial enabled state of the combo and
        ' label is applied here from the check box's current value.
        If Me.chkCacheSetting_Acs.Checked Then
            Me.cmbCacheOperation.Enabled = True
            Me.lblCacheOperation.Enabled = True
        Else
            Me.cmbCacheOperation.Enabled = False
            Me.lblCacheOperation.Enabled = False
        End If

    End Sub

#End Region


End Class
End Namespace
