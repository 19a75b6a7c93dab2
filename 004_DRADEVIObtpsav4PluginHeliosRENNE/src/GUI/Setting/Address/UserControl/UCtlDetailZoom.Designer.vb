' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailZoom
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlDetailZoom))
        Me.lblYFloat_Acs = New System.Windows.Forms.Label()
        Me.lblXFloat_Acs = New System.Windows.Forms.Label()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.chkData_Acs = New System.Windows.Forms.CheckBox()
        Me.txtY = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtX = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.SuspendLayout()
        '
        'lblYFloat_Acs
        '
        Me.lblYFloat_Acs.Location = New System.Drawing.Point(36, 60)
        Me.lblYFloat_Acs.Name = "lblYFloat_Acs"
        Me.lblYFloat_Acs.Size = New System.Drawing.Size(52, 20)
        Me.lblYFloat_Acs.TabIndex = 3
        Me.lblYFloat_Acs.Tag = "03015"
        Me.lblYFloat_Acs.Text = "Y"
        Me.lblYFloat_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblXFloat_Acs
        '
        Me.lblXFloat_Acs.Location = New System.Drawing.Point(36, 36)
        Me.lblXFloat_Acs.Name = "lblXFloat_Acs"
        Me.lblXFloat_Acs.Size = New System.Drawing.Size(52, 20)
        Me.lblXFloat_Acs.TabIndex = 0
        Me.lblXFloat_Acs.Tag = "03014"
        Me.lblXFloat_Acs.Text = "X"
        Me.lblXFloat_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(12, 88)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 77
        Me.pctInformation.TabStop = False
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(36, 92)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(528, 92)
        Me.lblDetail.TabIndex = 6
        Me.lblDetail.Text = ""
        '
        'chkData_Acs
        '
        Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkData_Acs.Location = New System.Drawing.Point(16, 12)
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Size = New System.Drawing.Size(548, 20)
        Me.chkData_Acs.TabIndex = 78
        Me.chkData_Acs.Text = "CheckBox1"
        '
        'txtY
        '
        Me.txtY.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtY.Location = New System.Drawing.Point(92, 60)
        Me.txtY.MaxLength = 32767
        Me.txtY.Name = "txtY"
        Me.txtY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtY.Size = New System.Drawing.Size(244, 20)
        Me.txtY.SupplementText = "Label1"
        Me.txtY.TabIndex = 79
        '
        'txtX
        '
        Me.txtX.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtX.Location = New System.Drawing.Point(92, 36)
        Me.txtX.MaxLength = 32767
        Me.txtX.Name = "txtX"
        Me.txtX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtX.Size = New System.Drawing.Size(244, 20)
        Me.txtX.SupplementText = "Label1"
        Me.txtX.TabIndex = 80
        '
        'UCtlDetailZoom
        '
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.txtY)
        Me.Controls.Add(Me.chkData_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblYFloat_Acs)
        Me.Controls.Add(Me.lblXFloat_Acs)
        Me.Name = "UCtlDetailZoom"
        Me.Size = New System.Drawing.Size(576, 190)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents lblYFloat_Acs As System.Windows.Forms.Label
    Friend WithEvents lblXFloat_Acs As System.Windows.Forms.Label
    Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents txtY As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents txtX As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText

End Class
End Namespace
