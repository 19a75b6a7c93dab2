' Wraps a TextBox with a supplement label to its right and filters typed characters by a
' ControlType. InitControl sets the type that the KeyPress handler passes to IsAccepted. It also
' copies the define item's length limit, marks a required caption through CTitle.DispNecessary,
' and puts a tooltip on the control through CTitle.DispToolTip. Text, MaxLength, PasswordChar and
' the two read-only properties pass through to the inner box, and its TextChanged is raised again
' as this control's own.
Imports System.Windows.Forms

Namespace GUI.UserComponent

    ''' <summary>
    ''' Text input of the setting screens: the box (txtData) with the supplement label
    ''' (lblSupplement) after it telling what may be typed. InitControl takes the item's limits
    ''' from its define item and lets only the characters of its ControlType be typed.
    ''' </summary>
    Public Class PsaInputText
        Inherits System.Windows.Forms.UserControl

        ''' <summary>Characters an input takes.</summary>
        Public Enum ControlType
            ''' <summary>
            ''' IsAccepted gives All, ValueArea, Yomigana and Context no filter; the other types
            ''' each have their own character set there.
            ''' </summary>
            All
            AlphabetAndNumeric
            OnlyNumeric
            ValueArea
            PortNumber
            IpAddress
            Password
            Yomigana
            Context
            AdminSnmpPassword
            ZoomSetting
            OnlyNumericJustDigit
            FaxNumber
            AlphabetAndNumericWithSupplement
            DigitStringRange
            AdminFaxID
        End Enum

        Friend WithEvents txtData As TextBox
        Friend lblSupplement As Label

        ''' <summary>
        ''' Read by txtData_KeyPress; until InitControl runs it stays All, so every key is accepted.
        ''' </summary>
        Private myControlType As ControlType = ControlType.All
        ''' <summary>
        ''' Replaced by InitControl only when it is given a caption, so an earlier LabelTitle is
        ''' kept otherwise.
        ''' </summary>
        Private myLabelTitle As Label
        Private myLabelSupplement As Label

        ''' <summary>
        ''' The supplement label starts 6 pixels right of the 160-wide box and sizes to its text;
        ''' layout is suspended while both are added.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.txtData = New TextBox()
            Me.lblSupplement = New Label()
            Me.SuspendLayout()
            Me.txtData.Name = "txtData"
            Me.txtData.Location = New Drawing.Point(0, 0)
            Me.txtData.Width = 160
            Me.txtData.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.lblSupplement.Name = "lblSupplement"
            Me.lblSupplement.AutoSize = True
            Me.lblSupplement.Location = New Drawing.Point(166, 3)
            Me.Controls.Add(Me.txtData)
            Me.Controls.Add(Me.lblSupplement)
            Me.Size = New Drawing.Size(364, 20)
            Me.ResumeLayout(False)
        End Sub

#Region "Properties the designers set"

        <System.ComponentModel.Browsable(True), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)>
        Public Overrides Property Text() As String
            Get
                ' The base constructor reads the text before the text box exists.
                If Me.txtData Is Nothing Then Return MyBase.Text
                Return Me.txtData.Text
            End Get
            Set(ByVal value As String)
                If Me.txtData Is Nothing Then
                    MyBase.Text = value
                    Return
                End If
                Me.txtData.Text = value
            End Set
        End Property

        ''' <summary>
        ''' InitControl overwrites this only with a positive whole number from the define item.
        ''' </summary>
        Public Property MaxLength() As Integer
            Get
                Return Me.txtData.MaxLength
            End Get
            Set(ByVal value As Integer)
                Me.txtData.MaxLength = value
            End Set
        End Property

        Public Property PasswordChar() As Char
            Get
                Return Me.txtData.PasswordChar
            End Get
            Set(ByVal value As Char)
                Me.txtData.PasswordChar = value
            End Set
        End Property

        Public Property SupplementText() As String
            Get
                Return Me.lblSupplement.Text
            End Get
            Set(ByVal value As String)
                Me.lblSupplement.Text = value
            End Set
        End Property

        Public Property TextReadOnly() As Boolean
            Get
                Return Me.txtData.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                Me.txtData.ReadOnly = value
            End Set
        End Property

        ''' <summary>
        ''' Same inner flag as TextReadOnly; setting either changes both.
        ''' </summary>
        Public Property [ReadOnly]() As Boolean
            Get
                Return Me.txtData.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                Me.txtData.ReadOnly = value
            End Set
        End Property

        ''' <summary>Caption label of the item, when it stands outside this control.</summary>
        Public Property LabelTitle() As Label
            Get
                Return myLabelTitle
            End Get
            Set(ByVal value As Label)
                myLabelTitle = value
            End Set
        End Property

        ''' <summary>Label showing the supplement, when another than this control's own.</summary>
        Public Property LabelSupplement() As Label
            Get
                ' Falls back to this control's own lblSupplement until another label is set.
                If myLabelSupplement Is Nothing Then Return Me.lblSupplement
                Return myLabelSupplement
            End Get
            Set(ByVal value As Label)
                myLabelSupplement = value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' Sets the item up from its define item: the length limit, the required mark on the
        ''' caption (or the required label shown), the tooltip, and the characters taken.
        ''' </summary>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal enmControlType As ControlType, _
                               ByVal objLabelTitle As Label, _
                               ByVal objLabelNecessary As Label, _
                               ByRef objToolTip As ToolTip)
            myControlType = enmControlType
            If objLabelTitle IsNot Nothing Then myLabelTitle = objLabelTitle

            ' Chr(0) means no mask yet, so a password type gets "*" only when no mask was set
            ' before; an existing one is kept.
            If (enmControlType = ControlType.Password OrElse enmControlType = ControlType.AdminSnmpPassword) AndAlso Me.txtData.PasswordChar = Chr(0) Then
                Me.txtData.PasswordChar = "*"c
            End If

            If objDefineItem IsNot Nothing Then
                Dim intMax As Integer
                ' A MaxLength that is not a whole number, or is zero or less, leaves the box's
                ' current limit. Example: "20" gives 20, while "abc" or "0" change nothing.
                If Integer.TryParse(objDefineItem.MaxLength, intMax) AndAlso intMax > 0 Then
                    Me.txtData.MaxLength = intMax
                End If
                ' A required item both shows the separate required label and puts the mark in the
                ' caption; either label may be Nothing.
                If objDefineItem.Necessary Then
                    If objLabelNecessary IsNot Nothing Then
                        objLabelNecessary.Visible = True
                    End If
                    If objLabelTitle IsNot Nothing Then
                        CTitle.DispNecessary(objDefineItem, objLabelTitle)
                    End If
                End If
            End If

            If objToolTip IsNot Nothing Then
                ' The caption text here already carries any required mark, which DispToolTip
                ' strips through GetItemName before naming the item.
                Dim strTitle As String = If(objLabelTitle IsNot Nothing, objLabelTitle.Text, "")
                ' DispToolTip also sets the tooltip on txtData and lblSupplement, the children of
                ' this control.
                CTitle.DispToolTip(Me, objToolTip, strTitle, Library.CResource.GetResource("ToolTipDefault_TextBox", "", ""))
            End If
        End Sub

        ''' <summary>
        ''' Keeps out what the control type does not take; control keys always pass.
        ''' </summary>
        Private Sub txtData_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtData.KeyPress
            ' Only keys typed into the box are checked; text assigned through Text does not go
            ' through this filter.
            If Char.IsControl(e.KeyChar) Then Return
            e.Handled = Not IsAccepted(myControlType, e.KeyChar)
        End Sub

        Friend Shared Function IsAccepted(ByVal enmControlType As ControlType, ByVal c As Char) As Boolean
            Select Case enmControlType
                ' Digits only. Example: "8080" is typed whole, while "80a" loses the "a".
                Case ControlType.OnlyNumeric, ControlType.PortNumber, ControlType.OnlyNumericJustDigit, ControlType.ZoomSetting
                    Return c >= "0"c AndAlso c <= "9"c
                Case ControlType.FaxNumber
                    ' Digits plus "-", "*", "#", "P" and space.
                    Return (c >= "0"c AndAlso c <= "9"c) OrElse "-*#P ".IndexOf(c) >= 0
                Case ControlType.AdminFaxID
                    Return (c >= "0"c AndAlso c <= "9"c) OrElse "+ ".IndexOf(c) >= 0
                Case ControlType.DigitStringRange
                    ' an attribute name (the LDAP server screen's user-name attribute): letters, digits and "-"
                    Return (c >= "0"c AndAlso c <= "9"c) OrElse (c >= "A"c AndAlso c <= "Z"c) OrElse (c >= "a"c AndAlso c <= "z"c) OrElse c = "-"c
                Case ControlType.IpAddress
                    Return (c >= "0"c AndAlso c <= "9"c) OrElse c = "."c
                ' Printable ASCII from space to "~"; non-ASCII characters such as full-width
                ' letters are blocked.
                Case ControlType.AlphabetAndNumeric, ControlType.Password, ControlType.AdminSnmpPassword, ControlType.AlphabetAndNumericWithSupplement
                    Return AscW(c) >= &H20 AndAlso AscW(c) < &H7F
                Case Else
                    Return True
            End Select
        End Function

        ''' <summary>
        ''' Raises this control's TextChanged, so code listening on PsaInputText sees edits made in
        ''' the inner box.
        ''' </summary>
        Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtData.TextChanged
            Me.OnTextChanged(e)
        End Sub

    End Class

End Namespace
