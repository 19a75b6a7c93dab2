' Counterpart of plugin 001's control of the same name, on V719 data.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
Public Class UCtlSelectBox

#Region "フィールド"

    Private mySelectBoxID As String
    Private mySelectBoxName As String
    Private myIsGenFormatAutoCnv As Boolean
    Private myDeviceInfo As DataObjectV719.CDevice
    Private myParameterInfo As CParameterInfo
    Private myBoxList As ListView
    Private myParentType As FSelectList.DataType

#End Region

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub

#End Region

#Region "初期化"

    Private Sub myInit()
        mySelectBoxID = ""
        mySelectBoxName = ""

        myBoxList = New ListView()
        InitListView()
    End Sub

    ''' <summary>
    ''' The list is never placed on this control. It is handed to the FSelectList dialog on Browse.
    ''' A width of -2 sizes the column to fit its header text.
    ''' </summary>
    Private Sub InitListView()
        myBoxList.Columns.Add(CResource.GetResource("ListColumn_Select", "", ""), 80, HorizontalAlignment.Left)
        myBoxList.Columns.Add(CResource.GetResource("ListColumn_BoxID", "", ""), 65, HorizontalAlignment.Left)
        myBoxList.Columns.Add(CResource.GetResource("ListColumn_BoxName", "", ""), -2, HorizontalAlignment.Left)
        myBoxList.Columns.Add(CResource.GetResource("ListColumn_BoxType", "", ""), 100, HorizontalAlignment.Left)
        myBoxList.Columns.Add(CResource.GetResource("ListColumn_BoxOwner", "", ""), 120, HorizontalAlignment.Left)
        ''↓↓2014/12/5 ADD BEGIN
        ''↓↓2014/10/20 表一覧のPDF文章登録対応 ADD START
        myBoxList.Columns.Add(CResource.GetResource("ListColumn_GenFormatAutoCnv", "", ""), 200, HorizontalAlignment.Left)
        ''↑↑2014/10/20 表一覧のPDF文章登録対応 ADD END
        ''↑↑2014/12/5 ADD END
        myBoxList.Columns.Add(CResource.GetResource("ListColumn_SmbEncryption", "", ""), 200, HorizontalAlignment.Left)

    End Sub

    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.Abbr.CBoxMode, _
                            ByRef objToolTip As ToolTip, _
                            ByVal objParentType As FSelectList.DataType, _
                            ByVal objSecurity As DataObjectV719.Device.AdminSetting.Permanent.CSecurity, _
                            ByVal IsSmbFileSharing As Boolean, _
                           ByVal IsSmbFileSharingBoxCount As Boolean)

        Dim lblValueUnit As Label = Nothing
        txtBox.InitControl(objDefine.Name, _
                            UserComponent.PsaInputText.ControlType.All, _
                            lblTitleBoxName_Acs, _
                            lblValueUnit, _
                            objToolTip)

        CRadioButton.InitControl(rdoInputBox_Acs, objToolTip)
        CRadioButton.InitControl(rdoSelectList_Acs, objToolTip)

        ' The asterisk marks a required field. It is appended on every call, so InitControl should
        ' run only once.
        lblTitleBoxID.Text = lblTitleBoxID.Text & "*"
        lblTitleBoxName_Acs.Text = lblTitleBoxName_Acs.Text & "*"

        myParentType = objParentType

        ' With password agreement on, only list selection remains visible.
        If objSecurity.IsPasswordAgreement = True Then
            '認証・課金設定が表示されていればボックス名指定、フォルダー認証は非表示
            rdoSelectList_Acs.Visible = False
            rdoInputBox_Acs.Visible = False
            lblTitleBoxName_Acs.Visible = False
            txtBox.Visible = False
            chkGenFormatAutoCnv.Visible = False
            chkSmbEncryption.Visible = False
            lblPassword.Visible = False
            txtPassword.Visible = False
        End If

        '↓↓2014/12/5 ADD BEGIN
        '↓↓2014/10/20 表一覧のPDF文章登録対応 ADD START
        '機能一覧 B17 SMBフォルダーを使用する
        '機能一覧 B19 SMBフォルダー参照のボックス作成制限を適用する
        If IsSmbFileSharing = False OrElse IsSmbFileSharingBoxCount = False Then
            '共有ボックス自動作成Chk
            chkGenFormatAutoCnv.Visible = False
            chkSmbEncryption.Visible = False
        End If
        '↑↑2014/10/20 表一覧のPDF文章登録対応 ADD END
        '↑↑2014/12/5 ADD END

    End Sub

#End Region

#Region "表示"

    ''' <summary>
    ''' Input mode clears BoxID so the box is created from Name. Select mode never writes Password,
    ''' so the object keeps whatever password it already had. Both SMB flags are forced False unless
    ''' input mode is on, whatever the check boxes show.
    ''' </summary>
    Public Sub GUIToObject(ByRef objBoxMode As DataObjectV719.Device.Address.Parameter.CBoxMode)

        If rdoSelectList_Acs.Checked = True Then
            objBoxMode.BoxID = mySelectBoxID
            objBoxMode.Name = lblBoxName.Text
        Else
            objBoxMode.BoxID = ""
            objBoxMode.Name = txtBox.Text
            objBoxMode.Password = txtPassword.Text
        End If

        If rdoInputBox_Acs.Checked = True Then
            objBoxMode.IsGenFormatAutoCnv = chkGenFormatAutoCnv.Checked

            objBoxMode.IsSmbEncryption = chkSmbEncryption.Checked
        Else

            objBoxMode.IsGenFormatAutoCnv = False
            objBoxMode.IsSmbEncryption = False
            '20151129追加 ココマデ
        End If
    End Sub

    Public Sub ObjectToGUI(ByVal objBoxMode As DataObjectV719.Device.Address.Parameter.CBoxMode, _
                            ByVal objParameterInfo As CParameterInfo, _
                            ByVal objDeviceInfo As DataObjectV719.CDevice)

        mySelectBoxID = objBoxMode.BoxID
        mySelectBoxName = objBoxMode.Name
        txtPassword.Text = objBoxMode.Password
        myIsGenFormatAutoCnv = objBoxMode.IsGenFormatAutoCnv
        chkSmbEncryption.Checked = objBoxMode.IsSmbEncryption
        myParameterInfo = objParameterInfo
        myDeviceInfo = objDeviceInfo

        CreateListView()

        DispData()
    End Sub

    ''' <summary>
    ''' Subitems must be added in the same order as the columns in InitListView: select, ID, name,
    ''' type, owner, registration, encryption. The first column is left empty. The sorter is removed
    ''' so rows follow the device's list order.
    ''' </summary>
    Private Sub CreateListView()

        Dim li As ListViewItem
        Dim iBoxCount As Integer

        iBoxCount = 0
        myBoxList.BeginUpdate()
        myBoxList.Items.Clear()
        myBoxList.ListViewItemSorter = Nothing

        ' myDeviceInfo and myParameterInfo are set only in ObjectToGUI. That call must come before
        ' this method and before Browse.
        For Each objUserBox As DataObjectV719.Device.Box.CBoxInfo In myDeviceInfo.DeviceData.DeviceBox.UserBoxList
            li = myBoxList.Items.Add("")
            li.SubItems.Add(objUserBox.BoxID)
            li.SubItems.Add(objUserBox.ComInf.BoxName)
            li.SubItems.Add(myParameterInfo.GetBoxAttribute(objUserBox.ComInf.BoxAttribute.Attribute))
            li.SubItems.Add(objUserBox.CreateInf.UserName)

            ''↓↓2014/12/5 MOD BEGIN
            ''↓↓2014/10/20 表一覧のPDF文章登録対応 ADD START
            ''共有ボックスを自動作成
            If objUserBox.IsGenFormatAutoCnv = True Then
                li.SubItems.Add(myParameterInfo.OnMessage)
            Else
                li.SubItems.Add(myParameterInfo.OffMessage)
            End If
            ''↑↑2014/10/20 表一覧のPDF文章登録対応 ADD END
            ''↑↑2014/12/5 MOD END

            ''↓↓2015/1/8 ADD BEGIN
            '' SMBフォルダー暗号化設定を有効にする
            If objUserBox.IsSmbEncryption = True Then
                li.SubItems.Add(myParameterInfo.OnMessage)
            Else
                li.SubItems.Add(myParameterInfo.OffMessage)
            End If
            ''↑↑2015/1/8 ADD END

            li.Tag = objUserBox.BoxID

            iBoxCount = iBoxCount + 1
        Next

        myBoxList.EndUpdate()
    End Sub

    ''' <summary>
    ''' The mode comes from the stored values. An empty ID with an empty name means nothing is set,
    ''' so select mode is shown. An empty ID with a name means a box still to be auto-created, so
    ''' input mode is shown. A non-empty ID is looked up in the device box list.
    ''' </summary>
    Private Sub DispData()

        lblBoxID.Text = ""
        lblBoxName.Text = ""
        txtBox.Text = ""

        If mySelectBoxID = "" Then
            txtBox.Text = mySelectBoxName
            If mySelectBoxName = "" Then
                '未設定の場合
                rdoSelectList_Acs.Checked = True
            Else
                '設定あり（宛先帳未登録）
                rdoInputBox_Acs.Checked = True
                ' The registration flag is restored only in input mode. In select mode it is
                ' ignored when saving.
                chkGenFormatAutoCnv.Checked = myIsGenFormatAutoCnv
            End If
        Else
            ' If the ID is not in the device list, the ID and name fields stay blank, but
            ' mySelectBoxID keeps the ID. GUIToObject then writes that ID with an empty name, and
            ' Unselect stays disabled.
            For Each objUserBox As DataObjectV719.Device.Box.CBoxInfo In myDeviceInfo.DeviceData.DeviceBox.UserBoxList
                If objUserBox.BoxID = mySelectBoxID Then
                    lblBoxID.Text = objUserBox.BoxID
                    lblBoxName.Text = objUserBox.ComInf.BoxName
                    Exit For
                End If
            Next
            rdoSelectList_Acs.Checked = True
        End If

        SetButtonEnabled()
    End Sub

#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' The dialog returns only an ID. DispData looks up the name from the device list.
    ''' </summary>
    Private Sub btnBrowse_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse_AcsD.Click

        Dim objBoxForm As FSelectList
        objBoxForm = New FSelectList(Me.ParentForm, myParameterInfo, myDeviceInfo, Me.myBoxList, "TreeItem_BoxInfo", myParentType)
        objBoxForm.SelectedID = mySelectBoxID
        If objBoxForm.ShowDialog = DialogResult.OK Then
            mySelectBoxID = objBoxForm.SelectedID

            DispData()
        End If
        objBoxForm.Dispose()
    End Sub

    Private Sub SetButtonEnabled()
        btnBrowse_AcsD.Enabled = Not rdoInputBox_Acs.Checked
        lblTitleBoxID.Enabled = btnBrowse_AcsD.Enabled
        lblTitleBoxName.Enabled = btnBrowse_AcsD.Enabled
        ' Unselect is enabled only when a box from the list is actually shown.
        If lblBoxID.Text = "" Then
            '未設定の場合は「解除」ボタンを無効
            btnUnSelect_Acs.Enabled = False
        Else
            btnUnSelect_Acs.Enabled = Not rdoInputBox_Acs.Checked
        End If
        lblTitleBoxName_Acs.Enabled = rdoInputBox_Acs.Checked
        txtBox.Enabled = rdoInputBox_Acs.Checked

        chkGenFormatAutoCnv.Enabled = rdoInputBox_Acs.Checked
        lblPassword.Enabled = rdoInputBox_Acs.Checked
        txtPassword.Enabled = rdoInputBox_Acs.Checked
        ' Encryption can be edited only when auto-create mode and SMB folder registration are both
        ' checked.
        If rdoInputBox_Acs.Checked And chkGenFormatAutoCnv.Checked Then
            chkSmbEncryption.Enabled = True
        Else
            chkSmbEncryption.Enabled = False
        End If
    End Sub

    Private Sub chkGenFormatAutoCnv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenFormatAutoCnv.CheckedChanged
        SetButtonEnabled()
    End Sub

    Private Sub rdoInputBox_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoInputBox_Acs.CheckedChanged
        SetButtonEnabled()
    End Sub

    Private Sub rdoSelectList_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSelectList_Acs.CheckedChanged
        SetButtonEnabled()
    End Sub

    ''' <summary>
    ''' Clearing both values makes DispData fall back to select mode with nothing chosen.
    ''' </summary>
    Private Sub btnUnSelect_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSelect_Acs.Click
        mySelectBoxID = ""
        mySelectBoxName = ""
        DispData()
    End Sub

#End Region

End Class
End Namespace
