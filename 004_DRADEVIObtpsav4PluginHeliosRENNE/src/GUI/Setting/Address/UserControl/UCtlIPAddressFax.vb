' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
Public Class UCtlIPAddressFax

    Public Sub New()

        '　この宣言はデザイナーで必要です。
        InitializeComponent()

        '　InitializeComponent() 宣言の後で初期化を追加します。
        Call Me.myInit()
    End Sub

    ''' <summary>
    ''' デバイス2画面操作を実行する際の初期処理
    ''' </summary>
    Private Sub myInit()

    End Sub


    Public Sub ObjectToGUI(ByVal objIPAddressFaxMode As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPAddressFaxMode)

        Me.txtHost.Text = objIPAddressFaxMode.Host
        Me.txtPortNumber.Text = objIPAddressFaxMode.PortNo

        ' A blank or whitespace-only port is shown as 25. GUIToObject writes the box back
        ' unchanged, so saving turns a blank port into "25". Any other value keeps its spaces.
        If Me.txtPortNumber.Text.Trim() = "" Then
            Me.txtPortNumber.Text = "25"
        End If

    End Sub

    Public Sub GUIToObject(ByRef objIPAddressFaxMode As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPAddressFaxMode)

        ' Host and port are stored exactly as typed, with no trimming or checking here.
        objIPAddressFaxMode.Host = Me.txtHost.Text
        objIPAddressFaxMode.PortNo = Me.txtPortNumber.Text

    End Sub

    Public Sub InitControl( _
        ByVal objDefine As Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CIPAddressFaxMode, _
        ByRef objLabelNecessary As System.Windows.Forms.Label, _
        ByRef objToolTip As System.Windows.Forms.ToolTip)

        '　コントロールを初期化
        With objDefine
            'Address
            Me.txtHost.InitControl( _
                .Host, _
                PsaInputText.ControlType.AlphabetAndNumeric, _
                Me.lblHost_Acs, _
                objLabelNecessary, _
                objToolTip)

            'PortNumber
            Me.txtPortNumber.InitControl( _
                .PortNo, _
                PsaInputText.ControlType.PortNumber, _
                Me.lblPortNumber_Acs, _
                objLabelNecessary, _
                objToolTip)

        End With
    End Sub

End Class
End Namespace
