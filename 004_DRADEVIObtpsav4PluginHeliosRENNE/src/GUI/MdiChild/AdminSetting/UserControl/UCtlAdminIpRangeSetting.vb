' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' Edits a from/till text pair and reports edits to either box through DataChanged.
''' </summary>
Public Class UCtlAdminIpRangeSetting

    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#Region "変数"
    Private myParameterInfo As CParameterInfo
    Private myDispSpread As CConst.DoDispValueOnSpread
#End Region

    '****************************************************************************************************
    'OverView   :Initialize
    'DateTime   :2007/06/28 
    '****************************************************************************************************
    Private Sub myInit()

    End Sub

#Region "振る舞い"
    ''' <summary>
    ''' タイトル文字列の設定および取得を行う
    ''' </summary>
    Public Property TitleFrom() As String
        Get
            Return lblTitleFrom_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblTitleFrom_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' タイトル文字列の設定および取得を行う
    ''' </summary>
    Public Property TitleTill() As String
        Get
            Return lblTitleTill_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblTitleTill_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' 説明文字列の設定および取得を行う
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property
#End Region

#Region "メソッド"
    ''' <summary>
    ''' データ設定を手動で行う場合はこの関数でセットする
    ''' </summary>
    Public Sub SetData(ByVal _From As String, ByVal _Till As String)

        ' Each assignment that changes a box's text raises DataChanged, so filling data also fires
        ' it, up to twice.
        txtDataFrom.Text = _From
        txtDataTill.Text = _Till

    End Sub

    ''' <summary>
    ''' コントロール内容を _From, _Till に保存する
    ''' </summary>
    ''' <remarks>引数に戻り値を設定すること</remarks>
    Public Sub GetData(ByRef _From As String, ByRef _Till As String)

        _From = txtDataFrom.Text
        _Till = txtDataTill.Text

    End Sub

    ''' <summary>
    ''' コントロール内容のテキストを取得する
    ''' </summary>
    ''' <returns>テキスト</returns>
    Public Function GetText() As String
        Dim str As String
        ' A disabled control still shows its values when the spread option says so. Otherwise it
        ' shows the no-setting message, which needs InitControl to have set myParameterInfo.
        If Me.Enabled OrElse CConst.GetDoDispValueOnSpread(myDispSpread) Then
            str = txtDataFrom.Text + " - " + txtDataTill.Text
        Else
            str = myParameterInfo.GetNoSettingMessage()
        End If
        Return str
    End Function

    ''' <summary>
    ''' コントロール内容の用チェック用テキストを取得する
    ''' </summary>
    ''' <returns>テキスト</returns>
    Public Function GetValue() As String
        ' Unlike GetText, this ignores Enabled and always uses the current box contents.
        Return CreateValueList(txtDataFrom.Text, txtDataTill.Text)
    End Function

    ''' <summary>
    ''' 用チェック用テキストを作成する
    ''' </summary>
    ''' <param name="_From">開始値</param>
    ''' <param name="_Till">終了値</param>
    ''' <returns>テキスト</returns>
    Public Function CreateValueList(ByVal _From As String, ByVal _Till As String) As String
        Return _From & "," & _Till
    End Function

    ''' <summary>
    ''' 設定項目初期化
    ''' </summary>
    ''' <param name="objFromDefineItem">DefineItem情報</param>
    ''' <param name="objTillDefineItem">DefineItem情報</param>
    ''' <param name="objTextBoxType">テキストボックスタイプ</param>
    ''' <param name="objToolTip">ToolTipオブジェクト</param>
    Public Sub InitControl(ByVal objFromDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal objTillDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal objTextBoxType As UserComponent.PsaInputText.ControlType, ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

        Dim lblTitleA As System.Windows.Forms.Label = Nothing
        Dim lblTitleB As System.Windows.Forms.Label = Nothing
        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread
        ' Either item may be Nothing. That box is then left without its own setup.
        If objFromDefineItem Is Nothing = False Then
            txtDataFrom.InitControl(objFromDefineItem, objTextBoxType, lblTitleFrom_Acs, lblTitleA, objToolTip)
        End If
        If objTillDefineItem Is Nothing = False Then
            txtDataTill.InitControl(objTillDefineItem, objTextBoxType, lblTitleTill_Acs, lblTitleB, objToolTip)
        End If
    End Sub
#End Region


    Private Sub txtDataFrom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDataFrom.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtDataTill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDataTill.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 設定クリアボタン押下処理
    ''' </summary>
    Private Sub btnClearSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSetting_Acs.Click
        ' The designer keeps this button hidden. When it is clicked, each box whose text changes
        ' raises DataChanged.
        txtDataFrom.Text = "0.0.0.0"
        txtDataTill.Text = "0.0.0.0"
    End Sub
End Class
End Namespace
