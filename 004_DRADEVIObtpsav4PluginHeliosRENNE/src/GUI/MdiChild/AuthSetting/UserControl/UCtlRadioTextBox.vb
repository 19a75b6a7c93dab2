' Edits a two-way choice in which only the second option carries a text. InitControl sets the
' captions and the text box's rules, and SetData loads the two flags and the text and keeps them
' as originals. GetData and GetValue read the live controls while the panel is enabled and the
' originals while it is disabled. CreateValueList turns the choice into the stored string, and
' GetText turns it into display text. One shared handler keeps the text box editable only under
' rdoWith and raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Two choices, the second with a text: rdoWithout (e.g. use the card ID) or rdoWith plus the
''' text typed in txtItem (e.g. the attribute that holds the user name). The text can be typed
''' only while rdoWith is chosen. Changes are reported by DataChanged.
''' </summary>
Public Class UCtlRadioTextBox
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised once for each radio CheckedChanged and each text change, so switching the choice
    ''' raises it twice: once for the radio that is cleared and once for the one that is set.
    ''' SetData raises it too whenever it changes a shown value.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend lblTitle_Acs As Label
    Friend WithEvents rdoWithout As RadioButton
    Friend WithEvents rdoWith As RadioButton
    Friend lblTextTitle_Acs As Label
    Friend WithEvents txtItem As PsaInputText
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Defaults to the without-text choice with an empty text, which is what a panel disabled
    ''' before any SetData call reports.
    ''' </summary>
    Private myOriginalWithout As Boolean = True
    Private myOriginalWith As Boolean
    Private myOriginalText As String = ""

    Public Sub New()
        MyBase.New()
        Me.lblTitle_Acs = New Label With {.Name = "lblTitle_Acs"}
        Me.rdoWithout = New RadioButton With {.Name = "rdoWithout"}
        Me.rdoWith = New RadioButton With {.Name = "rdoWith"}
        Me.lblTextTitle_Acs = New Label With {.Name = "lblTextTitle_Acs"}
        Me.txtItem = New PsaInputText With {.Name = "txtItem"}
        Me.lblDetail = New Label With {.Name = "lblDetail"}
        Me.SuspendLayout()
        Me.lblTitle_Acs.SetBounds(0, 0, 404, 20)
        Me.rdoWithout.SetBounds(8, 22, 396, 24)
        Me.rdoWith.SetBounds(8, 48, 396, 24)
        Me.lblTextTitle_Acs.SetBounds(24, 78, 180, 20)
        Me.txtItem.SetBounds(204, 74, 200, 24)
        Me.lblDetail.SetBounds(0, 104, 404, 40)
        Me.Controls.AddRange(New Control() {Me.lblTitle_Acs, Me.rdoWithout, Me.rdoWith, Me.lblTextTitle_Acs, Me.txtItem, Me.lblDetail})
        Me.Size = New Drawing.Size(404, 148)
        Me.ResumeLayout(False)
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

    Public Property RadioWithoutText() As String
        Get
            Return Me.rdoWithout.Text
        End Get
        Set(ByVal Value As String)
            Me.rdoWithout.Text = Value
        End Set
    End Property

    Public Property RadioWithText() As String
        Get
            Return Me.rdoWith.Text
        End Get
        Set(ByVal Value As String)
            Me.rdoWith.Text = Value
        End Set
    End Property

    Public Property TextBoxTitle() As String
        Get
            Return Me.lblTextTitle_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTextTitle_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Sets the text's limits from its define item and the captions: the setting's title (shown
    ''' on objDetailLabel when the screen gives one), the with-text choice, the without-text
    ''' choice and the text's caption.
    ''' </summary>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal enmControlType As PsaInputText.ControlType, _
                           ByRef objToolTip As ToolTip, ByVal objDetailLabel As Label, ByVal objParameterInfo As CParameterInfo, _
                           ByVal strSettingTitle As String, ByVal strWithText As String, ByVal strWithoutText As String, ByVal strTextTitle As String)
        myParameterInfo = objParameterInfo
        If objDetailLabel IsNot Nothing Then objDetailLabel.Text = strSettingTitle
        ' An empty caption, or Nothing, which VB compares as equal to "", leaves the caption
        ' already in place.
        If strWithText <> "" Then Me.RadioWithText = strWithText
        If strWithoutText <> "" Then Me.RadioWithoutText = strWithoutText
        If strTextTitle <> "" Then Me.TextBoxTitle = strTextTitle
        ' The text box is bound to lblTextTitle_Acs as its caption label and gets Nothing as its
        ' second label.
        Me.txtItem.InitControl(objDefineItem, enmControlType, Me.lblTextTitle_Acs, Nothing, objToolTip)
        CRadioButton.InitControl(Me.rdoWithout, objToolTip)
        CRadioButton.InitControl(Me.rdoWith, objToolTip)
    End Sub

    Public Sub SetData(ByVal blnWithout As Boolean, ByVal blnWith As Boolean, ByVal strText As String, ByVal blnEnabled As Boolean)
        Me.Enabled = blnEnabled
        myOriginalWithout = blnWithout
        myOriginalWith = blnWith
        ' Nothing is stored as "", so GetData never hands back Nothing for the text.
        myOriginalText = If(strText, "")
        Me.rdoWithout.Checked = blnWithout
        ' The flags are applied in this order. Radio buttons in one container uncheck each other,
        ' so passing both as True leaves only rdoWith checked, though both originals stay True.
        Me.rdoWith.Checked = blnWith
        Me.txtItem.Text = myOriginalText
        ' Set directly because Data_Changed only runs when a value actually changes, so an
        ' unchanged choice would leave the text box as it was.
        Me.txtItem.Enabled = blnWith
    End Sub

    ''' <summary>While the control is disabled the values given to SetData are returned.</summary>
    Public Sub GetData(ByRef blnWithout As Boolean, ByRef blnWith As Boolean, ByRef strText As String)
        If Me.Enabled Then
            blnWithout = Me.rdoWithout.Checked
            blnWith = Me.rdoWith.Checked
            strText = Me.txtItem.Text
        Else
            blnWithout = myOriginalWithout
            blnWith = myOriginalWith
            strText = myOriginalText
        End If
    End Sub

    ''' <summary>"False" for the without-text choice, "True,&lt;text&gt;" for the other.</summary>
    Public Function CreateValueList(ByVal blnWith As Boolean, ByVal strText As String) As String
        ' For example, True with "uid" gives "True,uid", and False gives "False" whatever the text
        ' is. Convert.ToString writes the Boolean as "True" or "False".
        If blnWith Then Return Convert.ToString(True) & "," & strText
        Return Convert.ToString(False)
    End Function

    Public Function GetValue() As String
        Dim blnWithout As Boolean, blnWith As Boolean, strText As String = ""
        ' The flags and the text come through GetData, so a disabled panel yields its originals
        ' here.
        GetData(blnWithout, blnWith, strText)
        Return CreateValueList(blnWith, strText)
    End Function

    Public Function GetText(ByVal strWithoutMessage As String, ByVal strWithMessage As String) As String
        ' Unlike GetValue, this reads the controls even while the panel is disabled. For example,
        ' with rdoWith checked and "uid" typed, it returns strWithMessage & " (uid)".
        If Me.rdoWith.Checked Then Return strWithMessage & " (" & Me.txtItem.Text & ")"
        Return strWithoutMessage
    End Function

    ''' <summary>
    ''' One handler serves both radios and the text box. It recomputes the text box's enabled state
    ''' from rdoWith each time before telling the owner.
    ''' </summary>
    Private Sub Data_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoWithout.CheckedChanged, rdoWith.CheckedChanged, txtItem.TextChanged
        Me.txtItem.Enabled = Me.rdoWith.Checked
        RaiseEvent DataChanged(Me, e)
    End Sub

End Class
End Namespace
