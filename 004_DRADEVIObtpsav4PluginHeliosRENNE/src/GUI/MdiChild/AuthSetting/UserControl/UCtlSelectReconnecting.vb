' Edits whether the device reconnects to the authentication server at every login or again after a
' number of minutes. SetData loads the two flags and the minutes and keeps them as originals.
' GetData and GetValue return the live controls while the panel is enabled and those originals
' while it is disabled. GetText checks rdoInterval directly and takes the minutes from the text
' box when enabled, or from the caller's value when not. One handler keeps the minutes box
' editable only under rdoInterval and raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' How the device reconnects to the authentication server: at every login (rdoNonInterval) or
''' again after an interval in minutes (rdoInterval, txtItem). Changes are reported by DataChanged.
''' </summary>
Public Class UCtlSelectReconnecting
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised for each radio CheckedChanged and each text change, so switching the choice raises it
    ''' twice. SetData raises it too when a loaded value differs from what was shown.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend lblTitle_Acs As Label
    Friend WithEvents rdoNonInterval As RadioButton
    Friend WithEvents rdoInterval As RadioButton
    Friend lblSubSetting_Acs As Label
    Friend WithEvents txtItem As PsaInputText
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Defaults to reconnecting without an interval and with no minutes, which is what a panel
    ''' disabled before any SetData call reports.
    ''' </summary>
    Private myOriginalNonInterval As Boolean = True
    Private myOriginalInterval As Boolean
    Private myOriginalIntervalTime As String = ""

    Public Sub New()
        MyBase.New()
        Me.lblTitle_Acs = New Label With {.Name = "lblTitle_Acs"}
        Me.rdoNonInterval = New RadioButton With {.Name = "rdoNonInterval"}
        Me.rdoInterval = New RadioButton With {.Name = "rdoInterval"}
        Me.lblSubSetting_Acs = New Label With {.Name = "lblSubSetting_Acs"}
        Me.txtItem = New PsaInputText With {.Name = "txtItem"}
        Me.lblDetail = New Label With {.Name = "lblDetail"}
        Me.SuspendLayout()
        Me.lblTitle_Acs.SetBounds(0, 0, 404, 20)
        Me.rdoNonInterval.SetBounds(8, 22, 396, 24)
        Me.rdoInterval.SetBounds(8, 48, 396, 24)
        Me.lblSubSetting_Acs.SetBounds(24, 78, 180, 20)
        Me.txtItem.SetBounds(204, 74, 200, 24)
        Me.lblDetail.SetBounds(0, 104, 404, 40)
        Me.Controls.AddRange(New Control() {Me.lblTitle_Acs, Me.rdoNonInterval, Me.rdoInterval, Me.lblSubSetting_Acs, Me.txtItem, Me.lblDetail})
        Me.Size = New Drawing.Size(404, 148)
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

    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal enmControlType As PsaInputText.ControlType, _
                           ByVal objLabelNecessary As Label, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        ' The minutes box is bound to lblSubSetting_Acs as its caption label and to
        ' objLabelNecessary as the screen passes it.
        Me.txtItem.InitControl(objDefineItem, enmControlType, Me.lblSubSetting_Acs, objLabelNecessary, objToolTip)
        CRadioButton.InitControl(Me.rdoNonInterval, objToolTip)
        CRadioButton.InitControl(Me.rdoInterval, objToolTip)
    End Sub

    Public Sub SetData(ByVal blnNonInterval As Boolean, ByVal blnInterval As Boolean, ByVal strIntervalTime As String, ByVal blnEnabled As Boolean)
        Me.Enabled = blnEnabled
        myOriginalNonInterval = blnNonInterval
        myOriginalInterval = blnInterval
        ' Nothing is kept as "", so GetData never hands back Nothing for the minutes.
        myOriginalIntervalTime = If(strIntervalTime, "")
        Me.rdoNonInterval.Checked = blnNonInterval
        Me.rdoInterval.Checked = blnInterval
        Me.txtItem.Text = myOriginalIntervalTime
        ' Set directly because Data_Changed only runs when a value actually changes.
        Me.txtItem.Enabled = blnInterval
    End Sub

    ''' <summary>While the control is disabled the values given to SetData are returned.</summary>
    Public Sub GetData(ByRef blnNonInterval As Boolean, ByRef blnInterval As Boolean, ByRef strIntervalTime As String)
        If Me.Enabled Then
            blnNonInterval = Me.rdoNonInterval.Checked
            blnInterval = Me.rdoInterval.Checked
            strIntervalTime = Me.txtItem.Text
        Else
            blnNonInterval = myOriginalNonInterval
            blnInterval = myOriginalInterval
            strIntervalTime = myOriginalIntervalTime
        End If
    End Sub

    ''' <summary>
    ''' Value for comparison in the setting list: strNonInterval, or strInterval followed by
    ''' ",interval".
    ''' </summary>
    Public Function GetValue(ByVal strNonInterval As String, ByVal strInterval As String) As String
        Dim blnNon As Boolean, blnInt As Boolean, strTime As String = ""
        GetData(blnNon, blnInt, strTime)
        ' For example, strInterval "Interval" with "30" minutes gives "Interval,30". The minutes
        ' are passed on as text, unchecked.
        If blnInt Then Return strInterval & "," & strTime
        Return strNonInterval
    End Function

    ''' <summary>Display text: the non-interval message, or the interval message formatted with the minutes.</summary>
    Public Function GetText(ByVal strNonIntervalMessage As String, ByVal strIntervalMessage As String, ByVal objIntervalTime As Object) As String
        If Me.rdoInterval.Checked Then
            ' While the panel is disabled, the minutes come from objIntervalTime rather than from
            ' the text box or the stored original. Convert.ToString turns Nothing into an empty
            ' string.
            Dim strTime As String = If(Me.Enabled, Me.txtItem.Text, Convert.ToString(objIntervalTime))
            ' For example, "Every {0} min" with "30" gives "Every 30 min". A message without {0}
            ' gets the minutes appended after a space.
            If strIntervalMessage.Contains("{0}") Then Return String.Format(strIntervalMessage, strTime)
            Return strIntervalMessage & " " & strTime
        End If
        Return strNonIntervalMessage
    End Function

    Private Sub Data_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoNonInterval.CheckedChanged, rdoInterval.CheckedChanged, txtItem.TextChanged
        ' Recomputes the text box's enabled state from rdoInterval on each of the three events
        ' before telling the owner.
        Me.txtItem.Enabled = Me.rdoInterval.Checked
        RaiseEvent DataChanged(Me, e)
    End Sub

End Class
End Namespace
