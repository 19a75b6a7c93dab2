Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter

Namespace GUI.UserComponent

    ''' <summary>
    ''' Text entry of the setting screens: a text box (txtData) with a supplement label
    ''' (lblSupplement) after it. InitControl takes the item's define (length, range, necessary), the
    ''' kind of text it accepts, its title label and the label that explains the necessary mark.
    ''' </summary>
    Public Class PsaInputText
        Inherits System.Windows.Forms.UserControl

        ''' <summary>Kinds of text the box accepts (keys outside the kind are refused).</summary>
        Public Enum ControlType
            All
            AlphabetAndNumeric
            AlphabetAndNumericWithSupplement
            Yomigana
            Context
            FaxNumber
            PortNumber
            ValueArea
            ZoomSetting
            AdminFaxID
            AdminSnmpPassword
            AdminBinaryDivision
        End Enum

        Friend WithEvents txtData As System.Windows.Forms.TextBox
        Friend WithEvents lblSupplement As System.Windows.Forms.Label
        Private myControlType As ControlType = ControlType.All

        Public Sub New()
            MyBase.New()
            txtData = New System.Windows.Forms.TextBox
            lblSupplement = New System.Windows.Forms.Label
            txtData.Name = "txtData"
            lblSupplement.Name = "lblSupplement"
            lblSupplement.AutoSize = True
            Me.Controls.Add(txtData)
            Me.Controls.Add(lblSupplement)
            Me.Height = txtData.Height
            LayoutChildren()
        End Sub

        Private Sub LayoutChildren()
            Dim intSupplement As Integer = If(lblSupplement.Text = "", 0, lblSupplement.PreferredWidth + 4)
            txtData.SetBounds(0, 0, Math.Max(Me.Width - intSupplement, 0), txtData.Height)
            lblSupplement.SetBounds(txtData.Right + 4, 3, lblSupplement.PreferredWidth, txtData.Height)
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As System.EventArgs)
            MyBase.OnSizeChanged(e)
            If txtData IsNot Nothing Then
                LayoutChildren()
            End If
        End Sub

        <System.ComponentModel.Browsable(True)> _
        Public Overrides Property Text() As String
            Get
                Return txtData.Text
            End Get
            Set(ByVal Value As String)
                txtData.Text = Value
            End Set
        End Property

        ''' <summary>The text box itself (for callers that switch it on and off apart from the label).</summary>
        Public ReadOnly Property TextControl() As System.Windows.Forms.TextBox
            Get
                Return txtData
            End Get
        End Property

        Public Property MaxLength() As Integer
            Get
                Return txtData.MaxLength
            End Get
            Set(ByVal Value As Integer)
                txtData.MaxLength = Value
            End Set
        End Property

        Public Property PasswordChar() As Char
            Get
                Return txtData.PasswordChar
            End Get
            Set(ByVal Value As Char)
                txtData.PasswordChar = Value
            End Set
        End Property

        Public Property SupplementText() As String
            Get
                Return lblSupplement.Text
            End Get
            Set(ByVal Value As String)
                lblSupplement.Text = Value
                LayoutChildren()
            End Set
        End Property

        Public Property TextReadOnly() As Boolean
            Get
                Return txtData.ReadOnly
            End Get
            Set(ByVal Value As Boolean)
                txtData.ReadOnly = Value
            End Set
        End Property

        ''' <summary>
        ''' Sets the box up from its define item: the maximum length, the range shown after a
        ''' value entry, the necessary mark before the title and the tooltip.
        ''' </summary>
        Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal enmControlType As ControlType, _
                               ByVal objLabelTitle As System.Windows.Forms.Label, ByVal objLabelNecessary As System.Windows.Forms.Label, _
                               ByVal objToolTip As System.Windows.Forms.ToolTip)
            myControlType = enmControlType
            If objDefineItem IsNot Nothing Then
                Dim intMaxLength As Integer
                If Integer.TryParse(objDefineItem.MaxLength, intMaxLength) AndAlso intMaxLength > 0 Then
                    txtData.MaxLength = intMaxLength
                End If
                If (enmControlType = ControlType.ValueArea OrElse enmControlType = ControlType.PortNumber) _
                   AndAlso objDefineItem.Min <> "" AndAlso objDefineItem.Max <> "" Then
                    SupplementText = "(" & objDefineItem.Min & GUI.Common.CConst.AREA_SEPARATER & objDefineItem.Max & ")"
                End If
                If objLabelTitle IsNot Nothing Then
                    CTitle.DispNecessary(objDefineItem, objLabelTitle)
                End If
                If objDefineItem.Necessary AndAlso objLabelNecessary IsNot Nothing Then
                    objLabelNecessary.Visible = True
                End If
            End If
            If objToolTip IsNot Nothing AndAlso objLabelTitle IsNot Nothing Then
                CTitle.DispToolTip(txtData, objToolTip, CTitle.GetItemName(objLabelTitle.Text).Replace(":", ""), _
                                   Library.CResource.GetResource("ToolTipDefault_TextBox", "", ""))
            End If
        End Sub

        ''' <summary>Keys the control type does not accept are dropped (control keys always pass).</summary>
        Private Sub txtData_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtData.KeyPress
            If Char.IsControl(e.KeyChar) Then
                Return
            End If
            Select Case myControlType
                Case ControlType.PortNumber, ControlType.ValueArea, ControlType.AdminBinaryDivision
                    e.Handled = Not Char.IsDigit(e.KeyChar)
                Case ControlType.ZoomSetting
                    e.Handled = Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "."c)
                Case ControlType.FaxNumber, ControlType.AdminFaxID
                    e.Handled = Not (Char.IsDigit(e.KeyChar) OrElse "+-*# P".IndexOf(Char.ToUpper(e.KeyChar)) >= 0)
                Case ControlType.AlphabetAndNumeric, ControlType.AlphabetAndNumericWithSupplement, ControlType.AdminSnmpPassword
                    e.Handled = (AscW(e.KeyChar) < &H20 OrElse AscW(e.KeyChar) > &H7E)
            End Select
        End Sub

        Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtData.TextChanged
            Me.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
            MyBase.OnGotFocus(e)
            txtData.Focus()
        End Sub

    End Class

    ''' <summary>Numeric entry whose shown text is readable as ValueText.</summary>
    Public Class PsaNumeric
        Inherits System.Windows.Forms.NumericUpDown

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New()
            If container IsNot Nothing Then
                container.Add(Me)
            End If
        End Sub

        ''' <summary>The value as shown, with the control's decimal places.</summary>
        Public ReadOnly Property ValueText() As String
            Get
                Return Me.Value.ToString("F" & Me.DecimalPlaces.ToString())
            End Get
        End Property
    End Class

    ''' <summary>Plain text box of the setting dialogs.</summary>
    Public Class PsaTextBox
        Inherits System.Windows.Forms.TextBox

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New()
            If container IsNot Nothing Then
                container.Add(Me)
            End If
        End Sub
    End Class

    ''' <summary>Title labels of the setting items: item names, necessary marks and tooltips.</summary>
    Public Class CTitle

        ''' <summary>The item name of a title text, without the necessary/default marks around it.</summary>
        Public Shared Function GetItemName(ByVal strTitle As String) As String
            If strTitle Is Nothing Then
                Return ""
            End If
            Return strTitle.Replace(GUI.Common.CConst.ALTERNATE_MARK, "").Replace(GUI.Common.CConst.NECESSARY_MARK, "").Trim()
        End Function

        ''' <summary>Tooltip "item name: message" (or the message with {0} replaced by the name).</summary>
        Public Shared Sub DispToolTip(ByVal objControl As System.Windows.Forms.Control, ByVal objToolTip As System.Windows.Forms.ToolTip, _
                                      ByVal strItemName As String, ByVal strMessage As String)
            If objToolTip Is Nothing OrElse objControl Is Nothing Then
                Return
            End If
            Dim strText As String
            If strMessage.Contains("{0}") Then
                strText = String.Format(strMessage, strItemName)
            ElseIf strMessage = "" Then
                strText = strItemName
            Else
                strText = strItemName & ": " & strMessage
            End If
            objToolTip.SetToolTip(objControl, strText)
        End Sub

        ''' <summary>Puts the necessary mark before the title of a necessary item (once).</summary>
        Public Shared Sub DispNecessary(ByVal objDefineItem As CDefineItem, ByVal objLabelTitle As System.Windows.Forms.Label)
            If objDefineItem.Necessary AndAlso Not objLabelTitle.Text.StartsWith(GUI.Common.CConst.NECESSARY_MARK) Then
                objLabelTitle.Text = GUI.Common.CConst.NECESSARY_MARK & objLabelTitle.Text
            End If
        End Sub

        ''' <summary>
        ''' Header of a setting panel: the name label shows the screen's title and the detail label
        ''' the title's tooltip text under it.
        ''' </summary>
        Public Shared Sub InitPanel(ByVal lblName As System.Windows.Forms.Label, ByVal lblTitle As System.Windows.Forms.Label, ByVal lblDetail As System.Windows.Forms.Label)
            If lblTitle.Text <> "" Then
                lblName.Text = GetItemName(lblTitle.Text).Replace(":", "")
            End If
            lblDetail.Visible = (lblDetail.Text <> "")
        End Sub

    End Class

    Public Class CRadioButton

        ''' <summary>Tooltip of a radio button from its own text.</summary>
        Public Shared Sub InitControl(ByVal objRadioButton As System.Windows.Forms.RadioButton, ByRef objToolTip As System.Windows.Forms.ToolTip)
            CTitle.DispToolTip(objRadioButton, objToolTip, CTitle.GetItemName(objRadioButton.Text), _
                               Library.CResource.GetResource("ToolTipDefault_CheckBox_2", "", ""))
        End Sub

    End Class

End Namespace
