' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent

Namespace GUI.Setting.Address.SubjectContext
''' <summary>
''' Modal dialog that edits the Content text of one entry in an CScan's ContentSettingList; the
''' caller hands over the scan through EditScan and the row through EditIndex, and reads the edited
''' scan back from EditScan after an OK result.
''' </summary>
Public Class FContentEdit
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' InitializeComponent must run before myInit, because myInit passes btnOK, btnCancel, the help
    ''' controls and txtMail to the form setup.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加してください
        myInit(_ParameterInfo, _DeviceInfo, _DefineItem)
    End Sub

#End Region

    '追加領域始まり ==============================================================================

    Private myParameterInfo As CParameterInfo
    'デバイス情報
    Private myDeviceInfo As CDevice
    'MessageBox
    Private myMessageBox As Library.CMessageBox

    ''' <summary>
    ''' Edited in place: GUIToObject writes into this same object, so the caller's list changes even
    ''' when validation later fails.
    ''' </summary>
    Private myEditScan As CScan
    Private myOriginalScan As CScan
    Private myEditIndex As Integer

    ''' <summary>[プロパティ]変更後値保持</summary>
    Public Property EditScan() As CScan
        Get
            Return myEditScan
        End Get
        Set(ByVal Value As CScan)
            myEditScan = Value
        End Set
    End Property

    ''' <summary>[プロパティ(書込み専用)]変更前値保持</summary>
    Public WriteOnly Property OriginalScan() As CScan
        Set(ByVal Value As CScan)
            myOriginalScan = Value
        End Set
    End Property

    ''' <summary>[プロパティ(書込み専用)]編集行Index</summary>
    Public WriteOnly Property EditIndex() As Integer
        Set(ByVal Value As Integer)
            myEditIndex = Value
        End Set
    End Property

    ''' <summary>[初期処理関数]</summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)

        myParameterInfo = _ParameterInfo
        'デバイス情報
        myDeviceInfo = _DeviceInfo
        'MessageBox
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ttlMailAddInfo, _
                                                                                hlpMailAddInfo, myParameterInfo.HelpFolderPath, True, False, True)
        txtMail.ReadOnly = False

    End Sub

    ''' <summary>[オブジェクトGUIヘルパー関数]</summary>
    Private Sub ObjectToGUI()

        Dim myContent As String = ""

        ' ContentNo is shown at least two characters wide, so "7" becomes "07" while "12" stays
        ' "12".
        lblNumber.Text = myEditScan.ContentSettingList(myEditIndex).ContentNo.PadLeft(2, "0"c)

        myContent = myEditScan.ContentSettingList(myEditIndex).Content

        txtMail.Text = myContent

    End Sub

    ''' <summary>[オブジェクトGUIヘルパー関数]</summary>
    Private Sub GUIToObject(ByRef objScan As CScan)

        ' Only Content at myEditIndex is replaced; ContentNo and the other entries are left as
        ' they were.
        objScan.ContentSettingList(myEditIndex).Content = txtMail.Text

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim myError As String = ""
        '入力チェック
        If txtMail.Text.Trim = "" Then
            myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
            txtMail.Focus()
            Exit Sub
        End If

        '編集結果取得
        GUIToObject(myEditScan)
        ' The new text is written first, so Validator checks the whole scan including this change;
        ' on failure the dialog stays open with the text already stored in myEditScan.
        If Not Utility.CSubjectContent.Validator(myEditScan, myError) Then
            txtMail.Focus()
            myMessageBox.ShowErrorMsg(myError, "")
            Exit Sub
        End If

        ' Setting DialogResult on a modal form closes it, so the dialog returns OK only after both
        ' checks pass.
        DialogResult = DialogResult.OK

    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Load fills the controls from EditScan and EditIndex, so both must be set before the form is
    ''' shown or the list lookup fails.
    ''' </summary>
    Private Sub FSingleEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ObjectToGUI()
        txtMail.Select()
    End Sub

    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 goes through the Cancel button, so closing this way gives the same Cancel result.
        If e.Alt And e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        Library.CFormUtility.DoShowHelp(Me, hlpMailAddInfo)
    End Sub

    '追加領域終わり  ==============================================================================
End Class
End Namespace
