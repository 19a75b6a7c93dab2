' Holds one loaded on/off value and reports it back. SetData records the loaded state, GetData
' returns the live check box only while the control is enabled, and GetText and GetValue both
' build on GetData. GetText uses the on and off messages that InitControl in the other part of the
' class stores, and falls back to a resource lookup when none were given.
Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' One on/off admin setting: a check box (TitleText) with an explanation under it (HelpText).
    ''' SetData keeps the loaded value, which a disabled control keeps reporting.
    ''' </summary>
    Public Class UCtlAdminCheck
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents lblDetail As System.Windows.Forms.Label
        Private myOriginalCheck As Boolean

        Public Sub New()
            MyBase.New()
            chkData_Acs = New System.Windows.Forms.CheckBox
            lblDetail = New System.Windows.Forms.Label
            chkData_Acs.Name = "chkData_Acs"
            chkData_Acs.Dock = DockStyle.Top
            chkData_Acs.Height = 24
            lblDetail.Name = "lblDetail"
            lblDetail.Dock = DockStyle.Fill
            ' The Fill label is added before the Top check box, so docking gives the check box the
            ' top strip and the label the space below it.
            Me.Controls.Add(lblDetail)
            Me.Controls.Add(chkData_Acs)
        End Sub

        Public Property TitleText() As String
            Get
                Return chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                chkData_Acs.Text = Value
            End Set
        End Property

        Public Property HelpText() As String
            Get
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property

        Public Sub SetData(ByVal _Checked As Boolean)
            myOriginalCheck = _Checked
            chkData_Acs.Checked = _Checked
        End Sub

        Public Function GetData() As Boolean
            If Enabled Then
                Return chkData_Acs.Checked
            End If
            Return myOriginalCheck
        End Function

        ''' <summary>The value as shown in the setting list (the function's on/off text).</summary>
        Public Function GetText() As String
            ' Without InitControl the messages are Nothing, so the resource texts Function_On or
            ' Function_Off are looked up instead, with On or Off passed as the last argument.
            If myOnMessage IsNot Nothing Then
                Return If(GetData(), myOnMessage, myOffMessage)
            End If
            Return Library.CResource.GetResource(If(GetData(), "Function_On", "Function_Off"), "", If(GetData(), "On", "Off"))
        End Function

        Public Function GetValue() As String
            ' Converting the Boolean gives True or False, which is how the value is compared.
            Return Convert.ToString(GetData())
        End Function

        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
    End Class
End Namespace
