' Edits one start/end address pair in a modal dialog and writes the result into the object the
' caller handed in. The caller assigns FilteringAddressRange, which fills both text boxes, then
' shows the form and reads the same property back after OK. On OK, btnOK_Click validates the
' trimmed texts through IsValidRange, which uses ToNumber to turn each dotted address into a
' single comparable number. If validation fails, an error box appears and the dialog stays open.
' Cancel closes through the button's DialogResult and leaves the object untouched, because only
' the OK path writes to it.
Namespace GUI.MdiChild.AuthSetting
    ''' <summary>
    ''' Edits one IP address range of the authentication screen's IP filtering list (start and end
    ''' address). The caller hands in a copy (FilteringAddressRange) and takes it back after OK;
    ''' IsModified says whether anything changed. Both addresses are empty (no range) or both are
    ''' IPv4 addresses with the start not after the end.
    ''' </summary>
    Public Class FIpFilteringEdit
        Inherits System.Windows.Forms.Form

        Friend lblStartAddress_Acs As Label
        Friend txtStartAddress As TextBox
        Friend lblEndAddress_Acs As Label
        Friend txtEndAddress As TextBox
        Friend pnlButtons As Panel
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend ToolTip1 As ToolTip

        ''' <summary>
        ''' This is the reference given to the FilteringAddressRange setter, and btnOK_Click assigns
        ''' StartAddress and EndAddress on it directly.
        ''' </summary>
        Private myRange As DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange
        Private myIsModified As Boolean

        Public Property ParameterInfo As CParameterInfo

        ''' <summary>
        ''' Assign this before showing the dialog: btnOK_Click compares against and writes to
        ''' myRange, and this setter is the only code that fills the text boxes.
        ''' </summary>
        Public Property FilteringAddressRange() As DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange
            Get
                Return myRange
            End Get
            Set(ByVal Value As DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange)
                myRange = Value
                Me.txtStartAddress.Text = Value.StartAddress
                Me.txtEndAddress.Text = Value.EndAddress
            End Set
        End Property

        ''' <summary>True after OK when the start or end address differs from what was handed in.</summary>
        Public ReadOnly Property IsModified() As Boolean
            Get
                Return myIsModified
            End Get
        End Property

        Public Sub New()
            MyBase.New()
            Me.lblStartAddress_Acs = New Label With {.Name = "lblStartAddress_Acs", .Text = CResource.GetResource("GUI.MdiChild.AuthSetting.FIpFilteringEdit.lblStartAddress_Acs")}
            ' Fifteen characters is the longest dotted IPv4 text: four three-digit parts and three
            ' dots.
            Me.txtStartAddress = New TextBox With {.Name = "txtStartAddress", .MaxLength = 15}
            Me.lblEndAddress_Acs = New Label With {.Name = "lblEndAddress_Acs", .Text = CResource.GetResource("GUI.MdiChild.AuthSetting.FIpFilteringEdit.lblEndAddress_Acs")}
            Me.txtEndAddress = New TextBox With {.Name = "txtEndAddress", .MaxLength = 15}
            Me.pnlButtons = New Panel With {.Name = "pnlButtons", .Dock = DockStyle.Bottom, .Height = 40}
            Me.btnOK = New Button With {.Name = "btnOK"}
            ' btnOK has no DialogResult, so the form closes on OK only when btnOK_Click sets one
            ' after validation passes. Cancel closes at once.
            Me.btnCancel = New Button With {.Name = "btnCancel", .DialogResult = DialogResult.Cancel}
            Me.ToolTip1 = New ToolTip
            Me.lblStartAddress_Acs.SetBounds(12, 16, 160, 20)
            Me.txtStartAddress.SetBounds(176, 14, 200, 20)
            Me.lblEndAddress_Acs.SetBounds(12, 46, 160, 20)
            Me.txtEndAddress.SetBounds(176, 44, 200, 20)
            Me.btnOK.SetBounds(196, 8, 92, 26)
            Me.btnCancel.SetBounds(296, 8, 92, 26)
            Me.pnlButtons.Controls.AddRange(New Control() {Me.btnOK, Me.btnCancel})
            Me.Controls.AddRange(New Control() {Me.lblStartAddress_Acs, Me.txtStartAddress, Me.lblEndAddress_Acs, Me.txtEndAddress, Me.pnlButtons})
            Me.Name = "FIpFilteringEdit"
            Me.Text = CResource.GetResource("GUI.MdiChild.AuthSetting.FIpFilteringEdit")
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterParent
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.AcceptButton = Me.btnOK
            Me.CancelButton = Me.btnCancel
            Me.ClientSize = New Drawing.Size(400, 120)
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            Dim strStart As String = Me.txtStartAddress.Text.Trim()
            Dim strEnd As String = Me.txtEndAddress.Text.Trim()
            If Not IsValidRange(strStart, strEnd) Then
                ' The form caption is used as the title when no ParameterInfo was assigned.
                Dim strTitle As String = If(Me.ParameterInfo Is Nothing, Me.Text, Me.ParameterInfo.MessageBoxTitle)
                Call New Library.CMessageBox(strTitle).ShowErrorMsg("Error_IPAddressRange", "")
                Me.txtStartAddress.Focus()
                Return
            End If
            ' The comparison uses the trimmed texts, so adding spaces alone does not count as a
            ' change.
            myIsModified = (strStart <> myRange.StartAddress OrElse strEnd <> myRange.EndAddress)
            myRange.StartAddress = strStart
            myRange.EndAddress = strEnd
            Me.DialogResult = DialogResult.OK
        End Sub

        ''' <summary>Both empty, or two IPv4 addresses in ascending order.</summary>
        Friend Shared Function IsValidRange(ByVal strStart As String, ByVal strEnd As String) As Boolean
            ' Two empty boxes mean no range. If only one box is empty, the check fails, because
            ' ToNumber("") splits into one part and returns -1.
            If strStart = "" AndAlso strEnd = "" Then Return True
            Dim lngStart As Long = ToNumber(strStart)
            Dim lngEnd As Long = ToNumber(strEnd)
            Return lngStart >= 0 AndAlso lngEnd >= 0 AndAlso lngStart <= lngEnd
        End Function

        Private Shared Function ToNumber(ByVal strAddress As String) As Long
            Dim aryParts As String() = strAddress.Split("."c)
            ' -1 marks a malformed address. It cannot clash with a real result, because valid
            ' addresses give 0 or more.
            If aryParts.Length <> 4 Then Return -1
            Dim lngValue As Long = 0
            For Each strPart As String In aryParts
                Dim intPart As Integer
                ' Each part must parse as an integer from 0 to 255. An empty part, as in "1..2.3",
                ' fails TryParse.
                If Not Integer.TryParse(strPart, intPart) OrElse intPart < 0 OrElse intPart > 255 Then Return -1
                lngValue = lngValue * 256 + intPart
            Next
            Return lngValue
        End Function
    End Class
End Namespace
