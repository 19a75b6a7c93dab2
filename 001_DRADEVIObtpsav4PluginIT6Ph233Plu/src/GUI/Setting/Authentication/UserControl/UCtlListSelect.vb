' Shows a titled combo box of track names together with an edit checkbox, which enables or
' disables the combo. InitCombo binds a blank entry followed by the names of tracks that are not
' deleted. SetData selects a given value, or writes it as plain text, when CComboBox.Equals is
' True; otherwise it clears the combo and unticks the checkbox. GetData reads the selection back
' only while the checkbox is ticked, and reports through the CComboBox object whether a value was
' taken.
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.Parameter
Imports GuiComponent = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent


Namespace GUI.Setting.Authentication.UserControl
Public Class UCtlListSelect
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Property LabelTitle() As String
        Get
            Return Me.lblTitle_Acs.Text
        End Get
        Set(ByVal value As String)
            Me.lblTitle_Acs.Text = value
        End Set
    End Property

    Public Property DropDownStyle() As System.Windows.Forms.ComboBoxStyle
        Get
            Return Me.cmbData.DropDownStyle
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBoxStyle)
            Me.cmbData.DropDownStyle = value
        End Set
    End Property

    ''' <summary>
    ''' Each list item uses TrackName for both its display text and its value; the leading blank
    ''' item is what lets SetData select "" later.
    ''' </summary>
    Public Sub InitCombo(ByVal objTrackInfoCollection As DataObjectV751.Device.UserAuth.CTrackInfoCollection)
        Dim objTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo
        Dim objList As New CComboBoxListItemCollection

        objList.Add(New CComboBoxListItem("", ""))
        For Each objTrackInfo In objTrackInfoCollection
            If objTrackInfo.IsDeleted = False Then
                objList.Add(New CComboBoxListItem(objTrackInfo.TrackSetting.TrackName, _
                                                  objTrackInfo.TrackSetting.TrackName))
            End If
        Next

        ' DataSource is cleared before Items.Clear because Windows Forms does not allow editing
        ' Items while the combo is data-bound; BeginUpdate/EndUpdate suppress repainting during
        ' the rebind.
        Me.cmbData.BeginUpdate()
        Me.cmbData.DataSource = Nothing
        Me.cmbData.Items.Clear()

        Me.cmbData.DataSource = objList
        Me.cmbData.DisplayMember = "DisplayMember"
        Me.cmbData.ValueMember = "ValueMember"

        Me.cmbData.EndUpdate()
    End Sub

#Region " 初期設定 "

    ' *********************************************************************************
    ' 機能　: ユーザー設定画面のコントロールを初期化する
    ' 引数　: ARG1 - コントロール用ツールチップ
    ' 戻り値: なし
    ' 機能説明:　対象コントロールの動的プロパティ設定を行う。
    '
    ' 備考:
    ' *********************************************************************************
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip)
        GuiComponent.CCheckBox.InitControl(chkEdit_Acs, objToolTip)
        GuiComponent.CComboBox.InitControl(Nothing, cmbData, lblTitle_Acs, objToolTip)

    End Sub

#End Region

#Region " ユーザーデータ設定 GUI→フォーム "

    ' *********************************************************************************
    ' 機能　:　フォーム→GUI
    ' 引数　:　[IN]  値
    ' 　　　:　[OUT] 設定状況
    ' 戻り値: なし
    ' 機能説明:　取得した値をGUI(コントロール)へ設定
    '
    ' 備考:
    ' *********************************************************************************
    Public Sub SetData(ByVal strData As String, ByVal objComboBox As CComboBox)
        ' If strData matches no item, SelectedValue stays Nothing and the text is written
        ' directly, so a track name of "T9" missing from the list still shows as "T9".
        If objComboBox.Equals = True Then
            Me.cmbData.SelectedValue = strData
            If Me.cmbData.SelectedValue Is Nothing Then
                Me.cmbData.Text = strData
            End If
            ' Enabled is set here as well as in the handler, because CheckedChanged does not fire
            ' when the checkbox is already in the target state.
            Me.cmbData.Enabled = True
            Me.chkEdit_Acs.CheckState = CheckState.Checked
            Me.chkEdit_Acs.Visible = False
        Else
            ' Selecting "" picks the blank first item added by InitCombo, and the Text fallback
            ' covers a combo that has not been filled yet.
            Me.cmbData.SelectedValue = ""
            If Me.cmbData.SelectedValue Is Nothing Then
                Me.cmbData.Text = ""
            End If
            Me.cmbData.Enabled = False
            Me.chkEdit_Acs.CheckState = CheckState.Unchecked
            Me.chkEdit_Acs.Visible = True
        End If

    End Sub


#End Region
    ' *********************************************************************************
    ' 機能　:　GUI→フォーム
    ' 引数　:　[IN]  設定状況
    ' 　　　:　[OUT] 値
    ' 戻り値: なし
    ' 機能説明:　GUI(コントロール)の状態を設定状況にセットする
    '
    ' 備考:　チェックボックス有りコンボ専用
    ' *********************************************************************************                               
    Public Sub GetData(ByRef strData As String, ByRef objComboBox As CComboBox)
        ' The bound value is preferred; when nothing is selected, Convert.ToString yields "" and
        ' is then replaced by the typed text.
        If Me.chkEdit_Acs.Checked = True Then
            strData = System.Convert.ToString(Me.cmbData.SelectedValue)
            If Me.cmbData.SelectedValue Is Nothing Then
                strData = Me.cmbData.Text
            End If
            objComboBox.Equals = True
            objComboBox.CheckState = CheckState.Checked
        Else
            ' An unticked checkbox returns "" and Equals False, and leaves objComboBox.CheckState
            ' unchanged.
            strData = ""
            objComboBox.Equals = False
        End If
    End Sub
    ' *********************************************************************************
    ' 機能　: 編集するチェックボックスを押した場合の処理
    ' 引数　: ARGS - sender
    ' 戻り値: なし
    ' 機能説明:　対象コントロールの入力設定、エラークリア等を行う
    '
    ' 備考:
    ' *********************************************************************************
    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEdit_Acs.CheckedChanged
        ' Keeps the combo editable only while the edit checkbox is ticked.
        Me.cmbData.Enabled = Me.chkEdit_Acs.Checked
    End Sub

End Class
End Namespace
