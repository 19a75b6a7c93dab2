' Wraps one check box whose state is loaded by SetData and read back by GetData or GetValue, and
' it raises DataChanged when the box is toggled. SetData also keeps the loaded state, so while the
' control is disabled readers get that state rather than what the box shows. GetText turns the box
' state into one of two messages from the parameter info passed to InitControl, so InitControl
' must run before GetText is called.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminMailPlintMailReceivePrint

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Set only by InitControl; GetText dereferences it, so it stays Nothing until InitControl has
    ''' run.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Holds the value last passed to SetData, which is what a disabled control reports.
    ''' </summary>
    Private myInitCheck As Boolean

    Public Property CheckText() As String
        Get
            Return chkMailReceivePrint_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkMailReceivePrint_Acs.Text = Value
        End Set
    End Property

    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#Region "コントロール設定・取得"
    ''' <summary>
    ''' コントロールに表示するデータの設定
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <remarks></remarks>
    Public Overloads Sub SetData(ByVal _Checked As Boolean)

        Me.chkMailReceivePrint_Acs.Checked = _Checked

        'OriginalChecked
        myInitCheck = _Checked
    End Sub

    ''' <summary>
    ''' コントロールに表示しているデータを取得する
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <remarks></remarks>
    Public Overloads Sub GetData(ByRef _Checked As Boolean)

        ' While disabled the user cannot change the box, so the loaded state is returned; e.g.
        ' SetData(True), then disabling, yields True even if the box was later cleared in code.
        If Me.Enabled Then
            _Checked = Me.chkMailReceivePrint_Acs.Checked
        Else
            _Checked = myInitCheck
        End If
    End Sub
#End Region

#Region "Original取得"
    ''' <summary>
    ''' 画面の表示(login前の値)を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText() As String

        ' Ticked gives OnMessage and unticked gives OffMessage; unlike GetValue, this reads the
        ' box even when the control is disabled.
        If chkMailReceivePrint_Acs.Checked = True Then
            Return myParameterInfo.OnMessage
        Else
            Return myParameterInfo.OffMessage
        End If

    End Function

    ''' <summary>
    ''' 画面の表示(login前の値)を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String

        If Me.Enabled = True Then
            ' Boolean.ToString gives "True" or "False", the same form as the disabled branch.
            Return Me.chkMailReceivePrint_Acs.Checked.ToString
        Else
            Return myInitCheck.ToString
        End If

    End Function
#End Region

#Region "コントロール内容設定・取得"
    ''' <summary>
    '''  チェックボックスの選択状態が変更されたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub
#End Region

#Region "初期化"
    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
    End Sub

#End Region
End Class
End Namespace
