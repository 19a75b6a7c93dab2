' Lets the user check, from the LDAP server screen, whether the server handed to SetData accepts a
' TCP connection. The click handler reads the port and time-out from that server object, falling
' back to defaults when they do not parse, and calls the shared TestConnection. TestConnection
' returns "" on success or a message resource key. The result is shown as an information box or
' through CMessageBox, and DataChanged is raised after each test. TitleText and HelpText only set
' label texts, and the login and domain boxes are plain text boxes that the owner fills and reads.
Namespace GUI.Setting.Address.UserControl
    ''' <summary>
    ''' Connection test of an LDAP server (the LDAP server screen): the login name and domain the
    ''' screen copies in from its authentication settings, and a button that tries to reach the
    ''' server set with SetData (its address and port, or SSL port when SSL is on) and says whether
    ''' it answered.
    ''' </summary>
    Public Class UCtlDetailButton
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised by the connect button after a test has run, whatever its result.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend lblTitle_Acs As Label
        Friend lblLoginName As Label
        Friend txtLoginName As TextBox
        Friend lblDomainName As Label
        Friend txtDomainName As TextBox
        Friend WithEvents btnConnect_Acs As Button
        Friend lblDetail As Label

        ''' <summary>
        ''' Set only by SetData; while it is Nothing the connect button does nothing.
        ''' </summary>
        Private myServer As DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer

        Public Sub New()
            MyBase.New()
            Me.lblTitle_Acs = New Label With {.Name = "lblTitle_Acs"}
            Me.lblLoginName = New Label With {.Name = "lblLoginName", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailButton.lblLoginName")}
            Me.txtLoginName = New TextBox With {.Name = "txtLoginName"}
            Me.lblDomainName = New Label With {.Name = "lblDomainName", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailButton.lblDomainName")}
            Me.txtDomainName = New TextBox With {.Name = "txtDomainName"}
            Me.btnConnect_Acs = New Button With {.Name = "btnConnect_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailButton.btnConnect_Acs")}
            Me.lblDetail = New Label With {.Name = "lblDetail"}
            Me.lblTitle_Acs.SetBounds(0, 0, 404, 20)
            Me.lblLoginName.SetBounds(16, 28, 160, 20)
            Me.txtLoginName.SetBounds(180, 26, 220, 20)
            Me.lblDomainName.SetBounds(16, 56, 160, 20)
            Me.txtDomainName.SetBounds(180, 54, 220, 20)
            Me.btnConnect_Acs.SetBounds(180, 84, 120, 26)
            Me.lblDetail.SetBounds(0, 118, 404, 40)
            Me.Controls.AddRange(New Control() {Me.lblTitle_Acs, Me.lblLoginName, Me.txtLoginName, Me.lblDomainName, Me.txtDomainName, Me.btnConnect_Acs, Me.lblDetail})
            Me.Size = New Drawing.Size(404, 160)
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

        ''' <summary>The server to test (the screen's entry of the device's LDAP server list).</summary>
        Public Sub SetData(ByVal objServer As DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer)
            myServer = objServer
        End Sub

        ''' <summary>
        ''' Tries a TCP connection to the server's LDAP port within its time-out (seconds, 5 when
        ''' not set). Returns "" when the server answered, otherwise the reason.
        ''' </summary>
        Friend Shared Function TestConnection(ByVal strAddress As String, ByVal intPort As Integer, ByVal intTimeOutSeconds As Integer) As String
            ' An empty or Nothing address returns the no-address key without touching the network.
            ' Every key returned here is handed to ShowErrorMsg by the click handler.
            If String.IsNullOrEmpty(strAddress) Then Return "Error_LdapConnectTest_NoAddress"
            Try
                Using objClient As New Net.Sockets.TcpClient()
                    ' Starts the connection in the background so the wait below is bounded by the
                    ' given time-out rather than by the socket's own.
                    Dim objResult As IAsyncResult = objClient.BeginConnect(strAddress, intPort, Nothing, Nothing)
                    ' When the wait ends first, the time-out key is returned, and leaving the
                    ' Using block disposes the client with the attempt still pending.
                    If Not objResult.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(intTimeOutSeconds)) Then Return "Error_LdapConnectTest_TimeOut"
                    ' EndConnect throws when the connection was refused or failed, and the Catch
                    ' turns that into the failed key.
                    objClient.EndConnect(objResult)
                End Using
                Return ""
            Catch ex As Exception
                Return "Error_LdapConnectTest_Failed"
            End Try
        End Function

        Private Sub btnConnect_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConnect_Acs.Click
            If myServer Is Nothing Then Return
            Dim intPort As Integer
            ' Uses the SSL port when SSL is on, otherwise the plain port. A value that is not a
            ' whole number falls back to 636 with SSL or 389 without, e.g. SSL on with SslPortNo
            ' "" tries 636.
            If Not Integer.TryParse(If(myServer.IsSslOn, myServer.SslPortNo, myServer.PortNo), intPort) Then intPort = If(myServer.IsSslOn, 636, 389)
            Dim intTimeOut As Integer
            ' A time-out that does not parse, or is zero or negative, becomes 5 seconds, e.g. "0",
            ' "-3" or "abc" all give 5.
            If Not Integer.TryParse(myServer.TimeOut, intTimeOut) OrElse intTimeOut <= 0 Then intTimeOut = 5
            Dim strResult As String
            Me.Cursor = Cursors.WaitCursor
            ' The Finally restores the normal cursor even if an exception leaves TestConnection.
            Try
                strResult = TestConnection(myServer.ServerAddress, intPort, intTimeOut)
            Finally
                Me.Cursor = Cursors.Default
            End Try
            Dim objMessageBox As New Library.CMessageBox(Me.lblTitle_Acs.Text)
            If strResult = "" Then
                MessageBox.Show(Me, CResource.GetResource("Message_LdapConnectTest_Success"), Me.lblTitle_Acs.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' The error text gets the server address and the port actually tried, joined by a
                ' colon, e.g. the address followed by ":389".
                objMessageBox.ShowErrorMsg(strResult, myServer.ServerAddress & ":" & intPort.ToString())
            End If
            RaiseEvent DataChanged(Me, e)
        End Sub
    End Class
End Namespace
