Namespace GUI.Setting.Address.UserControl
    ''' <summary>
    ''' Common part of the program-key detail panels (UCtlDetail*) of FScanSetting and
    ''' FCommunicationSetting: a title, the panel's own controls added below it, a help text, and
    ''' DataChanged raised whenever one of them changes. Values are compared as one text,
    ''' CreateValueList joining them with commas, the same way for the stored program key and for
    ''' what the panel shows (GetValue).
    ''' </summary>
    Public MustInherit Class UCtlDetailPanel
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend lblTitle_Acs As Label
        Friend lblDetail As Label
        Protected myParameterInfo As CParameterInfo
        Private myNextTop As Integer = 24

        Protected Sub New()
            MyBase.New()
            Me.lblTitle_Acs = New Label With {.Name = "lblTitle_Acs"}
            Me.lblDetail = New Label With {.Name = "lblDetail"}
            Me.lblTitle_Acs.SetBounds(0, 0, 404, 20)
            Me.Controls.Add(Me.lblTitle_Acs)
            Me.Controls.Add(Me.lblDetail)
            Me.Size = New Drawing.Size(404, 60)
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

        ''' <summary>Places a control (and an optional caption left of it) on the next row.</summary>
        Protected Function AddRow(Of T As Control)(ByVal ctl As T, Optional ByVal lblCaption As Label = Nothing, Optional ByVal intIndent As Integer = 0) As T
            If lblCaption IsNot Nothing Then
                lblCaption.SetBounds(intIndent, myNextTop + 3, 180 - intIndent, 20)
                ctl.SetBounds(184, myNextTop, 220, Math.Max(ctl.Height, 20))
                Me.Controls.Add(lblCaption)
            Else
                ctl.SetBounds(intIndent, myNextTop, 404 - intIndent, Math.Max(ctl.Height, 22))
            End If
            Me.Controls.Add(ctl)
            myNextTop += Math.Max(ctl.Height, 22) + 4
            Me.lblDetail.SetBounds(0, myNextTop, 404, 36)
            Me.Height = myNextTop + 40
            AddHandler ctl.TextChanged, AddressOf Part_Changed
            If TypeOf ctl Is CheckBox Then AddHandler DirectCast(CType(ctl, Object), CheckBox).CheckedChanged, AddressOf Part_Changed
            If TypeOf ctl Is RadioButton Then AddHandler DirectCast(CType(ctl, Object), RadioButton).CheckedChanged, AddressOf Part_Changed
            If TypeOf ctl Is ComboBox Then AddHandler DirectCast(CType(ctl, Object), ComboBox).SelectedIndexChanged, AddressOf Part_Changed
            If TypeOf ctl Is NumericUpDown Then AddHandler DirectCast(CType(ctl, Object), NumericUpDown).ValueChanged, AddressOf Part_Changed
            Return ctl
        End Function

        Protected Shared Function NewCombo(ByVal strName As String) As ComboBox
            Return New ComboBox With {.Name = strName, .DropDownStyle = ComboBoxStyle.DropDownList}
        End Function

        Protected Shared Sub BindCombo(ByVal cmb As ComboBox, ByVal aryItems As ArrayList)
            cmb.DataSource = aryItems
            cmb.DisplayMember = "DisplayMember"
            cmb.ValueMember = "ValueMember"
        End Sub

        Protected Shared Function ComboValue(ByVal cmb As ComboBox) As String
            If cmb.SelectedValue Is Nothing Then Return ""
            Return Convert.ToString(cmb.SelectedValue)
        End Function

        ''' <summary>The values joined with commas (the form the screen compares).</summary>
        Public Function CreateValueList(ByVal ParamArray aryValues() As Object) As String
            Dim aryTexts As New List(Of String)
            For Each objValue As Object In aryValues
                aryTexts.Add(Convert.ToString(objValue))
            Next
            Return String.Join(",", aryTexts.ToArray())
        End Function

        ''' <summary>
        ''' Says the panel's data changed. Panels whose parts depend on another part override it to
        ''' enable them first.
        ''' </summary>
        Protected Overridable Sub OnDataChanged()
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub Part_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
            OnDataChanged()
        End Sub
    End Class
End Namespace
