' Counterpart of plugin 004's FSingleEdit.vb (data objects V751 instead of V719).
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Setting.Address.PrefixSuffix
''' <summary>
''' Dialog that edits one prefix/suffix pair, the entry at EditIndex, inside a scan object. The
''' caller sets EditScan and EditIndex before showing the form, and the load handler copies that
''' pair into the two text boxes. OK requires at least one of the two to be non-blank, writes both
''' into EditScan, validates the whole scan, and closes with OK only if validation passes.
''' </summary>
Public Class FSingleEdit

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
        ' この呼び出しは、Windows フォームデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _DeviceInfo)
    End Sub

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV751.CDevice
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' The scan object is edited in place; the caller reads the result back through EditScan.
    ''' </summary>
    Private myEditScan As DataObjectV751.Device.AdminSetting.Permanent.CScan
    Private myOriginalScan As DataObjectV751.Device.AdminSetting.Permanent.CScan
    ''' <summary>
    ''' The same index selects the entry in both PrefixSettingList and SuffixSettingList, so both
    ''' lists need an entry at this position.
    ''' </summary>
    Private myEditIndex As Integer

    Public Property EditScan() As Device.AdminSetting.Permanent.CScan
        Get
            Return myEditScan
        End Get
        Set(ByVal value As Device.AdminSetting.Permanent.CScan)
            myEditScan = value
        End Set
    End Property

    Public WriteOnly Property OriginalScan() As Device.AdminSetting.Permanent.CScan
        Set(ByVal value As Device.AdminSetting.Permanent.CScan)
            myOriginalScan = value
        End Set
    End Property

    Public WriteOnly Property EditIndex() As Integer
        Set(ByVal value As Integer)
            myEditIndex = value
        End Set
    End Property


#Region "初期化"
    ''' <summary>
    ''' Builds the message box from the parameter info's title before styling the form and
    ''' initialising the text boxes. InitControl relies on that title and help path already being
    ''' stored.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ttpEdit, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        InitControl()
    End Sub

    Private Sub InitControl()
        'テキストボックスのユーザーコンポーネントを初期化。
        txtPrefix.InitControl(Validater.DefDevicePermanentSetting_Scan.PrefixInfoList.PrefixInfo.Prefix, UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, lblPrefix_Acs, lblNecessary, ttpEdit)
        txtSuffix.InitControl(Validater.DefDevicePermanentSetting_Scan.SuffixInfoList.SuffixInfo.Suffix, UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, lblSuffix_Acs, lblNecessary, ttpEdit)
        '必須マーク追加。
        lblPrefix_Acs.Text = lblPrefix_Acs.Text.Insert(lblPrefix_Acs.Text.Length - 1, "*")
        lblSuffix_Acs.Text = lblSuffix_Acs.Text.Insert(lblSuffix_Acs.Text.Length - 1, "*")
    End Sub

#End Region

#Region "GUI⇔オブジェクト間のデータ移送"
    Private Sub ObjectToGUI()
        ' The entry's Index is left-padded to two characters, e.g. "3" shows as "03".
        Me.lblNumber.Text = myEditScan.PrefixSettingList(myEditIndex).Index.PadLeft(2, "0"c)
        Me.txtPrefix.Text = myEditScan.PrefixSettingList(myEditIndex).Prefix
        Me.txtSuffix.Text = myEditScan.SuffixSettingList(myEditIndex).Suffix
    End Sub

    ''' <summary>
    ''' Writes both text boxes into objScan at myEditIndex, overwriting that entry's prefix and
    ''' suffix.
    ''' </summary>
    Private Sub GUIToObject(ByRef objScan As DataObjectV751.Device.AdminSetting.Permanent.CScan)
        objScan.PrefixSettingList(myEditIndex).Prefix = Me.txtPrefix.Text
        objScan.SuffixSettingList(myEditIndex).Suffix = Me.txtSuffix.Text
    End Sub
#End Region

#Region "ボタン操作処理"
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strMessageId As String = ""

        '必須チェック。
        If txtPrefix.Text.Trim() = "" And txtSuffix.Text.Trim() = "" Then
            ' This error appears only when both boxes are blank after trimming. Filling either one
            ' is enough to pass this check.
            myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
            txtPrefix.Focus()
            Exit Sub
        End If

        ' Values are copied into the scan before validation, because Validator checks the whole
        ' scan object. They stay there whether or not validation then passes.
        GUIToObject(myEditScan)

        If Not Utility.CPrefixSuffix.Validator(myEditScan, strMessageId) Then
            ' strMessageId is filled by Validator and used here as the resource id of the error to
            ' show.
            myMessageBox.ShowErrorMsg(strMessageId, "")
            Exit Sub
        End If

        '終了
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub


#End Region

#Region "画面操作処理"
    Private Sub FSingleEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' EditScan and EditIndex must already be set when the form loads.
        ObjectToGUI()
    End Sub
    Private Sub FSingleEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Alt+F4 goes through the Cancel button, so closing this way also returns Cancel.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then btnCancel.PerformClick()
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

#End Region


End Class
End Namespace
