' Edits one optional setting: a checkbox turns it on and a text box holds its value, which can be
' edited only while the box is checked. SetData loads both values and keeps them as a baseline,
' and GetValue and GetText both read through GetData, so a disabled panel reports that baseline
' rather than what its controls show. Every change to the checkbox or the text, including changes
' made by SetData, raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' An on/off value (chkData_Acs) with a text value (lblTitleName_Acs, txtItem) that counts only
''' while it is on, and the help text (lblDetail), as UCtlCheck does for a plain on/off value. The
''' pair is compared as "True,&lt;text&gt;" or "False"; a disabled panel reports the values given
''' to SetData.
''' </summary>
Public Class UCtlCheckText
    Inherits System.Windows.Forms.UserControl

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend WithEvents chkData_Acs As CheckBox
    Friend lblTitleName_Acs As Label
    Friend WithEvents txtItem As PsaInputText
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo
    Private myOriginalCheck As Boolean
    ''' <summary>
    ''' Starts as an empty string, so a disabled panel read before any SetData returns "" rather
    ''' than Nothing.
    ''' </summary>
    Private myOriginalText As String = ""

    ''' <summary>
    ''' The child controls are built here, not by a designer. Because the fields are declared
    ''' WithEvents, assigning them attaches the Handles methods below.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.chkData_Acs = New CheckBox()
        Me.lblTitleName_Acs = New Label()
        Me.txtItem = New PsaInputText()
        Me.lblDetail = New Label()
        Me.SuspendLayout()
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Location = New Drawing.Point(0, 0)
        Me.chkData_Acs.Size = New Drawing.Size(400, 24)
        Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
        Me.lblTitleName_Acs.Location = New Drawing.Point(20, 30)
        Me.lblTitleName_Acs.Size = New Drawing.Size(160, 20)
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Location = New Drawing.Point(184, 28)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Location = New Drawing.Point(0, 56)
        Me.lblDetail.Size = New Drawing.Size(400, 28)
        Me.Controls.Add(Me.chkData_Acs)
        Me.Controls.Add(Me.lblTitleName_Acs)
        Me.Controls.Add(Me.txtItem)
        Me.Controls.Add(Me.lblDetail)
        Me.Size = New Drawing.Size(404, 88)
        Me.ResumeLayout(False)
    End Sub

    Public Property CheckText() As String
        Get
            Return Me.chkData_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkData_Acs.Text = Value
        End Set
    End Property

    Public Property LabelText() As String
        Get
            Return Me.lblTitleName_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTitleName_Acs.Text = Value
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

    Public Property PasswordChar() As Char
        Get
            Return Me.txtItem.PasswordChar
        End Get
        Set(ByVal Value As Char)
            Me.txtItem.PasswordChar = Value
        End Set
    End Property

    Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String, Optional ByVal _Enabled As Boolean = True)
        Enabled = _Enabled
        ' CheckedChanged fires only when the value differs, so its handler may not run here.
        Me.chkData_Acs.Checked = _Checked
        ' Nothing is stored as "", so neither the text box nor the baseline holds Nothing, and
        ' GetText can take the length of the value.
        Me.txtItem.Text = If(_Value, "")
        myOriginalCheck = _Checked
        myOriginalText = If(_Value, "")
        ' The text box is enabled here directly, because the CheckedChanged handler does not run
        ' when Checked keeps its old value.
        Me.txtItem.Enabled = _Checked
    End Sub

    Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String)
        If Enabled Then
            _Checked = Me.chkData_Acs.Checked
            _Value = Me.txtItem.Text
        Else
            _Checked = myOriginalCheck
            _Value = myOriginalText
        End If
    End Sub

    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
        ' The text counts only while the box is on. For example, (True, "abc") gives "True,abc"
        ' and (False, "abc") gives "False". A value that contains a comma is appended as it is.
        If _Checked Then Return Convert.ToString(_Checked) & "," & _Value
        Return Convert.ToString(_Checked)
    End Function

    Public Function GetValue() As String
        Dim blnChecked As Boolean
        Dim strValue As String = ""
        ' Reading through GetData means a disabled panel yields its SetData values here too.
        GetData(blnChecked, strValue)
        Return CreateValueList(blnChecked, strValue)
    End Function

    ''' <summary>
    ''' On: the on text with the value after it (the value alone when the on text is empty);
    ''' off: the off text.
    ''' </summary>
    Public Function GetText(ByVal _CheckedValue As String, ByVal _UnCheckedValue As String) As String
        Dim blnChecked As Boolean
        Dim strValue As String = ""
        GetData(blnChecked, strValue)
        If Not blnChecked Then Return _UnCheckedValue
        ' A masked field shows one asterisk per character, so "secret" becomes "******" and only
        ' the length is revealed.
        If Me.txtItem.PasswordChar <> Chr(0) Then strValue = New String("*"c, strValue.Length)
        If String.IsNullOrEmpty(_CheckedValue) Then Return strValue
        Return _CheckedValue & GUI.Common.CConst.DISP_SEPARATER & strValue
    End Function

    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        ' Keeps the text box editable only while checked. Unchecking leaves the typed text in
        ' place, but GetValue then leaves it out.
        Me.txtItem.Enabled = Me.chkData_Acs.Checked
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' objLabel, when given, is a caption outside this control that names the value.
    ''' </summary>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByVal enmControlType As PsaInputText.ControlType, _
                           ByVal objLabel As Label, _
                           ByRef objToolTip As ToolTip, _
                           ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
        ' When no outside caption is given, the control's own label is passed instead.
        Me.txtItem.InitControl(objDefineItem, enmControlType, If(objLabel, Me.lblTitleName_Acs), Nothing, objToolTip)
    End Sub

End Class
End Namespace
