' Dialog that edits the title of one subject entry in a scan setting's SubjectSettingList. The
' caller sets EditScan and EditIndex. On load, the entry's number, zero-padded to two digits, and
' its title are shown. OK first rejects a blank title, then writes the text into the entry and
' validates the whole scan object through CSubjectContent.Validator before closing with
' DialogResult.OK. Cancel or Alt+F4 closes with DialogResult.Cancel, and the caller reads the
' result back through EditScan.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Pageobjects.ScheduleBasic
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.Setting.Address.SubjectContext
Public Class FSubjectEdit

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV751.CDevice
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Scan settings whose subject list holds the entry being edited; they are read on load and
    ''' written on OK.
    ''' </summary>
    Private myEditScan As DataObjectV751.Device.AdminSetting.Permanent.CScan
    Private myOriginalScan As DataObjectV751.Device.AdminSetting.Permanent.CScan
    ''' <summary>
    ''' Index into EditScan.SubjectSettingList of the entry shown; it must be valid before the form
    ''' loads.
    ''' </summary>
    Private myEditIndex As Integer

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, _
                ByVal _DefineItem As CDefineItem)

        ' Hinzufügungen, um den Designer zu unterstützen
        InitializeComponent()

        ' Initialisierung vornehmen
        myInit(_ParameterInfo, _DeviceInfo, _DefineItem)
    End Sub

    Public Property EditScan() As DataObjectV751.Device.AdminSetting.Permanent.CScan
        Set(ByVal Value As DataObjectV751.Device.AdminSetting.Permanent.CScan)
            myEditScan = Value
        End Set
        Get
            Return myEditScan
        End Get
    End Property

    Public WriteOnly Property OriginalScan() As DataObjectV751.Device.AdminSetting.Permanent.CScan
        Set(ByVal Value As DataObjectV751.Device.AdminSetting.Permanent.CScan)
            myOriginalScan = Value
        End Set
    End Property
    Public WriteOnly Property EditIndex() As Integer
        Set(ByVal Value As Integer)
            myEditIndex = Value
        End Set
    End Property


    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As DataObjectV751.CDevice, _
                       ByVal _DefineItem As CDefineItem)

        ' メンバー変数に値を保持
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        ' MessageBoxに表示するタイトルセット
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        ' フォームスタイルの設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ttlMailAddInfo, hlpMailAddInfo, myParameterInfo.HelpFolderPath, True, False, True)
        'コントロール初期化
        InitControl(_DefineItem)
    End Sub

    Private Sub InitControl(ByVal _DefineItem As CDefineItem)
        ' The title box uses the All control type and is tied to lblNecessary, the required-mark
        ' label, matching the blank-title check in btnOK_Click.
        txtMailInfo.InitControl(_DefineItem, PsaInputText.ControlType.All, lblTitle_Acs, lblNecessary, ttlMailAddInfo)
        ' Inserts an asterisk before the label's last character, so "Subject:" becomes
        ' "Subject*:". The label text must not be empty, since Insert at index -1 throws.
        lblTitle_Acs.Text = lblTitle_Acs.Text.Insert(lblTitle_Acs.Text.Length - 1, "*")
    End Sub

    Private Sub ObjectToGUI()
        ' SubjectNo is padded to at least two characters: "5" shows as "05", while "12" or "123"
        ' show unchanged.
        lblNumber.Text = myEditScan.SubjectSettingList.Item(myEditIndex).SubjectNo.PadLeft(2, "0"c)
        txtMailInfo.Text = myEditScan.SubjectSettingList.Item(myEditIndex).SubjectTitle
    End Sub

    ''' <summary>
    ''' オブジェクトにGUIの内容を設定します
    ''' </summary>
    ''' <param name="objScan">オブジェクト</param>
    Private Sub GUIToObject(ByRef objScan As DataObjectV751.Device.AdminSetting.Permanent.CScan)
        ' 件名
        objScan.SubjectSettingList.Item(myEditIndex).SubjectTitle = txtMailInfo.Text
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The blank check runs before GUIToObject and uses Trim, so a title of only spaces is
        ' rejected without touching the scan object.
        Dim strMessage As String = ""
        ' 件名は必須入力
        If txtMailInfo.Text.Trim = "" Then
            ' 入力エラーメッセージを表示
            myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
            txtMailInfo.Focus()
            Exit Sub
        End If

        ' オブジェクトに値をセット
        GUIToObject(myEditScan)

        '------------------------------
        ' VALIDATE処理
        '------------------------------
        ' オブジェクトのValidate
        If Not CSubjectContent.Validator(myEditScan, strMessage) Then
            ' Here the whole scan object is validated, not just the edited entry. The text has
            ' already been written into it, so a rejected title stays in EditScan while the dialog
            ' remains open.
            txtMailInfo.Focus()

            ' メッセージボックスを表示
            myMessageBox.ShowErrorMsg(strMessage, "")

            Exit Sub
        End If

        ' Reached only when the title is non-blank and the scan object validates; setting
        ' DialogResult closes the modal form with OK.
        DialogResult = DialogResult.OK
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ObjectToGUI()
    End Sub

    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' ALT + F4 => Cancel Buttonをクリック
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 is routed through btnCancel so the dialog result is Cancel.
            btnCancel.PerformClick()
        End If
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Opens the help tied to hlpMailAddInfo, the same help control passed to SetFormStyle in
        ' myInit.
        CFormUtility.DoShowHelp(Me, hlpMailAddInfo)
    End Sub
End Class
End Namespace
