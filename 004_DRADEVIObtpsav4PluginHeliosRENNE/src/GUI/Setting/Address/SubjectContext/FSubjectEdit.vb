' A modal dialog for editing the title of one subject entry inside a scan setting. The caller sets
' EditScan and EditIndex before showing the form, and the Load handler uses them to show the
' subject number and current title. On OK, a blank title is rejected before anything is written.
' Otherwise the title goes into the caller's scan object and the whole scan is validated. The
' dialog closes with OK only when both checks pass, and Cancel or Alt+F4 close it with Cancel.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Setting.Address.SubjectContext
    Public Class FSubjectEdit

#Region "メンバー変数"

        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As DataObjectV719.CDevice
        Private myMessageBox As CMessageBox

        ''' <summary>
        ''' The scan setting being edited in place. GUIToObject writes the new title into this same
        ''' object, which belongs to the caller.
        ''' </summary>
        Private myEditScan As DataObjectV719.Device.AdminSetting.Permanent.CScan
        Private myOriginalScan As DataObjectV719.Device.AdminSetting.Permanent.CScan

        ''' <summary>
        ''' Index into myEditScan.SubjectSettingList. It must be in range before Load, or
        ''' ObjectToGUI fails when it indexes the list.
        ''' </summary>
        Private myEditIndex As Integer

#End Region

        Public Sub New(
                       ByVal _ParameterInfo As CParameterInfo,
                       ByVal _DeviceInfo As DataObjectV719.CDevice,
                       ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)

            InitializeComponent()
            ' myInit runs after InitializeComponent because it styles the form and configures the
            ' created controls.
            myInit(_ParameterInfo, _DeviceInfo, _DefineItem)

        End Sub

#Region "プロパティ"

        Public Property EditScan() As DataObjectV719.Device.AdminSetting.Permanent.CScan
            Get
                Return myEditScan
            End Get
            Set(Value As DataObjectV719.Device.AdminSetting.Permanent.CScan)
                myEditScan = Value
            End Set
        End Property

        Public WriteOnly Property OriginalScan() As DataObjectV719.Device.AdminSetting.Permanent.CScan
            Set(ByVal Value As DataObjectV719.Device.AdminSetting.Permanent.CScan)
                myOriginalScan = Value
            End Set
        End Property

        ''' <summary>
        ''' Set by the caller before the dialog is shown. It is read by ObjectToGUI, GUIToObject
        ''' and, through them, the OK handler.
        ''' </summary>
        Public WriteOnly Property EditIndex() As Integer
            Set(ByVal Value As Integer)
                myEditIndex = Value
            End Set
        End Property
#End Region

#Region "初期処理"

        Private Sub myInit(
                           ByVal _ParameterInfo As CParameterInfo,
                           ByVal _DeviceInfo As DataObjectV719.CDevice,
                           ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)


            Me.myParameterInfo = _ParameterInfo
            Me.myDeviceInfo = _DeviceInfo
            ' Used by the OK handler for both the empty-input error and the validator's error.
            Me.myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            CFormUtility.SetFormStyle(Me,
                                      CFormUtility.FormSizeType.Size_400_240,
                                      Me.btnOK,
                                      Me.btnCancel,
                                      Nothing,
                                      ttlMailAddInfo,
                                      hlpMailAddInfo,
                                      myParameterInfo.HelpFolderPath,
                                      True,
                                      False,
                                      True)

            Call InitControl(_DefineItem)

        End Sub

        Private Sub InitControl(ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)
            ' Accepts any character type and passes lblNecessary, unlike the page-name dialog,
            ' which passes none.
            Me.txtMailInfo.InitControl(_DefineItem,
                                       PsaInputText.ControlType.All,
                                       lblTitle_Acs, lblNecessary, ttlMailAddInfo)
            ' Inserts "*" in front of the label's last character, so "Title:" becomes "Title*:".
            ' The label must hold at least one character, or Insert receives -1 and throws.
            Me.lblTitle_Acs.Text = Me.lblTitle_Acs.Text.Insert(Me.lblTitle_Acs.Text.Length - 1, "*")
        End Sub

#End Region

#Region "オブジェクトに値設定"

        Private Sub ObjectToGUI()

            ' Pads the subject number to at least two digits with leading zeros: "3" shows as
            ' "03", while "12" and "123" are left as they are.
            Me.lblNumber.Text = myEditScan.SubjectSettingList(myEditIndex).SubjectNo.PadLeft(2, CChar("0"))
            Me.txtMailInfo.Text() = myEditScan.SubjectSettingList(myEditIndex).SubjectTitle

        End Sub

        Private Sub GUIToObject(ByRef objScan As DataObjectV719.Device.AdminSetting.Permanent.CScan)
            ' Replaces only the SubjectTitle of the indexed entry and leaves the other subjects in
            ' the list untouched.
            objScan.SubjectSettingList(myEditIndex).SubjectTitle = Me.txtMailInfo.Text()
        End Sub

#End Region

#Region "入力チェック(OKボタンクリック処理)"

        Private Sub btnOK_Click(sender As Object, e As EventArgs)

            Dim strOutput As String = ""

            ' Runs before GUIToObject, so a blank or whitespace-only title is refused without
            ' changing the scan object.
            If Me.txtMailInfo.Text.Trim = "" Then
                myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
                Me.txtMailInfo.Focus()
                Exit Sub
            End If

            GUIToObject(myEditScan)

            ' Validates the whole scan, not just the edited subject. A rejected title has already
            ' been written into myEditScan when the error is shown.
            If CSubjectContent.Validator(myEditScan, strOutput) = False Then
                Me.txtMailInfo.Focus()
                myMessageBox.ShowErrorMsg(strOutput, "")
                Exit Sub
            End If

            ' Closes the modal dialog and returns OK, which tells the caller the title in EditScan
            ' passed validation.
            Me.DialogResult = DialogResult.OK

        End Sub

#End Region

#Region "キャンセル"

        Private Sub btnCancel_Click(sender As Object, e As EventArgs)
            Me.DialogResult = DialogResult.Cancel
        End Sub

        Private Sub FSingleEdit_Load(sender As Object, e As EventArgs)
            ' Fills the number label and text box from the caller's scan when the form loads.
            Call ObjectToGUI()
        End Sub

        Private Sub FSingleEdit_KeyDown(sender As Object, e As KeyEventArgs)
            'ALT(クイックヘルプ)+F4(閉じる)
            If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
                ' Closes through the cancel button so Alt+F4 returns Cancel instead of an unset
                ' result.
                Me.btnCancel.PerformClick()
            End If
        End Sub

#End Region

#Region "リンク押下時のイベント"

        Private Sub lnkHelp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
            ' Opens the help tied to hlpMailAddInfo, the same help control registered in
            ' SetFormStyle.
            CFormUtility.DoShowHelp(Me, hlpMailAddInfo)
        End Sub

#End Region

    End Class
End Namespace
