' Dialog that lets the user edit the destination model of a group abbreviation held in
' EditGroupAbbr. The constructor stores the parameter and device info, styles the form and sets up
' the send-group and target-model child controls. On Load, the object's Model is copied into the
' target-model control, and its mono and colour options are enabled only when the device supports
' IP address fax or SIP fax. OK copies the control state back through GUIToObject and closes with
' DialogResult.OK. Cancel and Alt+F4 close without that copy.
Imports System.Windows.Forms

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common ' Device Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Setting.Address.Group
    Partial Public Class FSelectMode
        Inherits Form

#Region "Class Variable"
        ''' <summary>
        ''' Parameter and device info set once in myInit; the fax-support checks read both of them.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As CDevice

        Private myMessageBox As CMessageBox
#End Region

#Region "Constructor"
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。

            myInit(_ParameterInfo, _DeviceInfo)
        End Sub
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
            myParameterInfo = _ParameterInfo
            myDeviceInfo = _DeviceInfo
            ' The message box is built after myParameterInfo is assigned because it takes its
            ' title from it.
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            ' フォームコントロール
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, _
            btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

            ' Runs from the constructor, so both child controls are set up before Load fills them
            ' with values.
            InitControl()
        End Sub
#End Region

#Region "Properties"
        ''' <summary>
        ''' Must be assigned by the caller before the form loads, because ObjectToGUI reads its
        ''' Model with no null check.
        ''' </summary>
        Private myEditGroupAbbr As CGroupAbbr
        ''' <summary>
        ''' 編集された情報
        ''' </summary>
        Public Property EditGroupAbbr() As CGroupAbbr
            Get
                Return (myEditGroupAbbr)
            End Get
            Set(ByVal value As CGroupAbbr)
                myEditGroupAbbr = value
            End Set
        End Property

#End Region

#Region "データ転送"
        ''' <summary>
        ''' オブジェクト－＞GUI
        ''' </summary>
        Private Sub ObjectToGUI()

            'ダイアログのイベントコード
            AddHandler ctlSendGroup.SendGroupChanged, AddressOf SendGroupChanged

            '宛先系統
            ctlTargetModel.ObjectToGUI(myEditGroupAbbr.Model)
            'FAXがサポートされている場合
            If myParameterInfo.IsSupportIPAddressFax(myDeviceInfo) _
            Or myParameterInfo.IsSupportSipFax(myDeviceInfo) Then
                'すべて可能に
                ctlTargetModel.MonoEnabled = True
                ctlTargetModel.ColorEnabled = True
            Else
                'すべて不可能に
                ctlTargetModel.MonoEnabled = False
                ctlTargetModel.ColorEnabled = False
            End If

        End Sub

        ''' <summary>
        ''' GUI－＞オブジェクト
        ''' </summary>
        Private Sub GUIToObject(ByRef objEditGroupAbbr As CGroupAbbr)

            '宛先系統
            ctlTargetModel.GUIToObject(objEditGroupAbbr.Model)

        End Sub

#End Region

#Region "コントロール初期化（コンボボックスのアイテム追加)"
        ''' <summary>
        ''' Both child controls share the form's single ToolTip1.
        ''' </summary>
        Private Sub InitControl()

            '送信グループ
            ctlSendGroup.InitControl(ToolTip1)

            '宛先系統
            ctlTargetModel.InitControl(ToolTip1)

        End Sub

#End Region

#Region "フォームLoad"
        Private Sub FSelectMode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

            ' Attaches the SendGroupChanged handler and loads the object into the controls;
            ' ObjectToGUI runs on each Load.
            ObjectToGUI()

        End Sub

#End Region

#Region "フォームアクション"
        Private Sub FSelectMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
            ' Alt+F4 goes through the Cancel button, so it takes the same path as clicking Cancel.
            If e.Alt AndAlso (e.KeyCode = Keys.F4) Then
                btnCancel.PerformClick()
            End If
        End Sub

#End Region

#Region "ボタンクリック"
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

            ' Only this path calls GUIToObject; Cancel skips it, so the caller should read
            ' EditGroupAbbr only after an OK result.
            GUIToObject(myEditGroupAbbr)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub
#End Region

#Region "送信グループイベント"
        ''' <summary>
        ''' IPAddressFaxの場合、宛先系統を制限する
        ''' </summary>
        Private Sub SendGroupChanged(ByVal sendGroupType As CEnumDefine.SendGroupType)

            'FAXがサポートされている場合
            If myParameterInfo.IsSupportIPAddressFax(myDeviceInfo) _
            Or myParameterInfo.IsSupportSipFax(myDeviceInfo) Then

                'すべて可能に
                ctlTargetModel.MonoEnabled = True
                ' Repeats the device check from ObjectToGUI, so a send-group change sets mono and
                ' colour the same way whichever group type is passed.
                ctlTargetModel.ColorEnabled = True
            Else
                'すべて不可能に
                ctlTargetModel.MonoEnabled = False
                ctlTargetModel.ColorEnabled = False
            End If

        End Sub
#End Region

#Region "ヘルプ"
        Private Sub lnkHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkHelp.Click
            'フォームヘルプ
            Try
                ' Any exception from showing help is caught and ignored, so the dialog stays
                ' usable.
                CFormUtility.DoShowHelp(Me, HelpProvider1)
            Catch
            End Try
        End Sub
#End Region

    End Class
End Namespace
