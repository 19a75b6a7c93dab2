' Collects import options in three groups. Each group is enabled only when the constructor's flags
' say the file holds entries of that kind. A disabled group keeps its defaults (colour, boxes
' clear). The properties read the controls whatever their enabled state, so for such groups
' callers get those defaults. Each property turns a checked state into 1 or 0 and casts it to the
' enum the data objects use.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main.Controls
    ''' <summary>
    ''' Options for address entries of an imported file whose settings the file does not carry:
    ''' the device type of IP fax / IP address fax entries, FTP passive mode and proxy, WebDAV
    ''' proxy and SSL. Each group is offered only when the file holds entries of that kind (the
    ''' constructor's flags); the choices come back as the data objects' values.
    ''' </summary>
    Public Class FFileImportOptionSetting
        Inherits Form

        Protected WithEvents grpDeviceTypeSelect As New GroupBox
        Protected WithEvents rdoDeviceTypeColor_Acs As New RadioButton
        Protected WithEvents rdoDeviceTypeMono_Acs As New RadioButton
        Protected WithEvents grpFTP As New GroupBox
        Protected WithEvents chkFtpPASV_Acs As New CheckBox
        Protected WithEvents chkFtpProxy_Acs As New CheckBox
        Protected WithEvents grpWebDAV As New GroupBox
        Protected WithEvents chkWebDAVProxy_Acs As New CheckBox
        Protected WithEvents chkWebDAVSsl_Acs As New CheckBox
        Protected WithEvents pnlButtons_No As New Panel
        Protected WithEvents btnOK As New Button
        Protected WithEvents btnCancel As New Button
        Protected WithEvents lnkHelp As New LinkLabel
        Protected ToolTip1 As New ToolTip
        Protected HelpProvider1 As New HelpProvider

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal bIPFax As Boolean, ByVal bIPAddressFax As Boolean, ByVal bFtp As Boolean, ByVal bWebDav As Boolean)
            Me.Name = "FFileImportOptionSetting"
            Me.ClientSize = New System.Drawing.Size(400, 240)
            ' The device-type group serves both fax kinds. For example, bIPFax False with
            ' bIPAddressFax True gives True, and the group is enabled.
            AddGroup(grpDeviceTypeSelect, "grpDeviceTypeSelect", 8, rdoDeviceTypeColor_Acs, "rdoDeviceTypeColor_Acs", rdoDeviceTypeMono_Acs, "rdoDeviceTypeMono_Acs", bIPFax Or bIPAddressFax)
            ' This AddGroup checks nothing, so the colour default is set here. Without it, neither
            ' button would be checked and DeviceType would still read 0.
            rdoDeviceTypeColor_Acs.Checked = True
            ' Tops 8, 72 and 136 with a height of 58 leave 6-pixel gaps (8 + 58 = 66, 72 - 66 =
            ' 6). The last group ends at 194, above the footer that starts at 240 - 36 = 204.
            AddGroup(grpFTP, "grpFTP", 72, chkFtpPASV_Acs, "chkFtpPASV_Acs", chkFtpProxy_Acs, "chkFtpProxy_Acs", bFtp)
            AddGroup(grpWebDAV, "grpWebDAV", 136, chkWebDAVProxy_Acs, "chkWebDAVProxy_Acs", chkWebDAVSsl_Acs, "chkWebDAVSsl_Acs", bWebDav)
            FFaxOptionSetting.AddButtons(Me, pnlButtons_No, btnOK, btnCancel, lnkHelp)
            ' Of the parameter info, only its help folder path is used. This form does not keep
            ' it.
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, objParameterInfo.HelpFolderPath, True)
        End Sub

        ''' <summary>
        ''' Taking ButtonBase lets one helper lay out both the radio buttons and the check boxes.
        ''' </summary>
        Private Sub AddGroup(ByVal grp As GroupBox, ByVal strName As String, ByVal intTop As Integer, _
                             ByVal ctl1 As ButtonBase, ByVal strName1 As String, ByVal ctl2 As ButtonBase, ByVal strName2 As String, ByVal bEnabled As Boolean)
            grp.Name = strName
            grp.SetBounds(8, intTop, 384, 58)
            ctl1.Name = strName1
            ctl1.SetBounds(12, 22, 170, 24)
            ctl2.Name = strName2
            ctl2.SetBounds(196, 22, 170, 24)
            grp.Controls.AddRange(New Control() {ctl1, ctl2})
            ' Disabling the group box also disables both of its children, so the user cannot
            ' change them.
            grp.Enabled = bEnabled
            Me.Controls.Add(grp)
        End Sub

        ''' <summary>0 = colour (the device is an MFP), 1 = monochrome / other device.</summary>
        Public ReadOnly Property DeviceType() As CEnumDefine.TargetModelType
            Get
                ' The numbers are cast straight to the enum, so the mapping depends on its numeric
                ' values. Monochrome checked gives 1; otherwise the result is 0.
                Return CType(If(rdoDeviceTypeMono_Acs.Checked, 1, 0), CEnumDefine.TargetModelType)
            End Get
        End Property

        ''' <summary>FTP passive mode: 1 when checked, 0 when not.</summary>
        Public ReadOnly Property FtpPASV() As CEnumDefine.UsePassiveModeType
            Get
                Return CType(If(chkFtpPASV_Acs.Checked, 1, 0), CEnumDefine.UsePassiveModeType)
            End Get
        End Property

        ''' <summary>
        ''' Same 1 or 0 mapping as FtpPASV, cast to the proxy enum.
        ''' </summary>
        Public ReadOnly Property FtpProxy() As CEnumDefine.UseProxyType
            Get
                Return CType(If(chkFtpProxy_Acs.Checked, 1, 0), CEnumDefine.UseProxyType)
            End Get
        End Property

        ''' <summary>
        ''' The WebDAV box maps the same way: checked gives 1 and clear gives 0.
        ''' </summary>
        Public ReadOnly Property WebDAVProxy() As CEnumDefine.UseProxyType
            Get
                Return CType(If(chkWebDAVProxy_Acs.Checked, 1, 0), CEnumDefine.UseProxyType)
            End Get
        End Property

        ''' <summary>
        ''' Checked gives 1 and clear gives 0, cast to the same enum type as the proxy settings.
        ''' </summary>
        Public ReadOnly Property WebDAVSsl() As CEnumDefine.UseProxyType
            Get
                Return CType(If(chkWebDAVSsl_Acs.Checked, 1, 0), CEnumDefine.UseProxyType)
            End Get
        End Property

    End Class
End Namespace
