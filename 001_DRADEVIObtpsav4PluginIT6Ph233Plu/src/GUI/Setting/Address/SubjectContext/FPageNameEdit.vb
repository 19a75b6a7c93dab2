' Dialog that lets the user rename one entry of a program page-name list. The caller sets
' EditPageName, EditIndex and PageLenge before showing it. On load, the entry's Name and the
' PageLenge text are copied into the controls. OK writes the text box back into that same entry,
' validates the entry through CSubjectContent.Validator, and closes with DialogResult.OK only if
' the check passes. Cancel or Alt+F4 closes with DialogResult.Cancel, and the caller reads the
' edited list back through EditPageName.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Pageobjects.ScheduleBasic
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.Setting.Address.SubjectContext
Public Class FPageNameEdit

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV751.CDevice
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' The list read by ObjectToGUI and written by GUIToObject; after OK the caller reads it back
    ''' through EditPageName.
    ''' </summary>
    Private myEditPageName As DataObjectV751.Device.Address.Parameter.CProgramPageNameList
    Private myOriginalPageName As DataObjectV751.Device.Address.Parameter.CProgramPageNameList
    ''' <summary>
    ''' Position in myEditPageName of the one entry this dialog shows and edits; it must be a valid
    ''' index into the list before the form loads.
    ''' </summary>
    Private myEditIndex As Integer
    ''' <summary>
    ''' Text shown as it stands in lblNumber; it starts empty, so the label is blank if the caller
    ''' never sets PageLenge.
    ''' </summary>
    Private myPageLenge As String = ""

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, _
                ByVal _DefineItem As CDefineItem)

        ' Hinzufügungen, um den Designer zu unterstützen
        InitializeComponent()

        ' Initialisierung vornehmen
        myInit(_ParameterInfo, _DeviceInfo, _DefineItem)
    End Sub

    Public Property EditPageName() As DataObjectV751.Device.Address.Parameter.CProgramPageNameList
        Set(ByVal Value As DataObjectV751.Device.Address.Parameter.CProgramPageNameList)
            myEditPageName = Value
        End Set
        Get
            Return myEditPageName
        End Get
    End Property

    Public WriteOnly Property OriginalPageName() As DataObjectV751.Device.Address.Parameter.CProgramPageNameList
        Set(ByVal Value As DataObjectV751.Device.Address.Parameter.CProgramPageNameList)
            myOriginalPageName = Value
        End Set
    End Property
    Public WriteOnly Property EditIndex() As Integer
        Set(ByVal Value As Integer)
            myEditIndex = Value
        End Set
    End Property

    Public WriteOnly Property PageLenge() As String
        Set(ByVal Value As String)
            myPageLenge = Value
        End Set
    End Property

    ''' <summary>
    ''' Runs from the constructor after InitializeComponent, so the buttons, text box and help
    ''' controls passed to SetFormStyle and InitControl already exist.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As DataObjectV751.CDevice, _
                       ByVal _DefineItem As CDefineItem)

        ' メンバー変数に値を保持
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        ' MessageBoxに表示するタイトルセット
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        ' フォームスタイルの設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ttlPageNameInfo, hlpPageNameInfo, myParameterInfo.HelpFolderPath, True, False, True)
        'コントロール初期化
        InitControl(_DefineItem)
    End Sub

    Private Sub InitControl(ByVal _DefineItem As CDefineItem)
        ' The page-name box gets the AlphabetAndNumeric control type and is tied to its title
        ' label and tooltip; no required-mark label is passed, unlike the subject dialog.
        txtPageName.InitControl(_DefineItem, PsaInputText.ControlType.AlphabetAndNumeric, lblTitle_Acs, Nothing, ttlPageNameInfo)
    End Sub

    ''' <summary>
    ''' Reads the entry at myEditIndex, so the list and the index must both be set before this runs
    ''' on load.
    ''' </summary>
    Private Sub ObjectToGUI()
        lblNumber.Text = myPageLenge
        ' ページ名
        txtPageName.Text = myEditPageName.Item(myEditIndex).Name
    End Sub

    ''' <summary>
    ''' オブジェクトにGUIの内容を設定します
    ''' </summary>
    ''' <param name="objPageNameList">オブジェクト</param>
    Private Sub GUIToObject(ByRef objPageNameList As DataObjectV751.Device.Address.Parameter.CProgramPageNameList)
        ' ページ名
        objPageNameList.Item(myEditIndex).Name = txtPageName.Text
    End Sub

    ''' <summary>
    ''' The text is committed into the entry before validation, so after a failed check the entry
    ''' already holds the rejected name while the dialog stays open; strMessage receives the
    ''' validator's error text.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strMessage As String = ""

        ' オブジェクトに値をセット
        GUIToObject(myEditPageName)

        '------------------------------
        ' VALIDATE処理
        '------------------------------
        ' オブジェクトのValidate
        If Not CSubjectContent.Validator(myEditPageName.Item(myEditIndex), strMessage) Then
            txtPageName.Focus()

            ' メッセージボックスを表示
            myMessageBox.ShowErrorMsg(strMessage, "")

            Exit Sub
        End If

        ' Reached only when validation passes; setting DialogResult on a modal form closes it and
        ' returns OK to the caller.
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
            ' PerformClick sends Alt+F4 through btnCancel_Click, so the dialog returns Cancel.
            btnCancel.PerformClick()
        End If
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        CFormUtility.DoShowHelp(Me, hlpPageNameInfo)
    End Sub
End Class
End Namespace
