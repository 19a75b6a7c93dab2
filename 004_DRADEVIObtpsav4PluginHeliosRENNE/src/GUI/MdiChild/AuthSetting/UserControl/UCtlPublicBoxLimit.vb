' Edits a limit on how many boxes the public user may own, backed by a CBoxNumberLimit. SetData
' shows the limit and keeps its on/off flag and limit string as originals. GetData and GetValue
' then read through CurrentLimitOn and CurrentLimit, which use the live controls while the panel
' is enabled and the originals while it is disabled. GetText alone always reads the controls. Each
' edit to the check box or the number raises DataChanged so the owning screen can refresh.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Limit on the number of boxes the public user may own: on/off and the maximum. The number of
''' public boxes the device already holds is shown beside it. Changes are reported by DataChanged.
''' </summary>
Public Class UCtlPublicBoxLimit
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised by both change handlers below. It is also raised when SetData changes the check box
    ''' or the number, so the owner gets an event during loading whenever a loaded value differs
    ''' from what was shown.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend WithEvents chkData_Acs As CheckBox
    Friend WithEvents numLimit As NumericUpDown
    Friend lblBoxCount As Label
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo
    Private myOriginalLimitOn As Boolean
    ''' <summary>
    ''' Starts at "0" so that CurrentLimit returns a number even if the panel is disabled before any
    ''' SetData call.
    ''' </summary>
    Private myOriginalLimit As String = "0"

    Public Sub New()
        MyBase.New()
        Me.chkData_Acs = New CheckBox()
        Me.numLimit = New NumericUpDown()
        Me.lblBoxCount = New Label()
        Me.lblDetail = New Label()
        Me.SuspendLayout()
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Location = New Drawing.Point(0, 0)
        Me.chkData_Acs.Size = New Drawing.Size(200, 24)
        Me.numLimit.Name = "numLimit"
        Me.numLimit.Location = New Drawing.Point(204, 2)
        Me.numLimit.Size = New Drawing.Size(100, 20)
        ' The minimum stays at the NumericUpDown default of 0, so the number box only ever shows a
        ' limit from 0 to 1000.
        Me.numLimit.Maximum = 1000
        Me.lblBoxCount.Name = "lblBoxCount"
        Me.lblBoxCount.Location = New Drawing.Point(310, 4)
        Me.lblBoxCount.Size = New Drawing.Size(94, 20)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Location = New Drawing.Point(0, 28)
        Me.lblDetail.Size = New Drawing.Size(404, 20)
        Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.numLimit, Me.lblBoxCount, Me.lblDetail})
        Me.Size = New Drawing.Size(404, 50)
        Me.ResumeLayout(False)
    End Sub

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

    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
    End Sub

    ''' <summary>
    ''' Shows the limit; intBoxCount is the number of public boxes on the device.
    ''' </summary>
    Public Sub SetData(ByVal objLimit As CBoxNumberLimit, ByVal intBoxCount As Integer, ByVal blnEnabled As Boolean)
        Me.Enabled = blnEnabled
        myOriginalLimitOn = objLimit.IsLimitOn
        ' A limit that IsNumeric rejects, such as an empty string, becomes "0", which keeps CDec
        ' on the next line from failing.
        myOriginalLimit = If(IsNumeric(objLimit.Limit), objLimit.Limit, "0")
        ' Clamped because setting Value outside Minimum..Maximum throws. For example "1500" shows
        ' as 1000 and "-3" as 0, while myOriginalLimit keeps the unclamped string, and that string
        ' is what a disabled panel reports.
        Me.numLimit.Value = Math.Min(Me.numLimit.Maximum, Math.Max(Me.numLimit.Minimum, CDec(myOriginalLimit)))
        Me.chkData_Acs.Checked = myOriginalLimitOn
        Me.lblBoxCount.Text = "(" & intBoxCount.ToString() & ")"
        ' Set here as well because the CheckedChanged handler only runs when Checked actually
        ' changes, so an unchanged flag would leave the number box in its old state.
        Me.numLimit.Enabled = myOriginalLimitOn
    End Sub

    Public Sub GetData(ByRef objLimit As CBoxNumberLimit)
        objLimit.IsLimitOn = CurrentLimitOn()
        objLimit.Limit = CurrentLimit()
    End Sub

    ''' <summary>
    ''' This overload copies only the on/off flag; no limit is written to a CUserBoxLimit.
    ''' </summary>
    Public Sub GetData(ByRef objLimit As CUserBoxLimit)
        objLimit.IsLimitOn = CurrentLimitOn()
    End Sub

    ''' <summary>The value for the setting list: "enabled (limit)" or "disabled".</summary>
    Public Function GetValue(ByVal strEnabled As String, ByVal strDisabled As String) As String
        ' For example, on with a limit of 5 gives strEnabled & " (5)", and off gives strDisabled
        ' alone.
        Return Format(CurrentLimitOn(), CurrentLimit(), strEnabled, strDisabled)
    End Function

    ''' <summary>The text of what the control shows now, whether enabled or not.</summary>
    Public Function GetText(ByVal strEnabled As String, ByVal strDisabled As String) As String
        ' Reads the controls directly, so a disabled panel gives what it shows, the clamped
        ' number, rather than the stored original.
        Return Format(Me.chkData_Acs.Checked, Me.numLimit.Value.ToString(), strEnabled, strDisabled)
    End Function

    ''' <summary>The factory setting: no limit.</summary>
    Public Function GetDefaultValue(ByVal strEnabled As String, ByVal strDisabled As String) As String
        Dim objDefault As New CBoxNumberLimit
        ' Built from the flag of a freshly made CBoxNumberLimit and a fixed limit of "0",
        ' independent of the panel's state.
        Return Format(objDefault.IsLimitOn, "0", strEnabled, strDisabled)
    End Function

    Private Function CurrentLimitOn() As Boolean
        If Me.Enabled Then Return Me.chkData_Acs.Checked
        Return myOriginalLimitOn
    End Function

    Private Function CurrentLimit() As String
        If Me.Enabled Then Return Me.numLimit.Value.ToString()
        Return myOriginalLimit
    End Function

    Private Shared Function Format(ByVal blnOn As Boolean, ByVal strLimit As String, ByVal strEnabled As String, ByVal strDisabled As String) As String
        If blnOn Then Return strEnabled & " (" & strLimit & ")"
        Return strDisabled
    End Function

    ''' <summary>
    ''' Keeps the number box usable only while the limit is on, then passes the change up.
    ''' </summary>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        Me.numLimit.Enabled = Me.chkData_Acs.Checked
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub numLimit_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLimit.ValueChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

End Class
End Namespace
