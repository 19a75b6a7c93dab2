' A modal dialog for renaming one entry of a page-name list. The caller sets EditPageName,
' EditIndex and PageLenge before the form is shown, because the Load handler reads all three to
' fill the controls. When OK is pressed, the typed name goes straight into the caller's list
' object at EditIndex and that single entry is then validated. A failed check keeps the dialog
' open, and a passing check closes it with DialogResult.OK. Cancel, and Alt+F4 routed through the
' cancel button, close it with DialogResult.Cancel.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Setting.Address.SubjectContext
    Public Class FPageNameEdit

#Region "メンバー変数"

        ''' <summary>
        ''' Provides the message-box title and the help folder path used during setup.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As DataObjectV719.CDevice
        Private myMessageBox As CMessageBox

        ''' <summary>
        ''' The dialog edits this list in place, so the caller sees the new name on the same object
        ''' it passed in, with or without reading EditPageName back.
        ''' </summary>
        Private myEditPageName As DataObjectV719.Device.Address.Parameter.CProgramPageNameList
        Private myOriginalPageName As DataObjectV719.Device.Address.Parameter.CProgramPageNameList

        ''' <summary>
        ''' Position of the entry being edited. It must be a valid index into myEditPageName before
        ''' Load runs, because ObjectToGUI indexes the list with it.
        ''' </summary>
        Private myEditIndex As Integer
        ''' <summary>
        ''' Shown unchanged in lblNumber. It stays empty if the caller never sets PageLenge.
        ''' </summary>
        Private myPageLenge As String = ""

#End Region

        ''' <summary>
        ''' InitializeComponent must come first, because myInit hands the controls to SetFormStyle
        ''' and InitControl.
        ''' </summary>
        Public Sub New(
                       ByVal _ParameterInfo As CParameterInfo,
                       ByVal _DeviceInfo As DataObjectV719.CDevice,
                       ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)

            InitializeComponent()
            myInit(_ParameterInfo, _DeviceInfo, _DefineItem)

        End Sub

#Region "プロパティ"

        Public Property EditPageName() As DataObjectV719.Device.Address.Parameter.CProgramPageNameList
            Get
                Return myEditPageName
            End Get
            Set(Value As DataObjectV719.Device.Address.Parameter.CProgramPageNameList)
                myEditPageName = Value
            End Set
        End Property

        Public WriteOnly Property OriginalPageName() As DataObjectV719.Device.Address.Parameter.CProgramPageNameList
            Set(ByVal Value As DataObjectV719.Device.Address.Parameter.CProgramPageNameList)
                myOriginalPageName = Value
            End Set
        End Property

        ''' <summary>
        ''' Write-only: the index is only read internally by ObjectToGUI, GUIToObject and the OK
        ''' handler.
        ''' </summary>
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

#End Region

#Region "初期処理"

        Private Sub myInit(
                           ByVal _ParameterInfo As CParameterInfo,
                           ByVal _DeviceInfo As DataObjectV719.CDevice,
                           ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)

            Me.myParameterInfo = _ParameterInfo
            Me.myDeviceInfo = _DeviceInfo
            ' Created here so the OK handler can report validation errors under the shared title.
            Me.myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            CFormUtility.SetFormStyle(Me,
                                      CFormUtility.FormSizeType.Size_400_240,
                                      Me.btnOK,
                                      Me.btnCancel,
                                      Nothing,
                                      ttlPageNameInfo,
                                      hlpPageNameInfo,
                                      myParameterInfo.HelpFolderPath,
                                      True,
                                      False,
                                      True)

            Call InitControl(_DefineItem)

        End Sub

        Private Sub InitControl(ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)
            ' Limits the name box to letters and digits and ties it to its title label and info
            ' text.
            Me.txtPageName.InitControl(_DefineItem,
                                       PsaInputText.ControlType.AlphabetAndNumeric,
                                       lblTitle_Acs, Nothing, ttlPageNameInfo)
        End Sub

#End Region

#Region "オブジェクトに値設定"

        ''' <summary>
        ''' Runs from the Load handler, which is why every edit property has to be set before the
        ''' dialog is shown.
        ''' </summary>
        Private Sub ObjectToGUI()
            Me.lblNumber.Text = myPageLenge
            Me.txtPageName.Text() = myEditPageName(myEditIndex).Name
        End Sub

        Private Sub GUIToObject(ByRef objPageNameList As DataObjectV719.Device.Address.Parameter.CProgramPageNameList)
            ' Changes only the element's Name. The list reference passed in is never replaced.
            objPageNameList(myEditIndex).Name = Me.txtPageName.Text()
        End Sub

#End Region

#Region "入力チェック(OKボタンクリック処理)"

        Private Sub btnOK_Click(sender As Object, e As EventArgs)

            Dim strOutput As String = ""
            ' The name is written before it is validated, so a rejected name stays in the list
            ' while the dialog remains open for correction.
            GUIToObject(myEditPageName)

            ' Only the edited entry is checked, not the whole list. On failure the text in
            ' strOutput becomes the error message.
            If CSubjectContent.Validator(myEditPageName(myEditIndex), strOutput) = False Then
                Me.txtPageName.Focus()
                myMessageBox.ShowErrorMsg(strOutput, "")
                Exit Sub
            End If

            ' Setting DialogResult on a modal form closes it and returns OK to the caller.
            Me.DialogResult = DialogResult.OK

        End Sub

#End Region

#Region "キャンセル"

        Private Sub btnCancel_Click(sender As Object, e As EventArgs)
            Me.DialogResult = DialogResult.Cancel
        End Sub

        Private Sub FSingleEdit_Load(sender As Object, e As EventArgs)
            Call ObjectToGUI()
        End Sub

        Private Sub FSingleEdit_KeyDown(sender As Object, e As KeyEventArgs)
            'ALT(クイックヘルプ)+F4(閉じる)
            If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
                ' Going through the cancel button makes Alt+F4 give the same Cancel result as
                ' clicking Cancel.
                Me.btnCancel.PerformClick()
            End If
        End Sub

#End Region

#Region "リンク押下時のイベント"

        Private Sub lnkHelp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
            CFormUtility.DoShowHelp(Me, hlpPageNameInfo)
        End Sub

#End Region

    End Class
End Namespace
