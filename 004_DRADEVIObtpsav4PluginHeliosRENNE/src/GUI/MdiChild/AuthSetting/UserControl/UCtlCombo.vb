' Shows a captioned drop-down list bound to an ArrayList and remembers the value last passed to
' SetData. InitCombo binds the list and names the item properties, and SetData then selects an
' entry by value. GetValue and GetData read the live selection while the panel is enabled and the
' stored value otherwise. GetText applies the same choice to the display text, and each selection
' change raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Chooses one value from a list (cmbData) under its caption (lblTitle_Acs) and help text
''' (lblDetail), as UCtlCheck does for an on/off value. The list holds CComboBoxListItem entries
''' (ValueMember / DisplayMember); a disabled panel reports the value given to SetData.
''' </summary>
Public Class UCtlCombo
    Inherits System.Windows.Forms.UserControl

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend lblTitle_Acs As Label
    Friend WithEvents cmbData As ComboBox
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo
    Private myOriginalValue As String = ""

    Public Sub New()
        MyBase.New()
        Me.lblTitle_Acs = New Label()
        Me.cmbData = New ComboBox()
        Me.lblDetail = New Label()
        Me.SuspendLayout()
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Location = New Drawing.Point(0, 3)
        Me.lblTitle_Acs.Size = New Drawing.Size(200, 20)
        Me.cmbData.Name = "cmbData"
        ' DropDownList lets the user pick only listed entries, so Text is always an entry's
        ' display text or empty.
        Me.cmbData.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbData.Location = New Drawing.Point(204, 0)
        Me.cmbData.Size = New Drawing.Size(200, 20)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Location = New Drawing.Point(0, 26)
        Me.lblDetail.Size = New Drawing.Size(404, 20)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.cmbData)
        Me.Controls.Add(Me.lblDetail)
        Me.Size = New Drawing.Size(404, 48)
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

    ''' <summary>
    ''' Fills the list; each entry shows its DisplayMember and stands for its ValueMember.
    ''' </summary>
    Public Sub InitCombo(ByVal aryItems As ArrayList)
        ' SetData selects by ValueMember, so InitCombo has to run before SetData for the selection
        ' to match anything.
        Me.cmbData.DataSource = aryItems
        Me.cmbData.DisplayMember = "DisplayMember"
        Me.cmbData.ValueMember = "ValueMember"
    End Sub

    Public Sub SetData(ByVal _Value As String, ByVal _Enabled As Boolean)
        Enabled = _Enabled
        ' The value is stored whether or not any list entry has it, and GetValue returns it when
        ' nothing can be read from the list.
        myOriginalValue = If(_Value, "")
        Me.cmbData.SelectedValue = myOriginalValue
    End Sub

    ''' <summary>
    ''' A disabled panel reports its original value.
    ''' </summary>
    Public Sub GetData(ByRef _Value As String)
        _Value = GetValue()
    End Sub

    Public Function GetValue() As String
        ' Falls back when disabled or when nothing is selected. For example, SetData("2", True) on
        ' an empty list makes GetValue return "2".
        If Enabled AndAlso Me.cmbData.SelectedValue IsNot Nothing Then
            Return Convert.ToString(Me.cmbData.SelectedValue)
        End If
        Return myOriginalValue
    End Function

    ''' <summary>The text of the chosen entry.</summary>
    Public Function GetText() As String
        If Enabled Then Return Me.cmbData.Text
        ' Finds the entry whose ValueMember equals the stored value, reading the property by
        ' reflection. Each item must expose a public ValueMember property, since GetProperty
        ' returns Nothing otherwise. Entries with empty display text are skipped.
        For Each item As Object In Me.cmbData.Items
            If Convert.ToString(Me.cmbData.GetItemText(item)) <> "" AndAlso _
               Convert.ToString(item.GetType().GetProperty("ValueMember").GetValue(item, Nothing)) = myOriginalValue Then
                Return Me.cmbData.GetItemText(item)
            End If
        Next
        ' Reached when no entry matches the stored value, and then gives whatever the list
        ' currently shows.
        Return Me.cmbData.Text
    End Function

    ''' <summary>
    ''' Also fires when binding or SetData changes the selection, not only on user picks.
    ''' </summary>
    Private Sub cmbData_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbData.SelectedIndexChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        CComboBox.InitControl(objDefineItem, Me.cmbData, Me.lblTitle_Acs, objToolTip)
    End Sub

End Class
End Namespace
