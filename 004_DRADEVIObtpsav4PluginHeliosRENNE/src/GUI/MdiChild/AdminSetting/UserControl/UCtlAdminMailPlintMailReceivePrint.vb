' Wraps one checkbox and a help label as an admin-setting panel for the e-mail receive print
' option. InitControl supplies the parameter info whose on/off messages GetText returns. SetData
' loads the checkbox and also remembers that value. GetData and GetValue report the live checkbox
' only while the control is enabled; when it is disabled they return the value last given to
' SetData, so a greyed-out setting is reported unchanged. Checkbox changes are passed on to the
' owner as DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.CommonParameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' E-Mail受信プリント（チェックのみ）
''' </summary>
Public Class UCtlAdminMailPlintMailReceivePrint

#Region "Interface"

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' E-Mail受信プリントテキスト　GET/SET
    ''' </summary>
    Public Property CheckText() As String
        Get
            Return chkMailReceivePrint_Acs.Text
        End Get
        Set(ByVal value As String)
            chkMailReceivePrint_Acs.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 説明テキスト　GET/SET
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

    ''' <summary>
    ''' チェックボックス セット
    ''' </summary>
    Public Sub SetData(ByVal _Checked As Boolean)

        chkMailReceivePrint_Acs.Checked = _Checked
        myInitCheck = _Checked

    End Sub

    ''' <summary>
    ''' チェックボックス 取得
    ''' </summary>
    Public Sub GetData(ByRef _Checked As Boolean)

        If Me.Enabled Then
            _Checked = chkMailReceivePrint_Acs.Checked
        Else
            ' If SetData was never called, this falls back to False, the Boolean default.
            _Checked = myInitCheck
        End If

    End Sub

    ''' <summary>
    ''' 画面設定/Device設定 GetText
    ''' </summary>
    Public Function GetText() As String

        ' Unlike GetData, this reads the checkbox whether or not the control is enabled.
        ' InitControl must run first, or myParameterInfo is Nothing and the member access throws.
        If chkMailReceivePrint_Acs.Checked Then
            Return myParameterInfo.OnMessage
        Else
            Return myParameterInfo.OffMessage
        End If

    End Function

    ''' <summary>
    ''' Change履歴用 GetValue
    ''' </summary>
    Public Function GetValue() As String

        If Me.Enabled Then
            ' Boolean.ToString gives "True" or "False", the form stored in the change history.
            Return chkMailReceivePrint_Acs.Checked.ToString()
        Else
            Return myInitCheck.ToString()
        End If

    End Function

#End Region

#Region " Field Declaration "

    Private myParameterInfo As CParameterInfo

    Private myInitCheck As Boolean

#End Region

#Region "Methods"

    '   Function Detail : E-Mail受信プリント チェックボックス Changed
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    Public Sub InitControl(ByVal objParameterInfo As CParameterInfo)

        myParameterInfo = objParameterInfo

    End Sub

#End Region

End Class
End Namespace
