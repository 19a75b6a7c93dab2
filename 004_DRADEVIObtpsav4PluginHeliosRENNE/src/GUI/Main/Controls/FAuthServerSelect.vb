Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main.Controls
    ''' <summary>
    ''' Users imported from a directory server while the device has several authentication servers
    ''' registered: the user picks the server the users belong to. The list holds the registered
    ''' servers (IsEntry) by name; the one whose address is the importer's server (TargerIp) is
    ''' selected first.
    ''' </summary>
    Public Class FAuthServerSelect
        Inherits Form

        Protected WithEvents lblDescription As New Label
        Protected WithEvents Label1 As New Label
        Protected WithEvents lstServer As New ListBox
        Protected WithEvents pnlButtons_No As New Panel
        Protected WithEvents btnOK As New Button
        Protected WithEvents btnCancel As New Button
        Protected WithEvents lnkHelp As New LinkLabel
        Protected ToolTip1 As New ToolTip
        Protected HelpProvider1 As New HelpProvider
        Private myParameterInfo As CParameterInfo
        Private myAuthServerList As CAuthenticationServerInfoList

        ''' <summary>The address of the server the users were imported from.</summary>
        Public Property TargerIp As System.Net.IPAddress

        Public Sub New(ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            Me.Name = "FAuthServerSelect"
            Me.ClientSize = New System.Drawing.Size(400, 240)
            lblDescription.Name = "lblDescription"
            lblDescription.SetBounds(8, 8, 384, 36)
            Label1.Name = "Label1"
            Label1.SetBounds(8, 48, 384, 20)
            lstServer.Name = "lstServer"
            lstServer.SetBounds(8, 70, 384, 120)
            Me.Controls.AddRange(New Control() {lblDescription, Label1, lstServer})
            FFaxOptionSetting.AddButtons(Me, pnlButtons_No, btnOK, btnCancel, lnkHelp)
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, objParameterInfo.HelpFolderPath, True)
            btnOK.Enabled = False
        End Sub

        ''' <summary>The device's authentication servers; the registered ones are listed.</summary>
        Public Property AuthServerList() As CAuthenticationServerInfoList
            Get
                Return myAuthServerList
            End Get
            Set(ByVal value As CAuthenticationServerInfoList)
                myAuthServerList = value
                lstServer.Items.Clear()
                If value Is Nothing Then Return
                For i As Integer = 0 To value.Count - 1
                    If value(i).IsEntry Then
                        lstServer.Items.Add(value(i).ServerName)
                        If TargerIp IsNot Nothing AndAlso myParameterInfo.GetDomainName(value(i)) = TargerIp.ToString() Then
                            lstServer.SelectedIndex = lstServer.Items.Count - 1
                        End If
                    End If
                Next
                If lstServer.SelectedIndex < 0 AndAlso lstServer.Items.Count > 0 Then
                    lstServer.SelectedIndex = 0
                End If
            End Set
        End Property

        ''' <summary>The name of the chosen server.</summary>
        Public ReadOnly Property SelectedAuthServerName() As String
            Get
                Return Convert.ToString(lstServer.SelectedItem)
            End Get
        End Property

        Private Sub lstServer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstServer.SelectedIndexChanged
            btnOK.Enabled = (lstServer.SelectedIndex >= 0)
        End Sub

    End Class
End Namespace
