' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
''' <summary>
''' The zoom is either the recommended setting, chosen with the checkbox, or explicit X and Y text.
''' </summary>
Public Class UCtlDetailZoom

#Region " Initialise "

    Private myDimX As String
    Private myDimY As String

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub

    Private Sub myInit()

        ' Labels used only by GetText.
        myDimX = Library.CResource.GetResource("ZoomX", "", "")
        myDimY = Library.CResource.GetResource("ZoomY", "", "")

    End Sub

#End Region

#Region " Event "

    ''' <summary>
    ''' DataChangedイベントのハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region " Public Method "

    ''' <summary>
    ''' 画面へ情報を格納する
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <param name="_ValueX"></param>
    ''' <param name="_ValueY"></param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _Checked As Boolean, _
            ByVal _ValueX As String, _
            ByVal _ValueY As String)

        'おすすめ設定
        chkData_Acs.Checked = _Checked

        'X
        txtX.Text = _ValueX

        'Y
        txtY.Text = _ValueY

        ' Called directly because CheckedChanged fires only when the value actually changes.
        SetEnabled()

    End Sub

    ''' <summary>
    ''' 画面から情報を取得する
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <param name="_ValueX"></param>
    ''' <param name="_ValueY"></param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _Checked As Boolean, _
            ByRef _ValueX As String, _
            ByRef _ValueY As String)

        'おすすめ設定
        _Checked = chkData_Acs.Checked

        ' When recommended is checked, _ValueX and _ValueY keep whatever the caller passed in.
        If chkData_Acs.Checked Then
            '何もしない

        Else

            'X
            _ValueX = txtX.Text

            'Y
            _ValueY = txtY.Text

        End If

    End Sub

    ''' <summary>
    ''' プロパティに展開されている項目をsettingInfoに設定する文字列を返す
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetValue() As String

        Return CreateValueList(chkData_Acs.Checked, txtX.Text, txtY.Text)

    End Function

#End Region

#Region " Private Method "

    ''' <summary>
    ''' Enabledの設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabled()

        Dim blnEnabled As Boolean

        If chkData_Acs.Checked Then
            blnEnabled = False
        Else
            blnEnabled = True
        End If

        lblXFloat_Acs.Enabled = blnEnabled
        lblYFloat_Acs.Enabled = blnEnabled

        txtX.Enabled = blnEnabled
        txtY.Enabled = blnEnabled

    End Sub

#End Region

#Region " Friend Method "

    ''' <summary>
    ''' settingInfoに設定する文字列を生成する
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <param name="_ValueX"></param>
    ''' <param name="_ValueY"></param>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _Checked As Boolean, _
            ByVal _ValueX As String, _
            ByVal _ValueY As String) As String

        Dim returnValue As String

        ' Checked gives "True". Otherwise X "100" and Y "50" give "100,50", and empty fields give
        ' ",". No validation is done here.
        If _Checked Then
            returnValue = Convert.ToString(_Checked)
        Else
            returnValue = _ValueX & "," & _ValueY
        End If

        Return returnValue

    End Function

    ''' <summary>
    ''' 画面表示用の文字列を返す
    ''' </summary>
    ''' <param name="_CheckedValue"></param>
    ''' <remarks></remarks>
    Public Function GetText(ByVal _CheckedValue As String) As String

        ' Unchecked gives, for example, "<ZoomX>=100, <ZoomY>=50" using the resource labels.
        If chkData_Acs.Checked Then
            Return _CheckedValue
        Else
            Return myDimX & "=" & txtX.Text & ", " & myDimY & "=" & txtY.Text
        End If

    End Function

#End Region

#Region " Private Method "

    ''' <summary>
    ''' X座標変更時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtXFloat_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        SetEnabled()
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Y座標変更時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtYFloat_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        SetEnabled()
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' おすすめ設定変更時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkData_Acs_CheckedChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles chkData_Acs.CheckedChanged

        SetEnabled()
        RaiseEvent DataChanged(Me, e)

    End Sub

#End Region


    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Address.Parameter.ProgramKey.CZoom, _
                ByRef objToolTip As ToolTip)

        ' No warning label is passed for the zoom fields.
        Dim objNotNecessaryLabel As Label = Nothing

        txtX.InitControl(objDefineItem.XYZoom.X, UserComponent.PsaInputText.ControlType.ZoomSetting, lblXFloat_Acs, objNotNecessaryLabel, objToolTip)
        txtY.InitControl(objDefineItem.XYZoom.Y, UserComponent.PsaInputText.ControlType.ZoomSetting, lblYFloat_Acs, objNotNecessaryLabel, objToolTip)

    End Sub
End Class
End Namespace
