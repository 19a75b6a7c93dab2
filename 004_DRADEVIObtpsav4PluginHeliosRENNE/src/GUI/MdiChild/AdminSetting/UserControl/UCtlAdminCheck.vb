Imports System.Windows.Forms

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Edits one on/off value with a check box (chkData_Acs) and its help text (lblDetail). While
    ''' disabled, it reports the value last given to SetData, as UCtlAdminText does.
    ''' </summary>
    Public Class UCtlAdminCheck
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        Private myOriginalValue As Boolean
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.Dock = DockStyle.Top
            Me.chkData_Acs.Height = 24
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.Dock = DockStyle.Top
            Me.lblDetail.Height = 20
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.chkData_Acs)
            Me.Size = New Drawing.Size(400, 48)
            Me.ResumeLayout(False)
        End Sub

#Region "外部で使用するプロパティ"
        ''' <summary>The check box's caption.</summary>
        Public Property TitleText() As String
            Get
                Return Me.chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkData_Acs.Text = Value
            End Set
        End Property

        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property
#End Region

#Region "データセット・ゲット"
        Public Sub SetData(ByVal _Value As Boolean)
            Me.chkData_Acs.Checked = _Value
            Me.myOriginalValue = _Value
        End Sub

        ''' <summary>
        ''' While disabled, a change since SetData is dropped and the original value is returned.
        ''' </summary>
        Public Function GetData() As Boolean
            If Me.Enabled Then
                Return Me.chkData_Acs.Checked
            End If
            Return Me.myOriginalValue
        End Function

        ''' <summary>The value as text ("True"/"False"), as GetData gives it.</summary>
        Public Function GetValue() As String
            Return GetData().ToString()
        End Function

        ''' <summary>
        ''' The value as the list shows it: the on or off message; while disabled the no-setting
        ''' message, unless the value is to be shown on the list anyway.
        ''' </summary>
        Public Function GetText() As String
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(Me.myDispSpread) Then
                If GetData() Then Return myOnMessage
                Return myOffMessage
            End If
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function
#End Region

        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        ''' <summary>
        ''' 初期化: the messages shown for on and off, and the check box's tooltip.
        ''' </summary>
        Public Sub InitControl(ByVal strOnMessage As String, ByVal strOffMessage As String, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            InitControl(objToolTip)
        End Sub

        ''' <summary>初期化 with the parameter info's on and off messages.</summary>
        Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objToolTip, objParameterInfo, enmDispSpread)
        End Sub

        Public Sub InitControl(ByRef objToolTip As ToolTip)
            If objToolTip IsNot Nothing Then
                GUI.UserComponent.CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            End If
        End Sub
#End Region

    End Class

End Namespace
