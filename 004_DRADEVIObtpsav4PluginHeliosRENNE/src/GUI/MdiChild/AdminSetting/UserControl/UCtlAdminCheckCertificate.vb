' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl

''' <summary>
''' 証明書検証強度設定
''' </summary>
Public Class UCtlAdminCheckCertificate
    ''' <summary>
    ''' This is raised with this control as sender, not the checkbox, whenever any of the five boxes
    ''' changes. That includes changes made by SetData and ObjectToGUI.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' This is the text of the read-only box under the group, set by the caller.
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(value As String)
            lblDetail.Text = value
        End Set
    End Property

    ''' <summary>
    ''' [画面表示ロジック]
    ''' DB値をGUI情報にする
    ''' </summary>
    ''' <param name="objVerificationStrength">[in]Class 証明書検証強度設定</param>
    Public Sub ObjectToGUI(ByVal objVerificationStrength As DataObjectV719.Device.AdminSetting.Network.CVerificationStrength)
        '有効期限
        chkExpirationDate.Checked = objVerificationStrength.IsExpirationDate
        'CN
        chkCN.Checked = objVerificationStrength.IsCN
        '鍵使用法
        chkKeyDirections.Checked = objVerificationStrength.IsKeyDirections
        'チェーン
        chkChain.Checked = objVerificationStrength.IsChain
        '失効確認
        chkLapseConfirmation.Checked = objVerificationStrength.IsLapseConfirmation

    End Sub

    ''' <summary>
    ''' [画面表示ロジック]
    ''' GUI情報をDB値にする
    ''' </summary>
    ''' <param name="objVerificationStrength">[in]Class 証明書検証強度設定</param>
    Public Sub GUIToObject(ByVal objVerificationStrength As DataObjectV719.Device.AdminSetting.Network.CVerificationStrength)
        '有効期限
        objVerificationStrength.IsExpirationDate = chkExpirationDate.Checked
        'CN
        objVerificationStrength.IsCN = chkCN.Checked
        '鍵使用法
        objVerificationStrength.IsKeyDirections = chkKeyDirections.Checked
        'チェーン
        objVerificationStrength.IsChain = chkChain.Checked
        '失効確認
        objVerificationStrength.IsLapseConfirmation = chkLapseConfirmation.Checked

    End Sub


    ''' <summary>
    ''' This supplies the message GetText returns when the panel is disabled and showing values is
    ''' not allowed.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' InitControl sets this to Yes unless told otherwise. It decides whether GetText shows values
    ''' while the control is disabled.
    ''' </summary>
    Private myDispSpread As DoDispValueOnSpread

    ''' <summary>
    ''' These are the values captured by SetData. GetData and GetValue return them instead of the
    ''' checkboxes while the control is disabled.
    ''' </summary>
    Private myInitExpirationDate As Boolean
    Private myInitCN As Boolean
    Private myInitKeyDirections As Boolean
    Private myInitChain As Boolean
    Private myInitLapseConfirmation As Boolean

    Private myExpirationDateTitle As String
    Private myCNTitle As String
    Private myKeyDirectionsTitle As String
    Private myChainTitle As String
    Private myLapseConfirmationTitle As String

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="objExpirationDate">[IN]項目。有効期限。</param>
    ''' <param name="objCN">[IN]項目。CN。</param>
    ''' <param name="objKeyDirections">[IN]項目。鍵使用法。</param>
    ''' <param name="objChain">[IN]項目。チェーン。</param>
    ''' <param name="objLapseConfirmation">[IN]項目。失効確認。</param>
    ''' <param name="objToolTip">[IN]コントロールのツールチップ表示用オブジェクト。</param>
    ''' <param name="objParameterInfo">[IN]項目情報を格納しているオブジェクト。</param>
    ''' <param name="enmDispSpread">
    ''' [IN]非活性状態の際にパラメーターの読込状態情報を画面表示用に
    '''     変換する列挙体の名称。
    ''' </param>
    ''' <remarks>初期処理。(OnLoadなどから呼ばれることを想定)
    ''' パラメーターが読み込まれていない際にKeyを表示するかの制御も行う。
    ''' </remarks>
    Public Sub InitControl(ByVal objExpirationDate As CDefineItem, ByVal objCN As CDefineItem, ByVal objKeyDirections As CDefineItem, ByVal objChain As CDefineItem, ByVal objLapseConfirmation As CDefineItem, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        ' 入力チェック用オブジェクト
        Me.myParameterInfo = objParameterInfo

        ' 表示用テキスト保持
        ' 項目
        Me.myExpirationDateTitle = CResource.GetResource("ColumnName_ExpirationDate", "", "")
        ' The titles stay Nothing until InitControl runs. Before that, GetText joins them as empty
        ' text.
        Me.myCNTitle = CResource.GetResource("ColumnName_CN", "", "")
        Me.myKeyDirectionsTitle = CResource.GetResource("ColumnName_KeyDirections", "", "")
        Me.myChainTitle = CResource.GetResource("ColumnName_Chain", "", "")
        Me.myLapseConfirmationTitle = CResource.GetResource("ColumnName_LapseConfirmation", "", "")

        Me.myDispSpread = enmDispSpread

        ' 有効期限
        CCheckBox.InitControl(chkExpirationDate, objToolTip)
        ' CN
        CCheckBox.InitControl(chkCN, objToolTip)
        '鍵使用法
        CCheckBox.InitControl(chkKeyDirections, objToolTip)
        'チェーン
        CCheckBox.InitControl(chkChain, objToolTip)
        '失効確認
        CCheckBox.InitControl(chkLapseConfirmation, objToolTip)

    End Sub

    ''' <summary>
    ''' [画面表示ロジック]
    ''' コントロール初期処理
    ''' </summary>
    ''' <param name="_ValueExpirationDate">[IN]値</param>
    ''' <param name="_ValueCN">[IN]値</param>
    ''' <param name="_ValueKeyDirections">[IN]値</param>
    ''' <param name="_ValueChain">[IN]値</param>
    ''' <param name="_ValueSLapseConfirmation">[IN]値</param>
    ''' <remarks>画面初期処理(OnLoadなどから呼ばれることを想定)</remarks>
    Public Sub SetData(ByVal _ValueExpirationDate As Boolean, ByVal _ValueCN As Boolean, ByVal _ValueKeyDirections As Boolean, ByVal _ValueChain As Boolean, _
                       ByVal _ValueSLapseConfirmation As Boolean)

        ' 初期値を保持
        ' 有効期限
        myInitExpirationDate = _ValueExpirationDate
        ' CN
        myInitCN = _ValueCN
        '鍵使用法
        myInitKeyDirections = _ValueKeyDirections
        'チェーン
        myInitChain = _ValueChain
        '失効確認
        myInitLapseConfirmation = _ValueSLapseConfirmation

        ' 初期値を設定
        chkExpirationDate.Checked = _ValueExpirationDate
        ' Setting Checked raises CheckedChanged only when the value really changes. This call can
        ' therefore raise DataChanged once for each box that changed, even during loading.
        chkCN.Checked = _ValueCN
        chkKeyDirections.Checked = _ValueKeyDirections
        chkChain.Checked = _ValueChain
        chkLapseConfirmation.Checked = _ValueSLapseConfirmation
    End Sub

    ''' <summary>
    ''' [画面表示ロジック]
    ''' 値取得処理
    ''' </summary>
    ''' <param name="_ValueExpirationDate">[OUT]格納先</param>
    ''' <param name="_ValueCN">[OUT]格納先</param>
    ''' <param name="_ValueKeyDirections">[OUT]格納先</param>
    ''' <param name="_ValueChain">[OUT]格納先</param>
    ''' <param name="_ValueSLapseConfirmation">[OUT]格納先</param>
    Public Sub GetData(ByRef _ValueExpirationDate As Boolean, ByRef _ValueCN As Boolean, ByRef _ValueKeyDirections As Boolean, ByRef _ValueChain As Boolean, _
                       ByRef _ValueSLapseConfirmation As Boolean)
        ' While the control is disabled, the checkboxes are ignored and the values stored by the
        ' last SetData call are returned. If SetData was never called, all values are False.
        If Me.Enabled = True Then
            ' 画面から値を取得
            ' 有効期限
            _ValueExpirationDate = chkExpirationDate.Checked
            ' CN
            _ValueCN = chkCN.Checked
            '鍵使用法
            _ValueKeyDirections = chkKeyDirections.Checked
            'チェーン
            _ValueChain = chkChain.Checked
            '失効確認
            _ValueSLapseConfirmation = chkLapseConfirmation.Checked

        Else
            ' 非活性の場合は、初期表示時の値を格納
            _ValueExpirationDate = myInitExpirationDate
            _ValueCN = myInitCN
            _ValueKeyDirections = myInitKeyDirections
            _ValueChain = myInitChain
            _ValueSLapseConfirmation = myInitLapseConfirmation
        End If
    End Sub

    ''' <summary>
    ''' 型を統一するため、カンマ区切りで値を繋げる
    ''' </summary>
    ''' <param name="_ValueExpirationDate">[IN]値</param>
    ''' <param name="_ValueCN">[IN]値</param>
    ''' <param name="_ValueKeyDirections">[IN]値</param>
    ''' <param name="_ValueChain">[IN]値</param>
    ''' <param name="_ValueSLapseConfirmation">[IN]値</param>
    ''' <returns>結合後の値</returns>
    Public Function CreateValueList(ByVal _ValueExpirationDate As Boolean, ByVal _ValueCN As Boolean, ByVal _ValueKeyDirections As Boolean, ByVal _ValueChain As Boolean, _
                       ByVal _ValueSLapseConfirmation As Boolean) As String

        ' 値の格納先
        Dim strValueList As String = Nothing
        ' 値を結合
        strValueList = _ValueExpirationDate.ToString + "," + _ValueCN.ToString + "," + _ValueKeyDirections.ToString + "," + _ValueChain.ToString + "," + _ValueSLapseConfirmation.ToString

        ' The order is fixed: expiration, CN, key usage, chain, revocation. Boolean.ToString gives
        ' "True" or "False" in any culture, so everything on except chain gives
        ' "True,True,True,False,True".
        Return strValueList
    End Function

    ''' <summary>
    ''' 現在値取得処理
    ''' </summary>
    ''' <returns>値</returns>
    Public Function GetValue() As String
        If Me.Enabled = True Then
            Return CreateValueList(chkExpirationDate.Checked, chkCN.Checked, chkKeyDirections.Checked, chkChain.Checked, chkLapseConfirmation.Checked)

        End If
        ' This is reached only when the control is disabled. ObjectToGUI changes the checkboxes
        ' but not the stored initial values, so a disabled panel still reports what SetData
        ' stored.
        Return CreateValueList(myInitExpirationDate, myInitCN, myInitKeyDirections, myInitChain, myInitLapseConfirmation)
    End Function

    ''' <summary>
    ''' 現在表示をテキストで取得
    ''' </summary>
    ''' <returns>表示用テキスト</returns>
    Public Function GetText() As String
        ' Or evaluates both sides, so GetDoDispValueOnSpread runs even when the control is
        ' enabled. When it is disabled but display is allowed, the text shows the checkbox state,
        ' which can differ from the stored values that GetValue returns.
        If Me.Enabled = True Or _
           GetDoDispValueOnSpread(myDispSpread) = True Then

            Dim strText As String = ""

            strText = strText & _
                      myExpirationDateTitle & "=" & GetDispMessage(chkExpirationDate.Checked) & ", "

            strText = strText & _
                      myCNTitle & "=" & GetDispMessage(chkCN.Checked) & ", "

            strText = strText & _
                      myKeyDirectionsTitle & "=" & GetDispMessage(chkKeyDirections.Checked) & ", "

            strText = strText & _
                      myChainTitle & "=" & GetDispMessage(chkChain.Checked) & ", "

            ' The last entry has no trailing separator, so the text holds five "title=on/off"
            ' items joined by ", ".
            strText = strText & _
                      myLapseConfirmationTitle & "=" & GetDispMessage(chkLapseConfirmation.Checked)


            Return strText
        Else
            ' myParameterInfo is assigned only in InitControl, so this branch needs InitControl to
            ' have run first.
            Return Me.myParameterInfo.GetNoSettingMessage()
        End If
    End Function

    ''' <summary>
    ''' テキストにON/OFF表示を設定する
    ''' </summary>
    ''' <param name="blnEnable">[IN]有効であるか否か</param>
    ''' <returns>表示テキスト</returns>
    Private Function GetDispMessage(ByVal blnEnable As Boolean) As String
        ' The resource is looked up on each call, so the on and off wording follows the resources
        ' in effect at that moment.
        If blnEnable = True Then
            Return CResource.GetResource("ManageOn", "", "")
        Else
            Return CResource.GetResource("ManageOff", "", "")
        End If
    End Function

    Private Sub chkExpirationDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExpirationDate.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkCN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCN.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkKeyDirections_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeyDirections.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkChain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChain.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub


    Private Sub chkLapseConfirmation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLapseConfirmation.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

End Class
End Namespace
