' Builds a fixed-layout dialog in code with two radio groups, one for the send mode and one for
' the device type, above a footer with OK, Cancel and a help link. The constructor places every
' control and then passes the form to CFormUtility.SetFormStyle along with the help folder path.
' Each group starts on its first choice, so SendMode reads FAX and DeviceType reads Color until
' the user changes them. AddButtons is Friend Shared, and the other dialogs in this folder call it
' to get the same footer.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main.Controls
    ''' <summary>
    ''' Fax entries of an import into a device set to SIP fax: the user says whether the file's fax
    ''' numbers are sent as fax or as SIP fax (SendMode), and for what kind of device (DeviceType:
    ''' colour or monochrome).
    ''' </summary>
    Public Class FFaxOptionSetting
        Inherits Form

        Protected WithEvents lblDescription As New Label
        Protected WithEvents grpSendModeSelect As New GroupBox
        Protected WithEvents rdoFax_Acs As New RadioButton
        Protected WithEvents rdoSipFax_Acs As New RadioButton
        Protected WithEvents grpDeviceTypeSelect As New GroupBox
        Protected WithEvents rdoDeviceTypeColor_Acs As New RadioButton
        Protected WithEvents rdoDeviceTypeMono_Acs As New RadioButton
        Protected WithEvents pnlButtons_No As New Panel
        Protected WithEvents btnOK As New Button
        Protected WithEvents btnCancel As New Button
        Protected WithEvents lnkHelp As New LinkLabel
        Protected ToolTip1 As New ToolTip
        Protected HelpProvider1 As New HelpProvider
        Protected myParameterInfo As CParameterInfo

        Public Sub New(ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            Me.Name = "FFaxOptionSetting"
            Me.ClientSize = New System.Drawing.Size(400, 240)
            lblDescription.Name = "lblDescription"
            lblDescription.SetBounds(8, 8, 384, 36)
            ' The description spans 8 to 44. Groups 60 high at tops 52 and 120 leave an 8-pixel
            ' gap between them, because 52 + 60 = 112 and 120 - 112 = 8.
            AddGroup(grpSendModeSelect, "grpSendModeSelect", 52, rdoFax_Acs, "rdoFax_Acs", rdoSipFax_Acs, "rdoSipFax_Acs")
            AddGroup(grpDeviceTypeSelect, "grpDeviceTypeSelect", 120, rdoDeviceTypeColor_Acs, "rdoDeviceTypeColor_Acs", rdoDeviceTypeMono_Acs, "rdoDeviceTypeMono_Acs")
            ' The footer is docked to the bottom at 36 high, so in the 240-high client area it
            ' starts at 204, below the second group, which ends at 180.
            AddButtons(Me, pnlButtons_No, btnOK, btnCancel, lnkHelp)
            Me.Controls.Add(lblDescription)
            ' btnOK and btnCancel are passed here after AddButtons has already given them their
            ' DialogResult values.
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, objParameterInfo.HelpFolderPath, True)
        End Sub

        ''' <summary>A group box with two radio buttons, the first one checked.</summary>
        Protected Sub AddGroup(ByVal grp As GroupBox, ByVal strName As String, ByVal intTop As Integer, _
                               ByVal rdo1 As RadioButton, ByVal strName1 As String, ByVal rdo2 As RadioButton, ByVal strName2 As String)
            grp.Name = strName
            grp.SetBounds(8, intTop, 384, 60)
            rdo1.Name = strName1
            rdo1.SetBounds(12, 24, 170, 24)
            ' Only the first button is checked, and that sets the group's default. The two buttons
            ' share one group box, so picking either clears the other.
            rdo1.Checked = True
            rdo2.Name = strName2
            ' 196 = 12 + 170 + 14, so the second button sits beside the first with a 14-pixel gap.
            rdo2.SetBounds(196, 24, 170, 24)
            grp.Controls.AddRange(New Control() {rdo1, rdo2})
            Me.Controls.Add(grp)
        End Sub

        ''' <summary>The footer panel with OK, Cancel and the help link.</summary>
        Friend Shared Sub AddButtons(ByVal frm As Form, ByVal pnl As Panel, ByVal btnOK As Button, ByVal btnCancel As Button, ByVal lnkHelp As LinkLabel)
            ' The panel is renamed to the same fixed name whatever field the calling form holds it
            ' in.
            pnl.Name = "pnlButtons_No"
            pnl.Dock = DockStyle.Bottom
            pnl.Height = 36
            btnOK.Name = "btnOK"
            ' Setting DialogResult on the buttons lets a form shown with ShowDialog close with OK
            ' or Cancel without a click handler.
            btnOK.DialogResult = DialogResult.OK
            btnOK.SetBounds(170, 6, 108, 23)
            ' The buttons end at 278 and 392, which leaves an 8-pixel margin in a 400-wide form.
            ' The right and bottom anchors keep them against that edge if the panel widens.
            btnOK.Anchor = AnchorStyles.Right Or AnchorStyles.Bottom
            btnCancel.Name = "btnCancel"
            btnCancel.DialogResult = DialogResult.Cancel
            btnCancel.SetBounds(284, 6, 108, 23)
            btnCancel.Anchor = AnchorStyles.Right Or AnchorStyles.Bottom
            lnkHelp.Name = "lnkHelp"
            lnkHelp.SetBounds(8, 10, 100, 16)
            pnl.Controls.AddRange(New Control() {btnOK, btnCancel, lnkHelp})
            frm.Controls.Add(pnl)
        End Sub

        ''' <summary>Fax or SIP fax, as chosen.</summary>
        Public ReadOnly Property SendMode() As CEnumDefine.SendModeType
            Get
                ' SIP fax is returned only when its button is checked. Any other state, including
                ' neither button checked, gives FAX.
                If rdoSipFax_Acs.Checked Then
                    Return CEnumDefine.SendModeType.SipFax
                End If
                Return CEnumDefine.SendModeType.FAX
            End Get
        End Property

        ''' <summary>Colour or monochrome device, as chosen.</summary>
        Public ReadOnly Property DeviceType() As CEnumDefine.TargetModelType
            Get
                ' Monochrome is returned only when its button is checked. Otherwise the result is
                ' Color.
                If rdoDeviceTypeMono_Acs.Checked Then
                    Return CEnumDefine.TargetModelType.Monochrome
                End If
                Return CEnumDefine.TargetModelType.Color
            End Get
        End Property

    End Class
End Namespace
