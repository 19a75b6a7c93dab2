' Two radio buttons choose between the scan and fax send groups, which are exchanged with callers
' as the strings "Scan" and "Fax". Whenever one button becomes checked, SendGroupChanged reports
' the matching SendGroupType, so the owner can react to the switch.
Namespace GUI.Setting.Address.UserControl
Partial Public Class UCtlSelectSendGroup
    Inherits System.Windows.Forms.UserControl

#Region " コンストラクタ "
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
#End Region

#Region " 変換 "
    ' CommonUpAlways 2009/05/25 Mod_Start
    Public Delegate Sub SendGroupEventHandler(ByVal sendGroupType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType)
    Public Event SendGroupChanged As SendGroupEventHandler

    ''' <summary>
    ''' Any string other than "Scan" or "Fax" leaves both buttons unchanged. Setting Checked here
    ''' raises SendGroupChanged when a button's state actually changes, so loading a value can
    ''' notify listeners.
    ''' </summary>
    Public Sub ObjectToGUI(ByVal strSendGroup As String)
        Select Case strSendGroup
            Case "Scan"
                rdoScanGroup_Acs.Checked = True
                rdoFaxGroup_Acs.Checked = False
            Case "Fax"
                rdoScanGroup_Acs.Checked = False
                rdoFaxGroup_Acs.Checked = True
        End Select
    End Sub
    ' CommonUpAlways 2009/05/25 Mod_End
    Public Sub GUIToObject(ByRef strSendGroup As String)
        ' Anything other than a checked scan button, including neither button being checked, is
        ' reported as "Fax".
        If (rdoScanGroup_Acs.Checked = True) Then
            strSendGroup = "Scan"
        Else
            strSendGroup = "Fax"
        End If
    End Sub
#End Region

#Region " ColumnInit "
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip)
        GUI.UserComponent.CRadioButton.InitControl(rdoScanGroup_Acs, objToolTip)
        GUI.UserComponent.CRadioButton.InitControl(rdoFaxGroup_Acs, objToolTip)
    End Sub
#End Region

#Region " CheckChanged "
    ''' <summary>
    ''' CheckedChanged fires both for the button losing its check and for the one gaining it.
    ''' Raising the event only on True gives one event per switch.
    ''' </summary>
    Private Sub DoCheckChangedEvent(ByVal blnChecked As Boolean, ByVal objSendGroupType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType)
        If blnChecked = True Then
            RaiseEvent SendGroupChanged(objSendGroupType)
        End If
    End Sub

    Private Sub rdoFaxGroup_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoFaxGroup_Acs.CheckedChanged
        DoCheckChangedEvent(rdoFaxGroup_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType.Fax)
    End Sub

    Private Sub rdoScanGroup_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoScanGroup_Acs.CheckedChanged
        ' The "Scan" button maps to SendGroupType.Scanner.
        DoCheckChangedEvent(rdoScanGroup_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType.Scanner)
    End Sub
#End Region

#Region " プロパティ "
    Public Property ScanGroupEnabled() As Boolean
        Get
            Return Me.rdoScanGroup_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            ' Disabling a button does not change its Checked state, so GUIToObject still reports a
            ' disabled button that is checked.
            Me.rdoScanGroup_Acs.Enabled = Value
        End Set
    End Property

    Public Property FaxGroupEnabled() As Boolean
        Get
            Return Me.rdoFaxGroup_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoFaxGroup_Acs.Enabled = Value
        End Set
    End Property
#End Region

End Class
End Namespace
