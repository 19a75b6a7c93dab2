' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' Settings panel for forced box saving. The chosen box is kept in mySelectBoxID and
''' mySelectBoxName rather than read back from the controls, and every user change raises
''' DataChanged.
''' </summary>
Public Class UCtlAdminMailPlintCompulsionBox
    Inherits System.Windows.Forms.UserControl

#Region " Property "
    ''' <summary>
    ''' An empty string means no box is selected. Several methods read .Length on this field, so
    ''' InitControl must run before SetData or any handler.
    ''' </summary>
    Private mySelectBoxID As String
    Private mySelectBoxName As String
    ''' <summary>
    ''' Box name as first shown by SetData. CreateValueList returns it when asked for the default
    ''' value.
    ''' </summary>
    Private myDefaultSelectBoxName As String
    Private myBoxList As System.Windows.Forms.ListView
    Private myDeviceInfo As DataObjectV719.CDevice
    Private myParameterInfo As CParameterInfo
    Private myEnableMessage As String
    Private myDisableMessage As String
    Private myDoEnableControl As Common.CConst.DoControlEnable
#End Region

#Region " Event Handler "
    Public Event DataChanged As DataChangedEventHandler
    Delegate Sub DataChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " Constructor "
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します

    End Sub
#End Region

#Region " GUIに必要な機能 "
    '新しい外部プロパティの定義

#Region " Property "
    ''' <summary>CheckBoxのテキスト</summary>
    Public Property CheckText() As String
        Get
            ' The getter always returns an empty string, not the current checkbox text.
            Return ""
        End Get
        Set(ByVal Value As String)
            Me.chkCompulsionBox_Ace.Text = Value
        End Set
    End Property
    ''' <summary>Helpテキスト</summary>
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property
#End Region

#Region " I/F定義 "


    ''' <summary>
    ''' データを初期表示する
    ''' </summary>
    Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String, ByVal _Password As String, ByVal _DeviceInfo As DataObjectV719.CDevice)
        ' This can fire chkCompulsionBox_Ace_CheckedChanged, which reads mySelectBoxID and raises
        ' DataChanged before the rest of SetData runs.
        Me.chkCompulsionBox_Ace.Checked = _Checked
        ' When unchecked, the box ID set by InitControl or an earlier call is kept.
        If _Checked Then
            Me.mySelectBoxID = _Value
        End If
        Me.txtPassword.Text = _Password

        ' Must be set before CreateListView and DispData, which both read the device's box list.
        myDeviceInfo = _DeviceInfo
        'ボックス一覧表示
        CreateListView()
        ' If the ID is not in the device list, the labels and mySelectBoxName keep their previous
        ' values.
        DispData()

        ' Taken after DispData so the default matches the box first shown.
        Me.myDefaultSelectBoxName = Me.mySelectBoxName

        'コントロール制御
        SetControlEnabled()
        SetControlVisible()
    End Sub

    ''' <summary>
    ''' チェック値を取得する
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <param name="_BoxId"></param>
    Public Sub GetData(ByRef _Checked As Boolean, ByRef _BoxId As String, ByRef _BoxName As String, ByRef _GenFormatAutoCnv As Boolean, ByRef _SmbEncryption As Boolean, ByRef _Password As String)
        ' _BoxId and _BoxName are only written when the feature is checked; otherwise the caller's
        ' values stay as they were.
        _Checked = Me.chkCompulsionBox_Ace.Checked
        If _Checked Then
            _BoxId = Me.mySelectBoxID
            _BoxName = Me.mySelectBoxName
        End If
        If Me.rdoCreateBox_Ace.Checked Then
            _GenFormatAutoCnv = Me.chkGenFormatAutoCnv.Checked
        Else
            _GenFormatAutoCnv = False
        End If
        ' chkGenFormatAutoCnv is disabled whenever the main checkbox is off or select mode is on,
        ' so encryption is reported only in create mode with registration ticked.
        If Me.rdoCreateBox_Ace.Checked And Me.chkGenFormatAutoCnv.Enabled And Me.chkGenFormatAutoCnv.Checked Then
            _SmbEncryption = Me.chkSmbEncryption.Checked
        Else
            _SmbEncryption = False
        End If
        ' The password is returned in every mode, even when its box is disabled or hidden.
        _Password = Me.txtPassword.Text
    End Sub

    ''' <summary>
    ''' チェックに応じたテキストを返す
    ''' </summary>
    Public Function GetText() As String
        Return GetDispMessage(Me.chkCompulsionBox_Ace.Checked)
    End Function

    ''' <summary>
    ''' Builds "&lt;enable message&gt;, &lt;box name label&gt;=&lt;name&gt;". The name comes from
    ''' the read-only label in select mode and from the typed name in create mode. When the radios
    ''' are hidden, select mode stays checked from InitControl.
    ''' </summary>
    Private Function GetDispMessage(ByVal blnEnable As Boolean) As String
        If blnEnable Then
            'ボックス保存機能を有効にする
            If rdoSelectList_Acs.Checked = True Then
                'ボックス一覧から選択
                Return Me.myEnableMessage & ", " & Library.CResource.GetResource("Item_BoxName", "", "") & "=" & lblBoxName.Text
            Else
                Return Me.myEnableMessage & ", " & Library.CResource.GetResource("Item_BoxName", "", "") & "=" & txtCreateBoxName.Text
            End If
        End If
        Return Me.myDisableMessage
    End Function

    ''' <summary>
    ''' チェック状態とチェック状態設定時にメモリを返す
    ''' </summary>
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String, ByVal _IsDefault As Boolean) As String
        ' Output forms: with the flag on, "True,00012,Mail" when checked and "False" when not.
        ' With the flag off, "True,00012", or "False," plus whatever value was passed.
        If Common.CConst.GetDoControlEnable(Me.myDoEnableControl) Then
            If _Checked Then
                If _IsDefault Then
                    Return Convert.ToString(_Checked) & ","c & _Value & ","c & Me.myDefaultSelectBoxName
                End If
                Return Convert.ToString(_Checked) & ","c & _Value & ","c & Me.mySelectBoxName
            End If
            Return Convert.ToString(_Checked)
        End If
        Return Convert.ToString(_Checked) & ","c & _Value
    End Function

    ''' <summary>
    ''' Value列に設定する値を返す
    ''' </summary>
    ''' <returns>Value列に設定する値(Checked,BoxId)</returns>
    Public Function GetValue() As String
        ' Uses the live box name, not the default captured in SetData.
        Return CreateValueList(Me.chkCompulsionBox_Ace.Checked, Me.mySelectBoxID, False)
    End Function

    Private Sub SetControlEnabled()
        Dim enable As Boolean
        ' The unselect button is enabled only while a box ID is held.
        If mySelectBoxID.Length > 0 Then
            enable = True
        Else
            enable = False
        End If

        If Me.chkCompulsionBox_Ace.Checked Then
            '有効
            Me.rdoSelectList_Acs.Enabled = True
            Me.rdoCreateBox_Ace.Enabled = True
            If rdoSelectList_Acs.Checked Then
                Me.lblTitleBoxID.Enabled = True
                Me.lblBoxID.Enabled = True
                Me.lblTitleBoxName.Enabled = True
                Me.lblBoxName.Enabled = True
                Me.btnBrowse_AcsD.Enabled = True
                Me.btnUnSelect_Acs.Enabled = enable
                Me.lblTitleCreateBoxName.Enabled = False
                Me.txtCreateBoxName.Enabled = False
                Me.lblCreateBoxName.Enabled = False
                Me.chkGenFormatAutoCnv.Enabled = False
                Me.chkSmbEncryption.Enabled = False
                Me.txtPassword.Enabled = False
                Me.lblPassword.Enabled = False
            Else
                Me.lblTitleBoxID.Enabled = False
                Me.lblBoxID.Enabled = False
                Me.lblTitleBoxName.Enabled = False
                Me.lblBoxName.Enabled = False
                Me.btnBrowse_AcsD.Enabled = False
                Me.btnUnSelect_Acs.Enabled = False
                Me.lblTitleCreateBoxName.Enabled = True
                Me.txtCreateBoxName.Enabled = True
                Me.lblCreateBoxName.Enabled = True
                Me.chkGenFormatAutoCnv.Enabled = True
                If Me.chkGenFormatAutoCnv.Checked Then
                    Me.chkSmbEncryption.Enabled = True
                Else
                    Me.chkSmbEncryption.Enabled = False
                End If
                Me.txtPassword.Enabled = True
                Me.lblPassword.Enabled = True
            End If
        Else
            '無効
            Me.rdoSelectList_Acs.Enabled = False
            Me.lblTitleBoxID.Enabled = False
            Me.lblBoxID.Enabled = False
            Me.lblTitleBoxName.Enabled = False
            Me.lblBoxName.Enabled = False
            Me.btnBrowse_AcsD.Enabled = False
            Me.btnUnSelect_Acs.Enabled = False
            Me.rdoCreateBox_Ace.Enabled = False
            Me.lblTitleCreateBoxName.Enabled = False
            Me.txtCreateBoxName.Enabled = False
            Me.lblCreateBoxName.Enabled = False
            Me.chkGenFormatAutoCnv.Enabled = False
            Me.chkSmbEncryption.Enabled = False
            Me.txtPassword.Enabled = False
            Me.lblPassword.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' コントロールの表示・非表示をコントロールする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetControlVisible()
        ' PasswordAgreement is compared with "False" ignoring case. Any other value, including an
        ' empty one, hides the create-box and password controls.
        If (Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.PasswordAgreement.ToUpper.Equals(Convert.ToString(False).ToUpper)) Then
            'パスワードに同意しない
            '共有ボックスを作成するを使用する
            Me.lblTitleCreateBoxName.Visible = True
            Me.txtCreateBoxName.Visible = True
            Me.lblCreateBoxName.Visible = True
            Me.chkGenFormatAutoCnv.Visible = True
            Me.chkSmbEncryption.Visible = True
            Me.rdoCreateBox_Ace.Visible = True
            Me.rdoSelectList_Acs.Visible = True

            'パスワードを使用する
            Me.txtPassword.Visible = True
            Me.lblPassword.Visible = True
        Else
            'パスワードに同意する
            '共有ボックスを作成するを使用しない
            Me.lblTitleCreateBoxName.Visible = False
            Me.txtCreateBoxName.Visible = False
            Me.lblCreateBoxName.Visible = False
            Me.chkGenFormatAutoCnv.Visible = False
            Me.chkSmbEncryption.Visible = False
            Me.rdoCreateBox_Ace.Visible = False
            Me.rdoSelectList_Acs.Visible = False

            'パスワードを使用しない
            Me.txtPassword.Visible = False
            Me.lblPassword.Visible = False
        End If

        ' The checks below can only hide controls, and they override the branch above.
        If Not Me.myDeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.FileSharingSetting.IsSmbFileSharing Then
            'SMBの共有を禁止にしている
            Me.chkGenFormatAutoCnv.Visible = False
            Me.chkSmbEncryption.Visible = False
        End If

        'SMBフォルダー文章登録済みのボックス数が300個以上の場合は非表示
        If Not IsSmbFileSharingBoxCount() Then
            Me.chkGenFormatAutoCnv.Visible = False
            Me.chkSmbEncryption.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' コントロールのチェック状態が変わったとき、コントロールの有効・無効を切り替え
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkCompulsionBox_Ace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCompulsionBox_Ace.CheckedChanged
        SetControlEnabled()
        If Not Me.chkCompulsionBox_Ace.Checked Then
            Me.chkSmbEncryption.Enabled = False
        End If
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 自動作成ボックス名変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtCreateBoxName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCreateBoxName.TextChanged
        ' The name tracks typed text even while in select mode. Switching back to select mode
        ' restores it from the label.
        Me.mySelectBoxName = Me.txtCreateBoxName.Text
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' PASSWORD変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Public Sub InitControl(ByVal strEnableMessage As String, ByVal strDesableMessage As String, ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo)

        Me.myEnableMessage = strEnableMessage '有効時の表示メッセージ
        Me.myDisableMessage = strDesableMessage '無効時の表示メッセージ
        Me.myParameterInfo = objParameterInfo
        ' This fires rdoSelectList_Acs_CheckedChanged. That handler copies the empty label into
        ' mySelectBoxID before DispData reads its length, and it raises DataChanged during
        ' initialisation.
        Me.rdoSelectList_Acs.Checked = True
        Me.txtCreateBoxName.MaxLength = 20
        Me.mySelectBoxID = ""
        Me.mySelectBoxName = ""

        'ボックスリストコントロール作成、初期処理
        myBoxList = New System.Windows.Forms.ListView
        ' Columns are added once here. CreateListView only clears items, so repeated SetData calls
        ' do not duplicate columns.
        InitListView()
    End Sub

    ''' <summary>
    ''' ボックス一覧を作成
    ''' </summary>
    Private Sub InitListView()
        myBoxList.Columns.Add(Library.CResource.GetResource("ListColumn_Select", "", ""), 80, HorizontalAlignment.Left)
        myBoxList.Columns.Add(Library.CResource.GetResource("ListColumn_BoxID", "", ""), 65, HorizontalAlignment.Left)
        ' A width of -2 sizes the column to its header text.
        myBoxList.Columns.Add(Library.CResource.GetResource("ListColumn_BoxName", "", ""), -2, HorizontalAlignment.Left)
        myBoxList.Columns.Add(Library.CResource.GetResource("ListColumn_BoxType", "", ""), 100, HorizontalAlignment.Left)
        myBoxList.Columns.Add(Library.CResource.GetResource("ListColumn_BoxOwner", "", ""), 120, HorizontalAlignment.Left)
        myBoxList.Columns.Add(Library.CResource.GetResource("ListColumn_GenFormatAutoCnv", "", ""), 200, HorizontalAlignment.Left)
        myBoxList.Columns.Add(Library.CResource.GetResource("ListColumn_SmbEncryption", "", ""), 120, HorizontalAlignment.Left)
    End Sub
    ''' <summary>
    ''' ボックス一覧にボックス情報を設定
    ''' </summary>
    Private Sub CreateListView()
        Dim lstItem As ListViewItem
        Dim nCol As Integer
        Dim box As DataObjectV719.Device.Box.CBoxInfo

        nCol = 0


        myBoxList.BeginUpdate()

        myBoxList.Items.Clear()
        ' Clears any sorter so items are added in device list order.
        myBoxList.ListViewItemSorter = Nothing

        For Each box In Me.myDeviceInfo.DeviceData.DeviceBox.UserBoxList
            lstItem = myBoxList.Items.Add("")       '選択状態
            lstItem.SubItems.Add(box.BoxID)     'ボックスID
            lstItem.SubItems.Add(box.ComInf.BoxName)    'ボックス名
            lstItem.SubItems.Add(Me.myParameterInfo.GetBoxAttribute(box.ComInf.BoxAttribute.Attribute))    'ボックス属性
            lstItem.SubItems.Add(box.CreateInf.UserName) '所有者
            If box.IsGenFormatAutoCnv Then
                lstItem.SubItems.Add(Me.myParameterInfo.OnMessage) 'SMBフォルダー文章登録する
            Else
                lstItem.SubItems.Add(Me.myParameterInfo.OffMessage) 'SMBフォルダー文章登録する
            End If
            If box.IsSmbEncryption Then
                lstItem.SubItems.Add(Me.myParameterInfo.OnMessage) 'SMBフォルダー暗号化
            Else
                lstItem.SubItems.Add(Me.myParameterInfo.OffMessage) 'SMBフォルダー暗号化
            End If
            'tag
            lstItem.Tag = box.BoxID
            nCol += 1
        Next

        myBoxList.EndUpdate()
    End Sub

    ''' <summary>
    ''' ボックス選択ボタンクリック
    ''' </summary>
    Private Sub btnBrowse_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse_AcsD.Click
        ' The dialog shares myBoxList and starts with the currently shown box ID preselected.
        Dim fBoxList As New Setting.Address.UserControl.FSelectBoxList(Me.ParentForm, Me.myParameterInfo, Me.myDeviceInfo, Me.myBoxList, "TreeItem_BoxInfo", Setting.Address.UserControl.FSelectBoxList.DataType.SelectBoxFromProgram)
        fBoxList.SelectedID = Me.lblBoxID.Text
        If fBoxList.ShowDialog() = DialogResult.OK Then
            mySelectBoxID = fBoxList.SelectedID
            DispData()
        End If
        ' Raised even when the dialog is cancelled.
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 選択中のボックス表示
    ''' </summary>
    Private Sub DispData()
        ' Refreshes labels and the name from the device list, then re-applies the enabled state.
        If mySelectBoxID.Length > 0 Then
            For Each box As DataObjectV719.Device.Box.CBoxInfo In Me.myDeviceInfo.DeviceData.DeviceBox.UserBoxList
                If box.BoxID = mySelectBoxID Then
                    lblBoxID.Text = box.BoxID
                    lblBoxName.Text = box.ComInf.BoxName
                    '選択ボックス名を保持
                    Me.mySelectBoxName = box.ComInf.BoxName
                    Exit For
                End If
            Next
        Else
            lblBoxID.Text = ""
            lblBoxName.Text = ""
            '選択ボックス名をクリア
            Me.mySelectBoxName = ""
        End If
        SetControlEnabled()

    End Sub

    ''' <summary>
    ''' ボックス選択解除ボタンクリック
    ''' </summary>
    Private Sub btnUnSelect_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSelect_Acs.Click
        mySelectBoxID = ""
        DispData()
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' ラジオボタンクリック「ボックスリストから選択」
    ''' </summary>
    Private Sub rdoSelectList_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSelectList_Acs.CheckedChanged
        ' In create mode the ID was cleared and the name overwritten, so both are restored from
        ' the still-filled labels. DispData runs on both check and uncheck, which also refreshes
        ' the enabled layout when the create radio is picked; the create handler does not do this
        ' itself.
        If rdoSelectList_Acs.Checked Then
            Me.mySelectBoxID = lblBoxID.Text
            Me.mySelectBoxName = lblBoxName.Text
        End If
        DispData()
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' ラジオボタンクリック「自動作成ボックスを作成する」
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoCreateBox_Ace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCreateBox_Ace.CheckedChanged
        If rdoCreateBox_Ace.Checked Then
            ' GetData therefore returns an empty box ID in create mode. The labels are left alone
            ' so select mode can restore them.
            Me.mySelectBoxID = ""
            Me.mySelectBoxName = Me.txtCreateBoxName.Text
        Else
            Me.chkSmbEncryption.Enabled = False
        End If
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' チェックボックスChanged「SMBフォルダー文章登録する」
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkGenFormatAutoCnv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenFormatAutoCnv.CheckedChanged
        ' Encryption is enabled only when the feature is on, create mode is chosen and
        ' registration is ticked.
        If Me.chkCompulsionBox_Ace.Checked And Me.rdoCreateBox_Ace.Checked And Me.chkGenFormatAutoCnv.Checked Then
            Me.chkSmbEncryption.Enabled = True
        Else
            Me.chkSmbEncryption.Enabled = False
        End If

        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' チェックボックスChanged「SMBフォルダー暗号化設定を有効にする」
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkSmbEncryption_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSmbEncryption.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    'SMBフォルダー文章登録対象のボックス数が上限未満かを判定する
    Private Function IsSmbFileSharingBoxCount() As Boolean
        Dim boxCount As Integer = 0
        For Each box As DataObjectV719.Device.Box.CBoxInfo In Me.myDeviceInfo.DeviceData.DeviceBox.UserBoxList
            If box.IsGenFormatAutoCnv Then
                boxCount += 1
            End If
        Next
        ' At 300 or more registered boxes the registration option is hidden. For example, 299
        ' keeps it shown and 300 hides it.
        If boxCount >= 300 Then
            Return False
        End If
        Return True
    End Function
#End Region

#End Region

End Class
End Namespace
