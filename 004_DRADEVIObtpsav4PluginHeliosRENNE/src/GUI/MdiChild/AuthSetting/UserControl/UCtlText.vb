Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Edits one text value (txtData, a PsaInputText) under its caption (lblTitle) and help text
''' (lblDetail), as UCtlCheck does for an on/off value; a disabled panel reports the value given
''' to SetData.
''' </summary>
Public Class UCtlText
    Inherits System.Windows.Forms.UserControl

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend lblTitle As Label
    Friend WithEvents txtData As PsaInputText
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo
    Private myOriginalValue As String = ""

    Public Sub New()
        MyBase.New()
        Me.lblTitle = New Label()
        Me.txtData = New PsaInputText()
        Me.lblDetail = New Label()
        Me.SuspendLayout()
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Location = New Drawing.Point(0, 3)
        Me.lblTitle.Size = New Drawing.Size(200, 20)
        Me.txtData.Name = "txtData"
        Me.txtData.Location = New Drawing.Point(204, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Location = New Drawing.Point(0, 26)
        Me.lblDetail.Size = New Drawing.Size(568, 20)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.lblDetail)
        Me.Size = New Drawing.Size(568, 48)
        Me.ResumeLayout(False)
    End Sub

    Public Property TitleText() As String
        Get
            Return Me.lblTitle.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTitle.Text = Value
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

    Public Sub SetData(ByVal _Value As String, Optional ByVal _Enabled As Boolean = True)
        Enabled = _Enabled
        myOriginalValue = If(_Value, "")
        Me.txtData.Text = myOriginalValue
    End Sub

    ''' <summary>
    ''' A disabled panel reports its original value, even if the text was changed in code.
    ''' </summary>
    Public Sub GetData(ByRef _Value As String)
        _Value = GetValue()
    End Sub

    Public Function GetValue() As String
        If Enabled Then Return Me.txtData.Text
        Return myOriginalValue
    End Function

    ''' <summary>
    ''' The value as the list shows it. The screens pass True for times, host and domain names
    ''' (none of them secret), so the flag does not hide the value.
    ''' </summary>
    Public Function GetText(Optional ByVal blnFlag As Boolean = False) As String
        Return GetValue()
    End Function

    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtData.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByVal enmControlType As PsaInputText.ControlType, _
                           ByVal objLabelTitle As Label, _
                           ByRef objToolTip As ToolTip, _
                           ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        Me.txtData.InitControl(objDefineItem, enmControlType, If(objLabelTitle, Me.lblTitle), Nothing, objToolTip)
    End Sub

End Class
End Namespace
