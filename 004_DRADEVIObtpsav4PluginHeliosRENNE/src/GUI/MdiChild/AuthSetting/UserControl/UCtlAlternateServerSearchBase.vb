' Wraps an inner search-base control, CtlSearchBase, adds a title and a help label, and passes
' every call through to it. SetData sets this control's Enabled state, mirrors it onto
' CtlSearchBase and then loads the values there; the EnabledChanged handler keeps the two flags in
' step whenever Enabled changes later. GetData, GetText and GetValue are all answered by
' CtlSearchBase, and its DataChanged is raised again with this control as the sender.
Namespace GUI.MdiChild.AuthSetting.UserControl
Public Class UCtlAlternateServerSearchBase

#Region "Events"

    ''' <summary>データが変更された場合に発生する事を指定します。</summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "Properties"

    ''' <summary>タイトル部の文字列を設定または取得します。</summary>
    Public Property TitleText() As String
        Get
            Return Me.lblTitle.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTitle.Text = Value
        End Set
    End Property

    ''' <summary>説明文の文字列を設定または取得します。</summary>
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "Method"

    ''' <summary>コントロールにデータをセットします。</summary>
    ''' <param name="_CheckedRdoSubTree">チェック状態</param>
    ''' <param name="_CheckedRdoOneLevel">チェック状態</param>
    ''' <param name="_Value">入力データ</param>
    Public Sub SetData(ByVal _CheckedRdoSubTree As Boolean, ByVal _CheckedRdoOneLevel As Boolean, ByVal _Value As String, Optional ByVal _Enabled As Boolean = True)
        Me.Enabled = _Enabled
        ' SetSubControlEnable and the child's own SetData both apply _Enabled, so the wrapper and
        ' the child agree on their state before any values are read back.
        Me.SetSubControlEnable(_Enabled)
        Me.CtlSearchBase.SetData(_CheckedRdoSubTree, _CheckedRdoOneLevel, _Value, _Enabled)
    End Sub

    ''' <summary>
    ''' 子コントロールの有効/無効を設定します。
    ''' </summary>
    ''' <param name="IsChecked">子コントロール群の有効または無効を指定する値</param>
    Private Sub SetSubControlEnable(ByVal IsChecked As Boolean)
        CtlSearchBase.Enabled = IsChecked
    End Sub

    ''' <summary>コントロールからデータを取得します。</summary>
    ''' <param name="_CheckedRdoSubTree">チェック状態</param>
    ''' <param name="_CheckedRdoOneLevel">チェック状態</param>
    ''' <param name="_Value">入力データ</param>
    Public Sub GetData(ByRef _CheckedRdoSubTree As Boolean, ByRef _CheckedRdoOneLevel As Boolean, ByRef _Value As String)
        Dim blnEnabled As Boolean = Me.Enabled

        ' Both branches delegate: CtlSearchBase chooses between live and original values from its
        ' own Enabled, which WinForms also reports as False whenever this parent is disabled.
        If blnEnabled = True Then
            Me.CtlSearchBase.GetData(_CheckedRdoSubTree, _CheckedRdoOneLevel, _Value)
        Else
            Me.CtlSearchBase.GetData(_CheckedRdoSubTree, _CheckedRdoOneLevel, _Value)
        End If
    End Sub

    ''' <summary>コントロールの有効、無効に関わらず、データを返す（ShowState用)。</summary>
    ''' <param name="_Value">パラメータタイトル</param>
    ''' <returns>表示文字列</returns>
    Public Function GetText(ByVal _Value As String) As String
        Dim strReturn As String

        ' The result is exactly what CtlSearchBase.GetText returns for the same title.
        strReturn = Me.CtlSearchBase.GetText(_Value)
        Return strReturn
    End Function

    ''' <summary>コントロールの有効、無効に関わらず、データを返す（取得用）。</summary>
    ''' <returns>表示文字列</returns>
    Public Function GetValue(ByVal _Value As String) As String

        Dim blnEnabled As Boolean = Me.Enabled
        Return Me.CtlSearchBase.GetValue(_Value)

    End Function

#End Region

#Region "Event"
    ''' <summary>
    ''' Handles CtlSearchBase.DataChanged and raises it again with this wrapper as the sender, so
    ''' listeners see the outer control.
    ''' </summary>
    Private Sub txtData_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtlSearchBase.DataChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 初期化を行います。
    ''' </summary>
    ''' <param name="objDefineItem">定義情報</param>
    ''' <param name="objTextBoxType">TextBox種別</param>
    ''' <param name="objToolTip">ToolTip</param>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                    ByVal objTextBoxType As GUI.UserComponent.PsaInputText.ControlType, _
                    ByRef objToolTip As ToolTip, _
                    ByRef objLabelNecessary As Label, _
                    ByVal objParameterInfo As CParameterInfo)
        ' Initialization is forwarded unchanged; this wrapper keeps no parameter info of its own.
        Me.CtlSearchBase.InitControl(objDefineItem, objTextBoxType, objToolTip, objLabelNecessary, objParameterInfo)
    End Sub


    Private Sub UCtlAlternateServerSearchBase_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Keeps the child's Enabled flag equal to this control's whenever Enabled changes outside
        ' SetData.
        Me.CtlSearchBase.Enabled = Me.Enabled
    End Sub


#End Region
End Class
End Namespace
