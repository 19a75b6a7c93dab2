' Runs a modal dialog that edits the target model of a group abbreviation record (CGroupAbbr) for
' one device. The caller builds it with the parameter info and device, then assigns EditGroupAbbr
' before showing it. On Load, the model is copied into ctlTargetModel. The mono and color choices
' are enabled only when the device supports IP-address fax or SIP fax. OK writes the control state
' back into the same object and returns OK, while Cancel and Alt+F4 return Cancel without writing
' anything.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library.CFormUtility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library.ListToText
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.SharedItems

Namespace GUI.Setting.Address.Group

Public Class FSelectMode

#Region "変数宣言"

    ''' <summary>グループ短縮設定パラメータ</summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>選択された機器情報</summary>
    Private myDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice

    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' Must be set through EditGroupAbbr before the form loads, because ObjectToGUI reads its
    ''' Model. OK edits this same object in place.
    ''' </summary>
    Private myEditGroupAbbr As CGroupAbbr

#End Region


#Region "コンストラクタ"

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                        ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call Me.myInit(_ParameterInfo, _DeviceInfo)
    End Sub

#End Region


#Region "初期設定"

    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                                ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice)
        Me.myParameterInfo = _ParameterInfo
        Me.myDeviceInfo = _DeviceInfo

        ' The box is titled with the parameter info's MessageBoxTitle.
        Me.myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        '保存タイトルテキストセット
        Call SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_400_240, _
                                    Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, _
                                    Me.myParameterInfo.HelpFolderPath, True, False, True)

        ' Runs after SetFormStyle so that both user controls get the form's ToolTip1.
        Call Me.InitControl()
    End Sub

#End Region


#Region "プロパティ定義"

    Public Property EditGroupAbbr() As CGroupAbbr
        Get
            Return Me.myEditGroupAbbr
        End Get
        Set(ByVal Value As CGroupAbbr)
            Me.myEditGroupAbbr = Value
        End Set
    End Property

#End Region


#Region "メソッド　DataObjectV751 to GUI"
    Private Sub ObjectToGUI()

        'イベント登録
        AddHandler Me.ctlSendGroup.SendGroupChanged, AddressOf SendGroupChanged

        ' Loads the record's current model into the control before the enable rule below overrides
        ' which options can be chosen.
        Me.ctlTargetModel.ObjectToGUI(Me.myEditGroupAbbr.Model)

        ' Both support checks are evaluated. When either is True, mono and color are both enabled;
        ' otherwise both are disabled.
        If myParameterInfo.IsSupportIPAddressFax(myDeviceInfo) = True _
            Or myParameterInfo.IsSupportSipFax(myDeviceInfo) = True Then
            ctlTargetModel.MonoEnabled = True
            ctlTargetModel.ColorEnabled = True
        Else
            ctlTargetModel.MonoEnabled = False
            ctlTargetModel.ColorEnabled = False
        End If


    End Sub
#End Region


#Region "メソッド　GUI to DataObjectV751"
    Private Sub GUIToObject(ByRef objEditGroupAbbr As CGroupAbbr)

        ' Writes the control state into the Model of the passed object, so the caller's record is
        ' changed directly.
        Me.ctlTargetModel.GUIToObject(objEditGroupAbbr.Model)

    End Sub
#End Region


#Region "コントロールの初期化処理"
    Private Sub InitControl()

        Me.ctlSendGroup.InitControl(Me.ToolTip1)
        Me.ctlTargetModel.InitControl(Me.ToolTip1)

    End Sub
#End Region


#Region "Formイベント"

    Private Sub FSelectMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ObjectToGUI()
    End Sub

    Private Sub FSelectMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Alt+F4 goes through the Cancel button, so closing this way also yields
        ' DialogResult.Cancel.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            Me.btnCancel.PerformClick()
        End If
    End Sub

#End Region


#Region "ボタン　クリック処理"

    ''' <summary>OKボタンダウン</summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The write-back happens only on OK; Cancel leaves the caller's record as it was.
        Call GUIToObject(Me.myEditGroupAbbr)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>取消ボタンダウン</summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

#End Region


#Region "ユーザーコントロールイベント"

    ''' <summary>
    ''' The sendGroupType argument is not read. Each send-group change reapplies the same
    ''' device-based enable rule as ObjectToGUI.
    ''' </summary>
    Private Sub SendGroupChanged(ByVal sendGroupType As SendGroupType)
        If myParameterInfo.IsSupportIPAddressFax(myDeviceInfo) = True _
           Or myParameterInfo.IsSupportSipFax(myDeviceInfo) = True Then
            ctlTargetModel.MonoEnabled = True
            ctlTargetModel.ColorEnabled = True
        Else
            ctlTargetModel.MonoEnabled = False
            ctlTargetModel.ColorEnabled = False
        End If


    End Sub

#End Region


#Region "HELPボタン　クリック処理"

    Private Sub lnkHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any exception from showing help is swallowed, so a help failure leaves the dialog open
        ' and usable.
        Try
            Call DoShowHelp(Me, Me.HelpProvider1)
        Catch exp As Exception
        End Try
    End Sub

#End Region


End Class
End Namespace
