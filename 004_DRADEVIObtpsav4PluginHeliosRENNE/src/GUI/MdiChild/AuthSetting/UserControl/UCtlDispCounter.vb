Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Read-only row of the authentication screen showing a counter-area allocation: the numbers of
''' user and track counters the device has assigned (SetData), or the counters assigned to the
''' extension server (ExtensionCounterSetData). Changing them is the counter-area wizard's job.
''' </summary>
Public Class UCtlDispCounter
    Inherits System.Windows.Forms.UserControl

    Friend lblTitle_Acs As Label
    Friend txtValue As TextBox
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo

    Public Sub New()
        MyBase.New()
        Me.lblTitle_Acs = New Label()
        Me.txtValue = New TextBox()
        Me.lblDetail = New Label()
        Me.SuspendLayout()
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Location = New Drawing.Point(0, 3)
        Me.lblTitle_Acs.Size = New Drawing.Size(200, 20)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.ReadOnly = True
        Me.txtValue.Location = New Drawing.Point(204, 0)
        Me.txtValue.Size = New Drawing.Size(200, 20)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Location = New Drawing.Point(0, 26)
        Me.lblDetail.Size = New Drawing.Size(404, 40)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.lblDetail)
        Me.Size = New Drawing.Size(404, 68)
        Me.ResumeLayout(False)
    End Sub

    Public Property TitleText() As String
        Get
            Return Me.lblTitle_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTitle_Acs.Text = Value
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

    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        objToolTip.SetToolTip(Me.txtValue, Me.lblDetail.Text)
    End Sub

    ''' <summary>
    ''' Shows the user and track counters the device can hold with its current auth and track
    ''' modes (Utility.CUser/CTrack.GetMaxCount), as "users / tracks".
    ''' </summary>
    Public Sub SetData(ByVal objAuthentication As CAuthentication)
        Me.txtValue.Text = String.Format("{0} / {1}", _
            Utility.CUser.GetMaxCount(objAuthentication), Utility.CTrack.GetMaxCount(objAuthentication))
    End Sub

    ''' <summary>Shows the number of counters allocated to the extension server.</summary>
    Public Sub ExtensionCounterSetData(ByVal strExtServerAllocation As String)
        Me.txtValue.Text = If(strExtServerAllocation, "")
    End Sub

    Public Function GetText() As String
        Return Me.txtValue.Text
    End Function

End Class
End Namespace
