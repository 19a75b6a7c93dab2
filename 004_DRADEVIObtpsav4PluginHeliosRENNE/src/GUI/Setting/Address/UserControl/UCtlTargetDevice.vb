' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.Setting.Address.UserControl
Public Class UCtlTargetDevice

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#End Region

#Region " 宣言 "
    Public Delegate Sub TargetModelEventHandler(ByVal targetModelType As Device.Common.CEnumDefine.TargetModelType)
#End Region

#Region " public イベント "
    Public Event TargetModelChanged As TargetModelEventHandler
#End Region

#Region " private 関数 "
    ''' <summary>
    ''' Switching radios raises CheckedChanged on both buttons, so only the newly checked one raises
    ''' TargetModelChanged, once per switch.
    ''' </summary>
    Private Sub DoCheckChangedEvent(ByVal blnChecked As Boolean, ByVal objTargetModelType As Device.Common.CEnumDefine.TargetModelType)
        If blnChecked Then
            RaiseEvent TargetModelChanged(objTargetModelType)
        End If
    End Sub

#End Region

#Region " public 関数 "

#Region "object To GUI"
    ''' <summary>
    ''' Matching is exact and case-sensitive. Any other string leaves the current selection
    ''' unchanged. Setting Checked here also raises TargetModelChanged.
    ''' </summary>
    Public Sub ObjectToGUI(ByVal strTargetModel As String)
        Select Case strTargetModel
            Case "Monochrome"
                Me.rdoMono_Acs.Checked = True
            Case "Color"
                Me.rdoColor_Acs.Checked = True
        End Select
    End Sub
#End Region
#Region "GUI To Object"
    Public Sub GUIToObject(ByRef strTargetModel As String)

        ' "Color" is written whenever mono is not checked, including when neither button is
        ' checked.
        If Me.rdoMono_Acs.Checked = True Then
            strTargetModel = "Monochrome"
        Else
            strTargetModel = "Color"

        End If

    End Sub
#End Region


#Region "コントロール初期化"
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip)
        CRadioButton.InitControl(rdoMono_Acs, objToolTip)
        CRadioButton.InitControl(rdoColor_Acs, objToolTip)
    End Sub
#End Region

#End Region

#Region " イベント "

    Private Sub rdoColor_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoColor_Acs.CheckedChanged
        DoCheckChangedEvent(rdoColor_Acs.Checked, Device.Common.CEnumDefine.TargetModelType.Color)
    End Sub

    Private Sub rdoMono_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoMono_Acs.CheckedChanged
        DoCheckChangedEvent(rdoMono_Acs.Checked, Device.Common.CEnumDefine.TargetModelType.Monochrome)
    End Sub
#End Region

#Region " Property "

    ''' <summary>
    ''' ColorRadioButton.Enabled
    ''' </summary>
    Public Property ColorEnabled() As Boolean
        Get
            Return Me.rdoColor_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoColor_Acs.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' MonoRadioButton.Enabled
    ''' </summary>
    Public Property MonoEnabled() As Boolean
        Get
            Return Me.rdoMono_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoMono_Acs.Enabled = Value
        End Set
    End Property

#End Region

End Class
End Namespace
