' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' This panel edits two text values and keeps the values from SetData so that a disabled panel
''' reports them unchanged.
''' </summary>
Public Class UCtlAdmin2Text

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "コントロール設定時に使用するイベント"

    ''' <summary>
    ''' テキストが変更されたときに発生するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' グループのタイトルテキストを設定する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property GroupTitleText() As String
        Get
            Return Me.grpTitle.Text
        End Get

        Set(ByVal value As String)
            Me.grpTitle.Text = value
        End Set
    End Property


    ''' <summary>
    ''' タイトルテキストを設定する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property TitleText() As String
        Get
            Return Me.lblTitle_Acs.Text
        End Get

        Set(ByVal value As String)
            Me.lblTitle_Acs.Text = value
        End Set
    End Property

    Public Property TitleText2() As String
        Get
            Return Me.lblTitle2_Acs.Text
        End Get

        Set(ByVal value As String)
            Me.lblTitle2_Acs.Text = value
        End Set
    End Property

    ''' <summary>
    ''' ヘルプテキストを設定する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get

        Set(ByVal value As String)
            Me.lblDetail.Text = value
        End Set
    End Property

    ''' <summary>
    ''' テキストボックスで入力する文字を。で設定する場合の文字指定
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property PasswordChar() As Char
        Get
            Return Me.txtData.PasswordChar
        End Get

        Set(ByVal value As Char)
            Me.txtData.PasswordChar = value
        End Set
    End Property

    ''' <summary>
    ''' This changes only the second box's display. GetText's masking decision follows PasswordChar.
    ''' </summary>
    Public Property PasswordChar2() As Char
        Get
            Return Me.txtData2.PasswordChar
        End Get

        Set(ByVal value As Char)
            Me.txtData2.PasswordChar = value
        End Set
    End Property

#End Region

#Region "メンバ変数"

    Private myParameterInfo As CParameterInfo

    ''' <summary>
    ''' 初期値
    ''' </summary>
    ''' <remarks></remarks>
    Private myOriginalValue1st As String
    Private myOriginalValue2nd As String

    ''' <summary>
    ''' 表の値を表示するかを制御する値を保持するメンバ変数
    ''' </summary>
    ''' <remarks>true=表の値を表示するように設定する false=表の値を表示しないように設定する</remarks>
    Private myDispSpread As CConst.DoDispValueOnSpread

    Private mySendTitle As String
    Private myRecieveTitle As String
#End Region

#Region "メソッド"

    ''' <summary>
    ''' 内容をコントロールに設定する
    ''' </summary>
    ''' <param name="_Value1">データ</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _Value1 As String, ByVal _Value2 As String)
        txtData.Text = _Value1
        Me.myOriginalValue1st = _Value1
        txtData2.Text = _Value2
        Me.myOriginalValue2nd = _Value2
    End Sub

    ''' <summary>
    ''' コントロールの内容を取得する
    ''' </summary>
    ''' <param name="_Value1">データ</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _Value1 As String, ByRef _Value2 As String)
        ' While disabled, the values last passed to SetData are returned. Before any SetData call,
        ' both are Nothing.
        If Me.Enabled Then
            _Value1 = txtData.Text
            _Value2 = txtData2.Text
        Else
            _Value1 = Me.myOriginalValue1st
            _Value2 = Me.myOriginalValue2nd
        End If
    End Sub

    ''' <summary>
    ''' 現在コントロールに表示されている値を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText() As String

        Dim strText As String = ""

        ' Both operands of Or are evaluated. When shown, the current text of both boxes is used
        ' even while disabled, whereas GetValue falls back to the values from SetData.
        If Me.Enabled Or CConst.GetDoDispValueOnSpread(Me.myDispSpread) Then
            'パスワードの場合**表示
            If Me.txtData.PasswordChar = "*"c Then
                strText = New String(" "c, Me.txtData.Text.Length).Replace(" ", "*") & ", " & New String(" "c, Me.txtData2.Text.Length).Replace(" ", "*")
            Else
                ' Unmasked text has the form title=value for each box, for example with values 10
                ' and 20: sendTitle=10, recieveTitle=20.
                strText = Me.mySendTitle & "=" & Me.txtData.Text & ", " & Me.myRecieveTitle & "=" & Me.txtData2.Text
            End If
        Else
            ' myParameterInfo is set only in InitControl, which must run before this branch is
            ' reached.
            strText = myParameterInfo.GetNoSettingMessage
        End If

        Return strText


    End Function

    ''' <summary>
    ''' スプレッドに表示する値を取得します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        If Me.Enabled Then
            ' The two values are joined with ":", so "10" and "20" give "10:20". A colon inside
            ' either value cannot be told apart from the separator.
            Return txtData.Text & ":" & txtData2.Text
        End If

        Return myOriginalValue1st & ":" & myOriginalValue2nd
    End Function
    ''' <summary>
    ''' テキストの変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtData_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtData.TextChanged
        ' Both text boxes raise the same DataChanged event with this control as sender.
        RaiseEvent DataChanged(Me, e)
    End Sub
    ''' <summary>
    ''' テキストの変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtData2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtData2.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    ''' <summary>
    ''' ユーザーコントロールの初期化
    ''' </summary>
    ''' <param name="objDefineItem">プロパティの定義情報</param>
    ''' <param name="objDefineItem2">プロパティの定義情報</param>
    ''' <param name="objTextBoxType">ブロパティにテキストボックスに入力可能なキーを制限した場合の制限情報</param>
    ''' <param name="objToolTip">部品に設定するツールチップ</param>
    ''' <param name="enmReadOnly">読み込みのみかを指定する情報</param>
    ''' <param name="enmDispSpread">スプレッドに情報を表示するか</param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal objDefineItem2 As CDefineItem, ByVal objTextBoxType As PsaInputText.ControlType, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal enmReadOnly As CConst.IsReadOnly, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        Dim objTrigger As Label = Nothing
        Dim objTrigger2 As Label = Nothing

        'パラメータ情報を設定する
        Me.myParameterInfo = objParameterInfo
        ''スプレッドに項目を表示するか
        Me.myDispSpread = enmDispSpread

        '読み取りのみ設定
        '入出力設定
        txtData.txtData.ReadOnly = CConst.GetReadOnly(enmReadOnly)
        '初期データ設定
        txtData.InitControl(objDefineItem, objTextBoxType, lblTitle_Acs, objTrigger, objToolTip)
        txtData2.txtData.ReadOnly = CConst.GetReadOnly(enmReadOnly)
        '初期データ設定
        txtData2.InitControl(objDefineItem2, objTextBoxType, lblTitle2_Acs, objTrigger2, objToolTip)

        'ReadOnlyの場合導入支援時用にToolTipTextに値を入れない
        If CConst.GetReadOnly(enmReadOnly) Then
            objToolTip.SetToolTip(Me.txtData.txtData, "")
            objToolTip.SetToolTip(Me.txtData2.txtData, "")
        End If

        Me.mySendTitle = CResource.GetResource("AdminSendVolume", "", "")
        Me.myRecieveTitle = CResource.GetResource("AdminRecieveVolume", "", "")
    End Sub
#End Region

End Class
End Namespace
