' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Panel holding one on/off option with its help text. The hosting screen hears of changes through
''' DataChanged.
''' </summary>
Public Class UCtlCheck
    Inherits System.Windows.Forms.UserControl

#Region "Public Definitions"

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "Member Field"

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Value given to SetData. While the control is disabled, GetData and GetValue return this
    ''' instead of the checkbox state.
    ''' </summary>
    Private myOriginalCheck As Boolean

#End Region

#Region "Public Property"

    ''' <summary>
    ''' タイトルテキスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleText() As String
        Get
            Return (Me.chkData_Acs.Text)
        End Get
        Set(ByVal Value As String)
            chkData_Acs.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' ヘルプテキスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HelpText() As String
        Get
            Return (Me.lblDetail.Text)
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "Public Method"
    ''' <summary>
    ''' データ設定
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <param name="_Enabled"></param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _Checked As Boolean, _
                       Optional ByVal _Enabled As Boolean = True)
        Enabled = _Enabled
        ' Changing Checked raises CheckedChanged and so DataChanged, but only when the value
        ' actually differs.
        chkData_Acs.Checked = _Checked
        myOriginalCheck = _Checked
    End Sub

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _Checked As Boolean)
        ' A disabled panel always reports its original value, even if Checked was changed in code.
        If Enabled Then
            _Checked = chkData_Acs.Checked
        Else
            _Checked = myOriginalCheck
        End If
    End Sub

#End Region

#Region "Private Method"

    ''' <summary>
    ''' テキスト值取得
    ''' </summary>
    ''' <param name="_CheckedValue"></param>
    ''' <param name="_UnCheckedValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText(ByVal _CheckedValue As String, _
                            ByVal _UnCheckedValue As String) As String
        If chkData_Acs.Checked Then
            Return _CheckedValue
        Else
            Return _UnCheckedValue
        End If
    End Function

    ''' <summary>
    ''' Value取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        If Enabled Then
            ' Convert.ToString on a Boolean gives "True" or "False".
            Return Convert.ToString(chkData_Acs.Checked)
        Else
            Return Convert.ToString(myOriginalCheck)
        End If
    End Function

    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

#Region "Privete Function"
    ''' <summary>
    ''' チェックボックスの初期化処理
    ''' </summary>
    ''' <param name="objToolTip"></param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo

        CCheckBox.InitControl(chkData_Acs, objToolTip)
    End Sub
#End Region

End Class
End Namespace
