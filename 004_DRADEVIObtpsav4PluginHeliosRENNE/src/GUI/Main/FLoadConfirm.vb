Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main
    ''' <summary>
    ''' 読込確認: asks before the device is read again (toolbar Load). Shows the device the load
    ''' goes to (address, registered name, group) from the management info handed in; OK starts
    ''' the load, Cancel leaves everything as it is. The management info is handed back unchanged.
    ''' </summary>
    Public Class FLoadConfirm
        Inherits Form

        Protected WithEvents lblTitle As New Label
        Protected WithEvents lblMfpAddressLabel As New Label
        Protected WithEvents lblMfpAddress As New Label
        Protected WithEvents lblRegistnameLabel As New Label
        Protected WithEvents lblRegistname As New Label
        Protected WithEvents lblGroupLabel As New Label
        Protected WithEvents lblGroup As New Label
        Protected WithEvents btnOK As New Button
        Protected WithEvents btnCancel As New Button
        Protected WithEvents lnkHelp As New LinkLabel
        Protected ToolTip1 As New ToolTip
        Protected HelpProvider1 As New HelpProvider
        Private myManagementInfo As CDeviceManagementInfo

        Public Sub New(ByVal _HelpFolderPath As String)
            Me.New(_HelpFolderPath, "btnLoad_Acs")
        End Sub

        ''' <summary>Builds the dialog; strOkName is the OK button's name (its resource key).</summary>
        Protected Sub New(ByVal _HelpFolderPath As String, ByVal strOkName As String)
            Me.Name = Me.GetType().Name
            Me.ClientSize = New System.Drawing.Size(400, 200)
            Me.AddLabel(lblTitle, "lblTitle", 8, 8, 380)
            Me.AddLabel(lblMfpAddressLabel, "lblMfpAddressLabel", 16, 40, 140)
            Me.AddLabel(lblMfpAddress, "lblMfpAddress", 160, 40, 228)
            Me.AddLabel(lblRegistnameLabel, "lblRegistnameLabel", 16, 64, 140)
            Me.AddLabel(lblRegistname, "lblRegistname", 160, 64, 228)
            Me.AddLabel(lblGroupLabel, "lblGroupLabel", 16, 88, 140)
            Me.AddLabel(lblGroup, "lblGroup", 160, 88, 228)
            btnOK.Name = strOkName
            btnOK.DialogResult = DialogResult.OK
            btnOK.SetBounds(170, 165, 108, 23)
            btnCancel.Name = "btnCancel"
            btnCancel.DialogResult = DialogResult.Cancel
            btnCancel.SetBounds(284, 165, 108, 23)
            lnkHelp.Name = "lnkHelp"
            lnkHelp.SetBounds(8, 169, 100, 16)
            Me.Controls.AddRange(New Control() {btnOK, btnCancel, lnkHelp})

            'フォームスタイルセット
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, _HelpFolderPath, True)
        End Sub

        Private Sub AddLabel(ByVal lbl As Label, ByVal strName As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer)
            lbl.Name = strName
            lbl.SetBounds(x, y, w, 20)
            lbl.AutoEllipsis = True
            Me.Controls.Add(lbl)
        End Sub

        ''' <summary>
        ''' The management info of the device: setting it shows the device on the dialog.
        ''' </summary>
        Public Property ManagementInfo() As CDeviceManagementInfo
            Get
                Return myManagementInfo
            End Get
            Set(ByVal value As CDeviceManagementInfo)
                myManagementInfo = value
                If value Is Nothing Then Return
                lblMfpAddress.Text = value.HostAddress
                lblRegistname.Text = value.RegisterName
                lblGroup.Text = value.GroupName
            End Set
        End Property

        Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            CFormUtility.DoShowHelp(Me, HelpProvider1)
        End Sub

    End Class
End Namespace
