' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.WindowsForm
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' This panel edits four verification flags. It keeps the values from SetData so that a disabled
''' panel reports them unchanged.
''' </summary>
Public Class UCtAdminlIpsecVerificationStrength

#Region "==========ポイント変更イベント=========="

    ''' <summary>
    ''' データが変更されたときに発生するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

#End Region

#Region "==========プロパティ=========="

    ''' <summary>
    ''' ヘルプテキストを設定する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get

        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

#End Region

#Region "==========メソッド(Object→コントロール)=========="

    ''' <summary>
    '''証明書検証強度設定(I/F)の内容をコントロールに表示する
    ''' </summary>
    ''' <param name="objVerificationStrength">証明書検証強度設定(I/F)</param>
    ''' <remarks></remarks>
    Public Sub ObjectToGUI(ByVal objVerificationStrength As DataObjectV719.Device.AdminSetting.Network.CVerificationStrength)
        ' Unlike SetData, this does not update the stored initial values. GetData and GetValue
        ' while disabled still report what SetData last set.
        Me.chkExpirationDate.Checked = objVerificationStrength.IsExpirationDate
        Me.chkKeyDirections.Checked = objVerificationStrength.IsKeyDirections
        Me.chkChain.Checked = objVerificationStrength.IsChain
        Me.chkLapseConfirmation.Checked = objVerificationStrength.IsLapseConfirmation
    End Sub

#End Region

#Region "==========メソッド(コントロール→Object)=========="

    ''' <summary>
    ''' 証明書検証強度設定からYes/No値を取得し、パラメータに設定する
    ''' </summary>
    ''' <param name="objVerificationStrength">パラメータの情報を設定するパラメータオブジェクト</param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByVal objVerificationStrength As DataObjectV719.Device.AdminSetting.Network.CVerificationStrength)
        objVerificationStrength.IsExpirationDate = Me.chkExpirationDate.Checked
        objVerificationStrength.IsKeyDirections = Me.chkKeyDirections.Checked
        objVerificationStrength.IsChain = Me.chkChain.Checked
        objVerificationStrength.IsLapseConfirmation = Me.chkLapseConfirmation.Checked
    End Sub

#End Region

    Private myParameterInfo As CParameterInfo

#Region "メンバ変数"

    ''' <summary>
    ''' 表の値を表示するかを制御する値を保持するメンバ変数
    ''' </summary>
    ''' <remarks>true=表の値を表示するように設定する false=表の値を表示しないように設定する</remarks>
    Private myDispSpread As CConst.DoDispValueOnSpread
    ''' <summary>
    ''' 初期状態
    ''' </summary>
    ''' <remarks></remarks>
    Private myInitExpirationDate As Boolean
    Private myInitKeyDirections As Boolean
    Private myInitChain As Boolean
    Private myInitLapseConfirmation As Boolean

    Private myExpirationDateTitle As String
    Private myKeyDirectionsTitle As String
    Private myChainTitle As String
    Private myLapseConfirmationTitle As String

#End Region

#Region "メソッド"

    ''' <summary>
    ''' ユーザーコントロールの初期化
    ''' </summary>
    ''' <param name="objExpirationDate">有効期限の定義情報</param>
    ''' <param name="objKeyDirections">鍵使用法の定義情報</param>
    ''' <param name="objChain">チェーンの定義情報</param>
    ''' <param name="objLapseConfirmation">失効確認の定義情報</param>
    ''' <param name="objToolTip">部品に設定するツールチップ</param>
    ''' <param name="enmDispSpread">スプレッドに情報を表示するか</param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objExpirationDate As CDefineItem, ByVal objKeyDirections As CDefineItem, ByVal objChain As CDefineItem, ByVal objLapseConfirmation As CDefineItem, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        'パラメータ情報を設定する
        Me.myParameterInfo = objParameterInfo

        ' These titles are read only by GetText, which joins the checked ones in checkbox order.
        Me.myExpirationDateTitle = CResource.GetResource("ColumnName_ExpirationDate", "", "")
        Me.myKeyDirectionsTitle = CResource.GetResource("ColumnName_KeyDirections", "", "")
        Me.myChainTitle = CResource.GetResource("ColumnName_Chain", "", "")
        Me.myLapseConfirmationTitle = CResource.GetResource("ColumnName_LapseConfirmation", "", "")
        ''スプレッドに項目を表示するか
        Me.myDispSpread = enmDispSpread

        '各コントロールの初期値の設定
        CCheckBox.InitControl(chkExpirationDate, objToolTip)
        CCheckBox.InitControl(chkKeyDirections, objToolTip)
        CCheckBox.InitControl(chkChain, objToolTip)
        CCheckBox.InitControl(chkLapseConfirmation, objToolTip)

    End Sub

    ''' <summary>
    ''' 内容をコントロールに設定する
    ''' </summary>
    ''' <param name="_ValueExpirationDate">有効期限</param>
    ''' <param name="_ValueKeyDirections">鍵使用法</param>
    ''' <param name="_ValueChain">チェーン</param>
    ''' <param name="_ValueSLapseConfirmation">失効確認</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _ValueExpirationDate As Boolean, ByVal _ValueKeyDirections As Boolean, ByVal _ValueChain As Boolean, ByVal _ValueSLapseConfirmation As Boolean)
        ' The initial values are stored before Checked is set. Setting Checked raises
        ' CheckedChanged, and so DataChanged, only for boxes whose state actually changes.
        Me.myInitExpirationDate = _ValueExpirationDate
        Me.myInitKeyDirections = _ValueKeyDirections
        Me.myInitChain = _ValueChain
        Me.myInitLapseConfirmation = _ValueSLapseConfirmation

        Me.chkExpirationDate.Checked = _ValueExpirationDate
        Me.chkKeyDirections.Checked = _ValueKeyDirections
        Me.chkChain.Checked = _ValueChain
        Me.chkLapseConfirmation.Checked = _ValueSLapseConfirmation
    End Sub

    ''' <summary>
    ''' コントロールの内容を取得する
    ''' </summary>
    ''' <param name="_ValueExpirationDate">有効期限</param>
    ''' <param name="_ValueKeyDirections">鍵使用法</param>
    ''' <param name="_ValueChain">チェーン</param>
    ''' <param name="_ValueSLapseConfirmation">失効確認</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _ValueExpirationDate As Boolean, ByRef _ValueKeyDirections As Boolean, ByRef _ValueChain As Boolean, ByRef _ValueSLapseConfirmation As Boolean)
        ' While disabled, the checkboxes are ignored and the values last passed to SetData are
        ' returned. If SetData was never called, all four come back False.
        If Me.Enabled Then
            _ValueExpirationDate = Me.chkExpirationDate.Checked
            _ValueKeyDirections = Me.chkKeyDirections.Checked
            _ValueChain = Me.chkChain.Checked
            _ValueSLapseConfirmation = Me.chkLapseConfirmation.Checked
        Else
            _ValueExpirationDate = Me.myInitExpirationDate
            _ValueKeyDirections = Me.myInitKeyDirections
            _ValueChain = Me.myInitChain
            _ValueSLapseConfirmation = Me.myInitLapseConfirmation
        End If
    End Sub

    ''' <summary>
    ''' 現在コントロールに表示されている値、もしくは初期値をカンマ区切りのテキストにして返す
    ''' </summary>
    ''' <param name="IsDefault">初期値を返す場合True</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal IsDefault As Boolean) As String

        ''初期値を返す場合
        If IsDefault Then
            ' There are always four fields in the fixed order ExpirationDate, KeyDirections,
            ' Chain, LapseConfirmation, joined by a bare comma. Boolean.ToString gives, for
            ' example, "True,False,True,False".
            Dim strList As String = ""

            '有効期限
            strList = myInitExpirationDate.ToString
            '鍵使用法
            strList &= "," & myInitKeyDirections.ToString
            'チェーン
            strList &= "," & myInitChain.ToString
            '失効確認
            strList &= "," & myInitLapseConfirmation.ToString

            Return strList
        Else
            Dim strList As String = ""
            '有効期限
            strList = Me.chkExpirationDate.Checked.ToString
            '鍵使用法
            strList &= "," & Me.chkKeyDirections.Checked.ToString
            'チェーン
            strList &= "," & Me.chkChain.Checked.ToString
            '失効確認
            strList &= "," & Me.chkLapseConfirmation.Checked.ToString

            Return strList
        End If

    End Function

    ''' <summary>
    ''' スプレッドに表示する値を取得します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        ' While disabled, the grid value comes from the initial values, not the checkboxes.
        If Me.Enabled Then
            Return CreateValueList(False)
        End If

        Return CreateValueList(True)
    End Function
    ''' <summary>
    ''' スプレッドに表示テキストを取得します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
        ' Both operands of Or are evaluated. When shown, the text is built from the current
        ' checkbox states, even while disabled; it does not use the initial values that GetValue
        ' and GetData fall back to.
        If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then

            Dim strText As String = ""
            If chkExpirationDate.Checked Then
                strText &= Me.myExpirationDateTitle
            End If

            If chkKeyDirections.Checked Then
                ' A separator is added only once some title is already present, so the text never
                ' starts with a comma. With only ExpirationDate and Chain checked, the result is
                ' their two titles joined by ", ".
                If strText.Length > 0 Then strText &= ", "
                strText &= Me.myKeyDirectionsTitle
            End If

            If chkChain.Checked Then
                If strText.Length > 0 Then strText &= ", "
                strText &= Me.myChainTitle
            End If

            If chkLapseConfirmation.Checked Then
                If strText.Length > 0 Then strText &= ", "
                strText &= Me.myLapseConfirmationTitle
            End If

            ' When no box is checked, the grid shows the NoCheck resource text rather than an
            ' empty string.
            If strText.Length = 0 Then
                strText = CResource.GetResource("ColumnName_NoCheck", "", "")
            End If

            Return strText
        Else
            ' myParameterInfo is set only in InitControl, so InitControl must run before GetText
            ' can reach this branch.
            Return myParameterInfo.GetNoSettingMessage
        End If

    End Function
    ''' <summary>
    ''' チェック状態の変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkExpirationDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExpirationDate.CheckedChanged
        ' All four checkboxes raise the same DataChanged event, with this control as sender rather
        ' than the checkbox that changed.
        RaiseEvent DataChanged(Me, e)
    End Sub
    ''' <summary>
    ''' チェック状態の変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkKeyDirections_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeyDirections.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    ''' <summary>
    ''' チェック状態の変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkChain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChain.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    ''' <summary>
    ''' チェック状態の変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkLapseConfirmation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLapseConfirmation.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

End Class
End Namespace
