Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Caption of the middle pane of the authentication screen (pnlMiddle), shown while the screen's
''' setting list is hidden: it says where the authentication servers are set.
''' </summary>
Public Class UCtlMiddleAuthServer
    Inherits System.Windows.Forms.UserControl

    Friend lblTitle_Acs As Label
    Friend lblDetail As Label

    Public Sub New()
        MyBase.New()
        Me.lblTitle_Acs = New Label With {.Name = "lblTitle_Acs", .Text = CResource.GetResource("AuthSetting_MiddleAuthServer_Title")}
        Me.lblDetail = New Label With {.Name = "lblDetail", .Text = CResource.GetResource("AuthSetting_MiddleAuthServer_Detail")}
        Me.lblTitle_Acs.SetBounds(0, 0, 252, 20)
        Me.lblDetail.SetBounds(0, 24, 252, 60)
        Me.Controls.AddRange(New Control() {Me.lblTitle_Acs, Me.lblDetail})
        Me.Size = New Drawing.Size(252, 92)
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
End Class
End Namespace
