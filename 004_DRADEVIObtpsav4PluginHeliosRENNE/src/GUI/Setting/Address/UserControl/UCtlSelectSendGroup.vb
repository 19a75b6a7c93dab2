' Maps a send group string, "Scan" or "Fax", onto two radio buttons and back, and raises
' SendGroupChanged when a button becomes checked. ObjectToGUI also triggers that event whenever it
' changes which button is checked, so listeners see loads as well as user clicks.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
    Public Class UCtlSelectSendGroup

        Public Delegate Sub SendGroupEventHandler(ByVal sendGroupType As Device.Common.CEnumDefine.SendGroupType)

        ''' <summary>
        ''' Raised once per switch, for the button that became checked.
        ''' </summary>
        Public Event SendGroupChanged As SendGroupEventHandler

        Public Sub ObjectToGUI(ByVal strSendGroup As String)
            ' Any other string leaves both buttons as they were.
            Select Case strSendGroup
                Case "Scan"
                    rdoScanGroup_Acs.Checked = True
                    rdoFaxGroup_Acs.Checked = False

                Case "Fax"
                    rdoScanGroup_Acs.Checked = False
                    rdoFaxGroup_Acs.Checked = True

            End Select
        End Sub

        Public Sub GUIToObject(ByRef strSendGroup As String)
            ' Returns "Fax" whenever Scan is not checked, including when neither button is
            ' checked.
            If rdoScanGroup_Acs.Checked Then
                strSendGroup = "Scan"
            Else
                strSendGroup = "Fax"
            End If
        End Sub

        Public Sub InitControl(ByRef objToolTip As ToolTip)
            'rdoScanGroup_Acs
            CRadioButton.InitControl(rdoScanGroup_Acs, objToolTip)
            'rdoFaxGroup_Acs
            CRadioButton.InitControl(rdoFaxGroup_Acs, objToolTip)
        End Sub

        Private Sub DoCheckChangedEvent(ByVal blnChecked As Boolean, ByVal objSendGroupType As Device.Common.CEnumDefine.SendGroupType)
            ' A switch fires CheckedChanged on both buttons; the button losing its check is
            ' ignored here, so listeners receive only the newly chosen group.
            If blnChecked Then
                RaiseEvent SendGroupChanged(objSendGroupType)
            End If
        End Sub

        Private Sub rdoFaxGroup_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFaxGroup_Acs.CheckedChanged
            DoCheckChangedEvent(rdoFaxGroup_Acs.Checked, Device.Common.CEnumDefine.SendGroupType.Fax)
        End Sub

        Private Sub rdoScanGroup_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoScanGroup_Acs.CheckedChanged
            DoCheckChangedEvent(rdoScanGroup_Acs.Checked, Device.Common.CEnumDefine.SendGroupType.Scan)
        End Sub

        Public Property ScanGroupEnabled() As Boolean
            Get
                ' The Enabled state passes straight through to the Scan button, and the Fax
                ' property below does the same for its button.
                Return rdoScanGroup_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoScanGroup_Acs.Enabled = value
            End Set
        End Property

        Public Property FaxGroupEnabled() As Boolean
            Get
                Return rdoFaxGroup_Acs.Enabled
            End Get
            Set(ByVal value As Boolean)
                rdoFaxGroup_Acs.Enabled = value
            End Set
        End Property
    End Class
End Namespace
