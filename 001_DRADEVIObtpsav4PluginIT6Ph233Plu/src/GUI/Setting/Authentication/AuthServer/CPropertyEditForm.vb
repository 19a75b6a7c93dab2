' A base dialog lays out one label and one text box per member name, then uses late binding
' (CallByName) to read those members from the edited object into the boxes. On OK it first writes
' the text into a copy from the object's Copy method and runs the shared validator on that copy.
' Only when validation passes does it write the same text into the edited object itself and set
' OK. Each subclass supplies its member list in its constructor. Its typed property setter loads
' the object, so it must be set after construction and before showing.
Namespace GUI.Setting.Authentication.AuthServer
    ''' <summary>
    ''' Edit dialog for a server-group entry: one text box per setting of the entry (named as the
    ''' entry's member, titled by its "ColumnName_" resource), filled from the entry on show and
    ''' written back on OK after the validator accepts it. The entry edited is a copy; the caller
    ''' takes it from the Edit... property.
    ''' </summary>
    Public MustInherit Class CPropertyEditForm
        Inherits System.Windows.Forms.Form

        Friend WithEvents pnlMain As TableLayoutPanel
        Friend WithEvents pnlFooter As Panel
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend WithEvents ToolTip1 As ToolTip
        Protected myParameterInfo As CParameterInfo
        Protected myDeviceInfo As DataObjectV751.CDevice
        Protected myEditInfo As Object
        ''' <summary>
        ''' Keyed by member name. A name repeated in aryMembers adds a second label and box, but
        ''' only the last box is kept here and read or written.
        ''' </summary>
        Private myTextBoxes As New Dictionary(Of String, TextBox)
        Private myMessageBox As Library.CMessageBox

        Protected Sub InitForm(ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV751.CDevice, ByVal aryMembers() As String)
            myParameterInfo = objParameterInfo
            myDeviceInfo = objDeviceInfo
            myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)
            ' Two columns, with label then box added in turn, put each member on its own row.
            pnlMain = New TableLayoutPanel With {.Name = "pnlMain", .Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(12)}
            pnlFooter = New Panel With {.Name = "pnlFooter", .Dock = DockStyle.Bottom, .Height = 40}
            ' OK has no DialogResult, so clicking it does not close the form by itself.
            ' btnOK_Click sets the result only after validation passes.
            btnOK = New Button With {.Name = "btnOK"}
            btnCancel = New Button With {.Name = "btnCancel", .DialogResult = DialogResult.Cancel}
            ToolTip1 = New ToolTip
            btnOK.SetBounds(252, 8, 108, 26)
            btnCancel.SetBounds(368, 8, 108, 26)
            pnlFooter.Controls.AddRange(New Control() {btnOK, btnCancel})
            For Each strMember As String In aryMembers
                Dim objText As New TextBox With {.Name = "txt" & strMember, .Width = 260}
                ' The label text comes from the resource key "ColumnName_" plus the member, for
                ' example "ColumnName_TimeOut".
                pnlMain.Controls.Add(New Label With {.Name = "lbl" & strMember, .AutoSize = True, .Text = Library.CResource.GetResource("ColumnName_" & strMember, "", strMember)})
                pnlMain.Controls.Add(objText)
                myTextBoxes(strMember) = objText
            Next
            Me.Controls.Add(pnlMain)
            Me.Controls.Add(pnlFooter)
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ToolTip1, Nothing, objParameterInfo.HelpFolderPath, True)
        End Sub

        ''' <summary>
        ''' Keeps the caller's object by reference, not a copy, so a successful OK changes the
        ''' caller's object. It needs InitForm first, because it walks myTextBoxes. A member value
        ''' of Nothing shows as "".
        ''' </summary>
        Protected Sub SetEditInfo(ByVal objInfo As Object)
            myEditInfo = objInfo
            For Each objPair As KeyValuePair(Of String, TextBox) In myTextBoxes
                objPair.Value.Text = Convert.ToString(CallByName(objInfo, objPair.Key, CallType.Get))
            Next
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' The copy receives the trial values, so a failed check leaves myEditInfo unchanged.
            ' The edited type must expose a public Copy method.
            Dim objCheck As Object = CallByName(myEditInfo, "Copy", CallType.Method)
            For Each objPair As KeyValuePair(Of String, TextBox) In myTextBoxes
                CallByName(objCheck, objPair.Key, CallType.Let, objPair.Value.Text)
            Next
            ' On failure the message is built from the validator's recorded status and pattern
            ' value. The return leaves DialogResult unset, so the form stays open for correction.
            If Not Define.Validater.Execute(objCheck) Then
                myMessageBox.ShowErrorMsgBackDetail(Utility.CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue), Define.Validater.ErrorFormatPatternValue)
                Return
            End If
            ' The same text is written a second time, now into the real object, only after the
            ' copy has passed.
            For Each objPair As KeyValuePair(Of String, TextBox) In myTextBoxes
                CallByName(myEditInfo, objPair.Key, CallType.Let, objPair.Value.Text)
            Next
            Me.DialogResult = DialogResult.OK
        End Sub
    End Class

    ''' <summary>An IC card server group: its name and its two servers.</summary>
    Public Class FEditIccServerGroup
        Inherits CPropertyEditForm

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
            MyBase.New()
            Me.Name = "FEditIccServerGroup"
            ' The order of this array sets the row order on the form.
            InitForm(_ParameterInfo, _DeviceInfo, New String() {"ServerGroupName", "ServerSelect1", "ServerSelect2"})
        End Sub

        Public Property EditIccServerGroupInfo() As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo
            Get
                ' Returns the same object given to the setter, or Nothing if none was set.
                Return CType(myEditInfo, DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo)
            End Get
            Set(ByVal Value As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo)
                SetEditInfo(Value)
            End Set
        End Property
    End Class

    ''' <summary>A server of the IC card server groups: kind, address, time-out and search bases.</summary>
    Public Class FEditIccServerGroupServer
        Inherits CPropertyEditForm

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
            MyBase.New()
            Me.Name = "FEditIccServerGroupServer"
            ' Unlike the simple server form, this list has no PortNo row.
            InitForm(_ParameterInfo, _DeviceInfo, New String() {"ServerKind", "ServerAddress", "TimeOut", "SearchBase"})
        End Sub

        Public Property EditIccServerGroupServerInfo() As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo
            Get
                Return CType(myEditInfo, DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            End Get
            Set(ByVal Value As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
                SetEditInfo(Value)
            End Set
        End Property

        ''' <summary>The server as loaded (kept for the caller's edit marking).</summary>
        Public Property OriginalIccServerGroupServerInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo
    End Class

    ''' <summary>A server of the simple server groups: kind, address, port, time-out and search base.</summary>
    Public Class FEditSimpleServerGroupServer
        Inherits CPropertyEditForm

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
            MyBase.New()
            Me.Name = "FEditSimpleServerGroupServer"
            ' PortNo is the one member this form edits that the IC card server form does not.
            InitForm(_ParameterInfo, _DeviceInfo, New String() {"ServerKind", "ServerAddress", "PortNo", "TimeOut", "SearchBase"})
        End Sub

        Public Property EditSimpleServerGroupServerInfo() As DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo
            Get
                Return CType(myEditInfo, DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
            End Get
            Set(ByVal Value As DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
                SetEditInfo(Value)
            End Set
        End Property

        ''' <summary>The server as loaded (kept for the caller's edit marking).</summary>
        Public Property OriginalSimpleServerGroupServerInfo As DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo
    End Class
End Namespace
