' Detail panels for the settings of a scan program key: original size, erasing, book copy, page
' copy, binding side, header/footer stamp, searchable PDF with outline PDF, Office Open XML output
' and file format. Each panel stacks its parts with AddRow in its constructor and is then used in
' one order: InitControl (and InitCombo where present) fills its lists, SetData (where present)
' loads stored values and refreshes which parts are enabled, GetData writes the shown values back,
' GetValue gives the comma-joined text compared with the stored one, and GetText gives a short
' summary. Every part's change calls the overridable OnDataChanged; most panels first enable or
' disable the parts that depend on a checkbox or combo there. The size, erase and book-copy panels
' announce changes through their own one-argument DataChanged; the others raise the inherited
' two-argument one. An unselected combo reads as an empty string.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
    ''' <summary>
    ''' Original size of a scan program key: automatic, a standard size code with its feed
    ''' direction, or a custom size (X, Y in the device's unit). The program key's OriginalSize
    ''' object is read and written by name (IsAutoInfo, SizeCode, FeedDirection, Dimension.X/Y).
    ''' </summary>
    Public Class UCtlDetailSize
        Inherits UCtlDetailPanel

        ''' <summary>FScanSetting's handlers of this panel take the sender only.</summary>
        Public Shadows Event DataChanged(ByVal sender As Object)

        ''' <summary>
        ''' When checked, OnDataChanged disables every other part of this panel.
        ''' </summary>
        Friend chkAuto_Acs As CheckBox
        Friend cmbSizeCode As ComboBox
        Friend cmbFeedDirection As ComboBox
        Friend txtX As TextBox
        Friend txtY As TextBox
        ''' <summary>
        ''' Set from objUnitType in InitControl and appended to the custom-size text in GetText.
        ''' </summary>
        Private myUnitText As String = ""

        ''' <summary>
        ''' Only the auto checkbox sits at the left edge; the size code, feed direction and X/Y rows
        ''' are indented by 20 under it. AddRow wires each part to OnDataChanged.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.chkAuto_Acs = AddRow(New CheckBox With {.Name = "chkAuto_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSize.chkAuto_Acs")})
            Me.cmbSizeCode = AddRow(NewCombo("cmbSizeCode"), New Label With {.Name = "lblSizeCode_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSize.lblSizeCode_Acs")}, 20)
            Me.cmbFeedDirection = AddRow(NewCombo("cmbFeedDirection"), New Label With {.Name = "lblFeedDirection_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSize.lblFeedDirection_Acs")}, 20)
            Me.txtX = AddRow(New TextBox With {.Name = "txtX"}, New Label With {.Name = "lblX_Acs", .Text = "X"}, 20)
            Me.txtY = AddRow(New TextBox With {.Name = "txtY"}, New Label With {.Name = "lblY_Acs", .Text = "Y"}, 20)
        End Sub

        Public Sub InitControl(ByVal objDefine As Object, ByVal objUnitType As Object, ByVal objNumericType As Object, ByVal blnIsA4Device As Boolean)
            myUnitText = Convert.ToString(objUnitType)
            Dim arySizes As New ArrayList
            ' The first entry's value is "", which the rest of the panel treats as "custom size":
            ' it enables X/Y and makes GetText print the dimensions.
            arySizes.Add(New v2.Library.Combo.CComboBoxListItem("", CResource.GetResource("SizeCode_Custom", "", "Custom")))
            ' Example: an A4 device gets Custom plus 5 sizes (6 entries), any other device Custom
            ' plus 8.
            For Each strSize As String In If(blnIsA4Device, New String() {"A4", "A5", "B5", "Letter", "Legal"}, New String() {"A3", "A4", "A5", "B4", "B5", "Letter", "Legal", "Ledger"})
                arySizes.Add(New v2.Library.Combo.CComboBoxListItem(strSize, CResource.GetResource("SizeCode_" & strSize, "", strSize)))
            Next
            BindCombo(Me.cmbSizeCode, arySizes)
            Dim aryDirections As New ArrayList
            ' Values are the codes "LEF" and "SEF"; only their displayed text comes from
            ' resources.
            For Each strDirection As String In New String() {"LEF", "SEF"}
                aryDirections.Add(New v2.Library.Combo.CComboBoxListItem(strDirection, CResource.GetResource("FeedDirection_" & strDirection, "", strDirection)))
            Next
            BindCombo(Me.cmbFeedDirection, aryDirections)
        End Sub

        ''' <summary>
        ''' The members are read by late binding, so a missing member fails at run time. Values are
        ''' turned into strings to match the string ValueMembers. objDeviceInfo and objProgramKey
        ''' are not read here.
        ''' </summary>
        Public Sub SetData(ByVal objOriginalSize As Object, ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal objProgramKey As Object)
            Me.chkAuto_Acs.Checked = CBool(objOriginalSize.IsAutoInfo)
            Me.cmbSizeCode.SelectedValue = Convert.ToString(objOriginalSize.SizeCode)
            Me.cmbFeedDirection.SelectedValue = Convert.ToString(objOriginalSize.FeedDirection)
            Me.txtX.Text = Convert.ToString(objOriginalSize.Dimension.X)
            Me.txtY.Text = Convert.ToString(objOriginalSize.Dimension.Y)
            ' Called explicitly because assigning values that equal the current ones raises no
            ' change events, and the enabled state must still follow the loaded values.
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef objOriginalSize As Object)
            ' Every part is written back, including the ones OnDataChanged has disabled.
            objOriginalSize.IsAutoInfo = Me.chkAuto_Acs.Checked
            objOriginalSize.SizeCode = ComboValue(Me.cmbSizeCode)
            objOriginalSize.FeedDirection = ComboValue(Me.cmbFeedDirection)
            ' X and Y are passed as text; any conversion to the member's type happens through late
            ' binding.
            objOriginalSize.Dimension.X = Me.txtX.Text
            objOriginalSize.Dimension.Y = Me.txtY.Text
        End Sub

        Public Function GetValue() As String
            ' Example: auto off, Custom selected, no feed direction, X "210", Y "297" gives
            ' "False,,,210,297".
            Return CreateValueList(Me.chkAuto_Acs.Checked, ComboValue(Me.cmbSizeCode), ComboValue(Me.cmbFeedDirection), Me.txtX.Text, Me.txtY.Text)
        End Function

        Public Function GetText() As String
            ' Auto wins over everything else, so the summary is then just the checkbox's caption.
            If Me.chkAuto_Acs.Checked Then Return Me.chkAuto_Acs.Text
            ' Custom size: "210", "297" and unit "mm" give "210 x 297 mm"; with an empty unit,
            ' Trim drops the trailing space.
            If ComboValue(Me.cmbSizeCode) = "" Then Return String.Format("{0} x {1} {2}", Me.txtX.Text, Me.txtY.Text, myUnitText).Trim()
            Return Me.cmbSizeCode.Text & " " & Me.cmbFeedDirection.Text
        End Function

        ''' <summary>Puts the focus on the custom size (the part the size check reports).</summary>
        Public Sub SetFocusErrorControl()
            Me.txtX.Focus()
        End Sub

        ''' <summary>
        ''' Example: auto off with Custom selected enables the size list and X/Y and disables the
        ''' feed direction; choosing "A4" reverses the last two.
        ''' </summary>
        Protected Overrides Sub OnDataChanged()
            Dim blnManual As Boolean = Not Me.chkAuto_Acs.Checked
            Me.cmbSizeCode.Enabled = blnManual
            Me.cmbFeedDirection.Enabled = blnManual AndAlso ComboValue(Me.cmbSizeCode) <> ""
            Me.txtX.Enabled = blnManual AndAlso ComboValue(Me.cmbSizeCode) = ""
            Me.txtY.Enabled = Me.txtX.Enabled
            ' The base OnDataChanged is not called, so only this one-argument event is raised,
            ' never the inherited two-argument DataChanged.
            RaiseEvent DataChanged(Me)
        End Sub
    End Class

    ''' <summary>
    ''' Erasing of a scan program key: the frame (top, bottom, left, right) in the device's unit.
    ''' The program key's OriginalErase object is read and written by name.
    ''' </summary>
    Public Class UCtlDetailErase
        Inherits UCtlDetailPanel

        ''' <summary>FScanSetting's handlers of this panel take the sender only.</summary>
        Public Shadows Event DataChanged(ByVal sender As Object)

        ''' <summary>
        ''' Gates the four edge boxes: they are enabled only while this is checked.
        ''' </summary>
        Friend chkFrame_Acs As CheckBox
        Friend txtTop As TextBox
        Friend txtBottom As TextBox
        Friend txtLeft As TextBox
        Friend txtRight As TextBox

        Public Sub New()
            MyBase.New()
            Me.chkFrame_Acs = AddRow(New CheckBox With {.Name = "chkFrame_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailErase.chkFrame_Acs")})
            ' The edges are created top, bottom, left, right, the same order GetValue, GetData and
            ' GetText use.
            Me.txtTop = AddEdge("Top")
            Me.txtBottom = AddEdge("Bottom")
            Me.txtLeft = AddEdge("Left")
            Me.txtRight = AddEdge("Right")
        End Sub

        Private Function AddEdge(ByVal strEdge As String) As TextBox
            ' For strEdge "Top" this gives txtTop with caption lblTop_Acs, whose text is looked up
            ' under "DirectionName_Top".
            Return AddRow(New TextBox With {.Name = "txt" & strEdge}, New Label With {.Name = "lbl" & strEdge & "_Acs", .Text = CResource.GetResource("DirectionName_" & strEdge, "", strEdge)}, 20)
        End Function

        Public Sub InitControl(ByVal objDefine As Object, ByVal objUnitType As Object, ByVal objNumericType As Object)
            ' Only the unit is used here; it becomes the help text under the edges.
            Me.lblDetail.Text = Convert.ToString(objUnitType)
        End Sub

        Public Sub SetData(ByVal objErase As Object)
            Me.chkFrame_Acs.Checked = CBool(objErase.IsFrameErase)
            Me.txtTop.Text = Convert.ToString(objErase.Top)
            Me.txtBottom.Text = Convert.ToString(objErase.Bottom)
            Me.txtLeft.Text = Convert.ToString(objErase.Left)
            Me.txtRight.Text = Convert.ToString(objErase.Right)
            ' Called explicitly so the edge boxes follow the loaded checkbox even when no value
            ' actually changed.
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef objErase As Object)
            objErase.IsFrameErase = Me.chkFrame_Acs.Checked
            objErase.Top = Me.txtTop.Text
            objErase.Bottom = Me.txtBottom.Text
            objErase.Left = Me.txtLeft.Text
            objErase.Right = Me.txtRight.Text
        End Sub

        ''' <summary>Amounts are compared as numbers ("5.0" and "5" agree), the way the screen lists the stored ones.</summary>
        Public Function GetValue() As String
            ' Example: checked, top "5.0", bottom "", left "3", right "x" gives "True,5,,3,x";
            ' "5.0" and "5" both become "5".
            Return CreateValueList(Me.chkFrame_Acs.Checked, AsNumber(Me.txtTop.Text), AsNumber(Me.txtBottom.Text), AsNumber(Me.txtLeft.Text), AsNumber(Me.txtRight.Text))
        End Function

        Private Shared Function AsNumber(ByVal strValue As String) As String
            Dim dblValue As Double
            ' Parsing uses the current culture; text that fails to parse, such as "" or "x", is
            ' compared unchanged.
            If Double.TryParse(strValue, dblValue) Then Return dblValue.ToString()
            Return strValue
        End Function

        Public Function GetText(ByVal strNoSetting As String, ByVal strNoFrame As String) As String
            If Not Me.chkFrame_Acs.Checked Then Return strNoFrame
            ' Shows the boxes' raw text, not the normalized numbers, e.g. "5.0/5/0/0";
            ' strNoSetting is not used.
            Return String.Format("{0}/{1}/{2}/{3}", Me.txtTop.Text, Me.txtBottom.Text, Me.txtLeft.Text, Me.txtRight.Text)
        End Function

        Public Sub SetFocusErrorControl()
            ' The top edge is the first of the four boxes, so the focus goes there.
            Me.txtTop.Focus()
        End Sub

        Protected Overrides Sub OnDataChanged()
            For Each txt As TextBox In New TextBox() {Me.txtTop, Me.txtBottom, Me.txtLeft, Me.txtRight}
                ' All four boxes follow the checkbox alone; their content is kept while they are
                ' disabled.
                txt.Enabled = Me.chkFrame_Acs.Checked
            Next
            ' As in the size panel, the base OnDataChanged is skipped, so only the one-argument
            ' event fires.
            RaiseEvent DataChanged(Me)
        End Sub
    End Class

    ''' <summary>Book copy: on/off, the book type, the binding side and the centre erase width.</summary>
    Public Class UCtlDetailBookCopy
        Inherits UCtlDetailPanel

        ''' <summary>FScanSetting's handlers of this panel take the sender only.</summary>
        Public Shadows Event DataChanged(ByVal sender As Object)

        Friend chkEnabled_Acs As CheckBox
        Friend cmbBookCopyType As ComboBox
        Friend cmbBind As ComboBox
        Friend ctlCenter As TextBox

        Public Sub New()
            MyBase.New()
            ' The checkbox gets no caption here; the screen sets it through CheckBoxText.
            Me.chkEnabled_Acs = AddRow(New CheckBox With {.Name = "chkEnabled_Acs"})
            Me.cmbBookCopyType = AddRow(NewCombo("cmbBookCopyType"), New Label With {.Name = "lblBookCopyType_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailBookCopy.lblBookCopyType_Acs")}, 20)
            Me.cmbBind = AddRow(NewCombo("cmbBind"), New Label With {.Name = "lblBind_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailBookCopy.lblBind_Acs")}, 20)
            Me.ctlCenter = AddRow(New TextBox With {.Name = "ctlCenter"}, New Label With {.Name = "lblCenter_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailBookCopy.lblCenter_Acs")}, 20)
        End Sub

        Public Property CheckBoxText() As String
            Get
                Return Me.chkEnabled_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkEnabled_Acs.Text = Value
            End Set
        End Property

        Public Sub InitControl(ByVal objDefine As Object, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal objUnitType As Object, ByVal objNumericType As Object)
            myParameterInfo = objParameterInfo
            CCheckBox.InitControl(Me.chkEnabled_Acs, objToolTip)
            ' The entries' values are the enum member names, so SetData and GetData deal in those
            ' names; each display text is looked up as prefix, "_" and name.
            BindCombo(Me.cmbBookCopyType, NamedItems("BooKCopyType", [Enum].GetNames(GetType(DataObjectV719.Device.Common.CEnumDefine.BooKCopyType))))
            BindCombo(Me.cmbBind, NamedItems("BooKCopyBind", [Enum].GetNames(GetType(DataObjectV719.Device.Common.CEnumDefine.BooKCopyBind))))
            Me.lblDetail.Text = Convert.ToString(objUnitType)
        End Sub

        ''' <summary>
        ''' Shared by the page-copy and binding-side panels with other prefixes. Entries follow the
        ''' order of Enum.GetNames.
        ''' </summary>
        Friend Shared Function NamedItems(ByVal strPrefix As String, ByVal aryNames As String()) As ArrayList
            Dim aryItems As New ArrayList
            For Each strName As String In aryNames
                aryItems.Add(New v2.Library.Combo.CComboBoxListItem(strName, CResource.GetResource(strPrefix & "_" & strName, "", strName)))
            Next
            Return aryItems
        End Function

        Public Sub SetData(ByVal blnEnable As Boolean, ByVal strType As String, ByVal strBind As String, ByVal strCenter As String)
            Me.chkEnabled_Acs.Checked = blnEnable
            ' Nothing becomes "", so the combos are always given a string.
            Me.cmbBookCopyType.SelectedValue = If(strType, "")
            Me.cmbBind.SelectedValue = If(strBind, "")
            Me.ctlCenter.Text = If(strCenter, "")
            ' Refreshes the enabled state explicitly in case the loaded values caused no change
            ' events.
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef blnEnable As Boolean, ByRef strType As String, ByRef strBind As String, ByRef strCenter As String)
            blnEnable = Me.chkEnabled_Acs.Checked
            strType = ComboValue(Me.cmbBookCopyType)
            strBind = ComboValue(Me.cmbBind)
            ' The centre width is passed on as typed text, even while the box is disabled.
            strCenter = Me.ctlCenter.Text
        End Sub

        Public Function GetValue() As String
            ' Example: checked, no type or binding side selected, centre "10" gives "True,,,10".
            Return CreateValueList(Me.chkEnabled_Acs.Checked, ComboValue(Me.cmbBookCopyType), ComboValue(Me.cmbBind), Me.ctlCenter.Text)
        End Function

        Public Function GetText(ByVal strNoSetting As String, ByVal strNoCenter As String) As String
            If Not Me.chkEnabled_Acs.Checked Then Return strNoSetting
            ' An empty centre width is shown as strNoCenter rather than left blank, e.g. "<type> /
            ' <side> / " followed by strNoCenter.
            Return Me.cmbBookCopyType.Text & " / " & Me.cmbBind.Text & " / " & If(Me.ctlCenter.Text = "", strNoCenter, Me.ctlCenter.Text)
        End Function

        Protected Overrides Sub OnDataChanged()
            Me.cmbBookCopyType.Enabled = Me.chkEnabled_Acs.Checked
            Me.cmbBind.Enabled = Me.chkEnabled_Acs.Checked
            Me.ctlCenter.Enabled = Me.chkEnabled_Acs.Checked
            ' Only the one-argument event is raised, because the base OnDataChanged is not called.
            RaiseEvent DataChanged(Me)
        End Sub
    End Class

    ''' <summary>Page copy (the book-copy fields without the centre erase), listed on its own row.</summary>
    Public Class UCtlDetailPageCopy
        Inherits UCtlDetailPanel

        ''' <summary>
        ''' The panel has no override of OnDataChanged, so changes raise the inherited two-argument
        ''' DataChanged and nothing here is enabled or disabled.
        ''' </summary>
        Friend chkEnabled_Acs As CheckBox
        Friend cmbBind As ComboBox

        Public Sub New()
            MyBase.New()
            Me.chkEnabled_Acs = AddRow(New CheckBox With {.Name = "chkEnabled_Acs"})
            ' Uses the book-copy panel's resource for the caption, so both panels label the
            ' binding side alike.
            Me.cmbBind = AddRow(NewCombo("cmbBind"), New Label With {.Name = "lblBind_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailBookCopy.lblBind_Acs")}, 20)
        End Sub

        Public Property CheckBoxText() As String
            Get
                Return Me.chkEnabled_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkEnabled_Acs.Text = Value
            End Set
        End Property

        Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            CCheckBox.InitControl(Me.chkEnabled_Acs, objToolTip)
            ' The same binding-side list the book-copy panel builds, via its shared NamedItems.
            BindCombo(Me.cmbBind, UCtlDetailBookCopy.NamedItems("BooKCopyBind", [Enum].GetNames(GetType(DataObjectV719.Device.Common.CEnumDefine.BooKCopyBind))))
        End Sub

        ''' <summary>Page copy is the "PageCopy" book-copy type.</summary>
        Public Function GetValue() As String
            ' Unchecked with side "<s>" gives "False,,<s>"; checked gives "True,PageCopy,<s>". The
            ' binding side is included either way.
            Return CreateValueList(Me.chkEnabled_Acs.Checked, If(Me.chkEnabled_Acs.Checked, "PageCopy", ""), ComboValue(Me.cmbBind))
        End Function

        Public Function GetText(ByVal strNoSetting As String) As String
            If Not Me.chkEnabled_Acs.Checked Then Return strNoSetting
            ' The summary reuses the checkbox caption as the name of the setting.
            Return Me.chkEnabled_Acs.Text & " / " & Me.cmbBind.Text
        End Function
    End Class

    ''' <summary>Binding side of the original: automatic or a chosen edge.</summary>
    Public Class UCtlDetailBindDirection
        Inherits UCtlDetailPanel

        ''' <summary>
        ''' Turns the binding-side setting on; SetData derives it from the loaded values rather than
        ''' taking it as a parameter.
        ''' </summary>
        Friend chkEnabled_Acs As CheckBox
        Friend chkAuto_Acs As CheckBox
        Friend cmbDirection As ComboBox

        Public Sub New()
            MyBase.New()
            Me.chkEnabled_Acs = AddRow(New CheckBox With {.Name = "chkEnabled_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailBindDirection.chkEnabled_Acs")})
            ' No caption is passed, so this checkbox takes the full width minus the 20-pixel
            ' indent.
            Me.chkAuto_Acs = AddRow(New CheckBox With {.Name = "chkAuto_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailBindDirection.chkAuto_Acs")}, Nothing, 20)
            ' The caption label is created without text.
            Me.cmbDirection = AddRow(NewCombo("cmbDirection"), New Label With {.Name = "lblDirection_Acs"}, 20)
        End Sub

        Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            CCheckBox.InitControl(Me.chkEnabled_Acs, objToolTip)
            CCheckBox.InitControl(Me.chkAuto_Acs, objToolTip)
            ' The entries' values are the DirectionName member names; captions come from
            ' "DirectionName_" resources.
            BindCombo(Me.cmbDirection, UCtlDetailBookCopy.NamedItems("DirectionName", [Enum].GetNames(GetType(DataObjectV719.Device.Common.CEnumDefine.DirectionName))))
        End Sub

        ''' <param name="objSendGroup">the program key's send group (the binding side counts for scans that make a file)</param>
        Public Sub SetData(ByVal blnAuto As Boolean, ByVal strDirection As String, ByVal objSendGroup As Object)
            Me.chkAuto_Acs.Checked = blnAuto
            Me.cmbDirection.SelectedValue = If(strDirection, "")
            ' Example: auto False and direction "" leave the setting off; auto True, or any
            ' non-empty direction, turns it on. objSendGroup is not read here.
            Me.chkEnabled_Acs.Checked = blnAuto OrElse Not String.IsNullOrEmpty(strDirection)
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef blnAuto As Boolean, ByRef strDirection As String, ByRef blnEnable As Boolean)
            blnEnable = Me.chkEnabled_Acs.Checked
            ' A switched-off setting always reports auto as False, whatever chkAuto_Acs shows; the
            ' direction is returned regardless.
            blnAuto = blnEnable AndAlso Me.chkAuto_Acs.Checked
            strDirection = ComboValue(Me.cmbDirection)
        End Sub

        Public Function GetValue() As String
            ' Uses the same rule as GetData, so a disabled setting with auto ticked compares as
            ' "False,<direction>".
            Return CreateValueList(Me.chkEnabled_Acs.Checked AndAlso Me.chkAuto_Acs.Checked, ComboValue(Me.cmbDirection))
        End Function

        Public Function GetText(ByVal strAuto As String) As String
            ' Only chkAuto_Acs is checked here, not chkEnabled_Acs.
            If Me.chkAuto_Acs.Checked Then Return strAuto
            Return Me.cmbDirection.Text
        End Function

        Protected Overrides Sub OnDataChanged()
            Me.chkAuto_Acs.Enabled = Me.chkEnabled_Acs.Checked
            ' The direction list is usable only when the setting is on and auto is off; auto
            ' itself only needs the setting on.
            Me.cmbDirection.Enabled = Me.chkEnabled_Acs.Checked AndAlso Not Me.chkAuto_Acs.Checked
            MyBase.OnDataChanged()
        End Sub
    End Class

    ''' <summary>Header/footer stamp: on/off and which of the device's header/footer entries is printed.</summary>
    Public Class UCtlDetailHeaderFooter
        Inherits UCtlDetailPanel

        Friend chkData_Acs As CheckBox
        Friend lblCombo_Acs As Label
        Friend cmbData As ComboBox

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = AddRow(New CheckBox With {.Name = "chkData_Acs"})
            ' Kept in a field so LabelText can change the caption after construction.
            Me.lblCombo_Acs = New Label With {.Name = "lblCombo_Acs"}
            Me.cmbData = AddRow(NewCombo("cmbData"), Me.lblCombo_Acs, 20)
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
                Return Me.lblCombo_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblCombo_Acs.Text = Value
            End Set
        End Property

        ''' <summary>The choices are the numbers 1-20 of the header/footer entries (the device's list holds their texts).</summary>
        Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice)
            myParameterInfo = objParameterInfo
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            Dim aryItems As New ArrayList
            ' Values are "1" to "20" and texts "01" to "20", so SetData expects the unpadded form
            ' ("7", not "07"). objDeviceInfo is not read here.
            For intId As Integer = 1 To 20
                aryItems.Add(New v2.Library.Combo.CComboBoxListItem(intId.ToString(), intId.ToString("00")))
            Next
            BindCombo(Me.cmbData, aryItems)
        End Sub

        Public Sub SetData(ByVal blnEnable As Boolean, ByVal strId As String)
            Me.chkData_Acs.Checked = blnEnable
            Me.cmbData.SelectedValue = If(strId, "")
            ' Refreshes the combo's enabled state for the loaded checkbox.
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef blnEnable As Boolean, ByRef strId As String)
            blnEnable = Me.chkData_Acs.Checked
            strId = ComboValue(Me.cmbData)
        End Sub

        Public Function GetValue() As String
            ' Example: on with entry 7 gives "True,7"; the entry is included even when off, e.g.
            ' "False,7".
            Return CreateValueList(Me.chkData_Acs.Checked, ComboValue(Me.cmbData))
        End Function

        Public Function GetText(ByVal strOff As String) As String
            If Not Me.chkData_Acs.Checked Then Return strOff
            ' Returns the padded text, e.g. "07".
            Return Me.cmbData.Text
        End Function

        Protected Overrides Sub OnDataChanged()
            Me.cmbData.Enabled = Me.chkData_Acs.Checked
            MyBase.OnDataChanged()
        End Sub
    End Class

    ''' <summary>
    ''' Searchable PDF: on/off with the OCR language, direction correction and automatic file name,
    ''' and the outline PDF choice. The screen enables the two parts by file format.
    ''' </summary>
    Public Class UCtlDetailSearchablepdf
        Inherits UCtlDetailPanel

        Friend chkSearchablepdf As CheckBox
        Friend cmbLanguage As ComboBox
        Friend chkDirectionCorrection_Acs As CheckBox
        Friend chkAutoFileName_Acs As CheckBox
        Friend chkOutlinePdf As CheckBox

        Public Sub New()
            MyBase.New()
            ' Searchable PDF and outline PDF sit at the left edge; the three OCR options are
            ' indented under searchable PDF.
            Me.chkSearchablepdf = AddRow(New CheckBox With {.Name = "chkSearchablepdf", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSearchablepdf.chkSearchablepdf")})
            Me.cmbLanguage = AddRow(NewCombo("cmbLanguage"), New Label With {.Name = "lblLanguage_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSearchablepdf.lblLanguage_Acs")}, 20)
            Me.chkDirectionCorrection_Acs = AddRow(New CheckBox With {.Name = "chkDirectionCorrection_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSearchablepdf.chkDirectionCorrection_Acs")}, Nothing, 20)
            Me.chkAutoFileName_Acs = AddRow(New CheckBox With {.Name = "chkAutoFileName_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSearchablepdf.chkAutoFileName_Acs")}, Nothing, 20)
            Me.chkOutlinePdf = AddRow(New CheckBox With {.Name = "chkOutlinePdf", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSearchablepdf.chkOutlinePdf")})
        End Sub

        Public Sub InitControl(ByVal objDefine As Object, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            ' All four checkboxes are set up here; the language list arrives separately through
            ' InitCombo.
            For Each chk As CheckBox In New CheckBox() {Me.chkSearchablepdf, Me.chkDirectionCorrection_Acs, Me.chkAutoFileName_Acs, Me.chkOutlinePdf}
                CCheckBox.InitControl(chk, objToolTip)
            Next
        End Sub

        Public Sub InitCombo(ByVal aryLanguages As ArrayList)
            BindCombo(Me.cmbLanguage, aryLanguages)
        End Sub

        Public Sub SetData(ByVal blnEnable As Boolean, ByVal strLanguage As String, ByVal blnDirectionCorrection As Boolean, ByVal blnAutoFileName As Boolean, ByVal blnOutline As Boolean)
            Me.chkSearchablepdf.Checked = blnEnable
            Me.cmbLanguage.SelectedValue = If(strLanguage, "")
            Me.chkDirectionCorrection_Acs.Checked = blnDirectionCorrection
            Me.chkAutoFileName_Acs.Checked = blnAutoFileName
            Me.chkOutlinePdf.Checked = blnOutline
            ' Refreshes the dependent parts; their enabling also depends on
            ' chkSearchablepdf.Enabled, which the screen sets through SetCtlSearchablepdfEnable.
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef blnEnable As Boolean, ByRef strLanguage As String, ByRef blnDirectionCorrection As Boolean, ByRef blnAutoFileName As Boolean, ByRef blnOutline As Boolean)
            ' A box that is ticked but disabled (the format does not allow it) reports False; the
            ' same applies to outline PDF. Language, direction correction and automatic file name
            ' are returned as shown.
            blnEnable = Me.chkSearchablepdf.Checked AndAlso Me.chkSearchablepdf.Enabled
            strLanguage = ComboValue(Me.cmbLanguage)
            blnDirectionCorrection = Me.chkDirectionCorrection_Acs.Checked
            blnAutoFileName = Me.chkAutoFileName_Acs.Checked
            blnOutline = Me.chkOutlinePdf.Checked AndAlso Me.chkOutlinePdf.Enabled
        End Sub

        Public Function GetValue() As String
            Dim blnEnable As Boolean, strLanguage As String = "", blnDirection As Boolean, blnAuto As Boolean, blnOutline As Boolean
            ' Going through GetData makes the compared value follow the same enabled rules, e.g.
            ' ticked but disabled gives "False,...".
            GetData(blnEnable, strLanguage, blnDirection, blnAuto, blnOutline)
            Return CreateValueList(blnEnable, strLanguage, blnDirection, blnAuto, blnOutline)
        End Function

        Public Function GetText() As String
            ' Example: both ticked gives "<searchable> (<language>) <outline>"; only outline gives
            ' just its caption, because Trim removes the leading space; neither gives "". Enabled
            ' is not consulted here.
            Dim strText As String = If(Me.chkSearchablepdf.Checked, Me.chkSearchablepdf.Text & " (" & Me.cmbLanguage.Text & ")", "")
            If Me.chkOutlinePdf.Checked Then strText = (strText & " " & Me.chkOutlinePdf.Text).Trim()
            Return strText
        End Function

        ''' <summary>Whether searchable PDF can be chosen (the file format is a PDF), whether its options can, and whether to hide them.</summary>
        Public Sub SetCtlSearchablepdfEnable(ByVal blnEnable As Boolean, ByVal blnOptionEnable As Boolean, ByVal blnHide As Boolean)
            Me.chkSearchablepdf.Enabled = blnEnable
            ' The language needs all three: the feature allowed, its options allowed, and the box
            ' ticked; the two option checkboxes copy its state.
            Me.cmbLanguage.Enabled = blnEnable AndAlso blnOptionEnable AndAlso Me.chkSearchablepdf.Checked
            Me.chkDirectionCorrection_Acs.Enabled = Me.cmbLanguage.Enabled
            Me.chkAutoFileName_Acs.Enabled = Me.cmbLanguage.Enabled
            ' Hiding only changes visibility; the hidden boxes keep their values and still go into
            ' GetData.
            Me.chkDirectionCorrection_Acs.Visible = Not blnHide
            Me.chkAutoFileName_Acs.Visible = Not blnHide
        End Sub

        Public Sub SetCtlOutlinePdfEnable(ByVal blnEnable As Boolean)
            Me.chkOutlinePdf.Enabled = blnEnable
        End Sub

        Protected Overrides Sub OnDataChanged()
            ' Recomputed from the checkbox's own Enabled and Checked state, so the last
            ' SetCtlSearchablepdfEnable call still limits it.
            Me.cmbLanguage.Enabled = Me.chkSearchablepdf.Enabled AndAlso Me.chkSearchablepdf.Checked
            Me.chkDirectionCorrection_Acs.Enabled = Me.cmbLanguage.Enabled
            Me.chkAutoFileName_Acs.Enabled = Me.cmbLanguage.Enabled
            MyBase.OnDataChanged()
        End Sub
    End Class

    ''' <summary>
    ''' Office Open XML output (Word/Excel files): OCR on/off with its language, the output type
    ''' and direction correction; it applies only while the file format (FileFormat) is one of them.
    ''' </summary>
    Public Class UCtlOfficeOpenXml
        Inherits UCtlDetailPanel

        Friend chkOcr_Acs As CheckBox
        Friend cmbLanguage As ComboBox
        Friend cmbOutputType As ComboBox
        Friend chkDirectionCorrection_Acs As CheckBox

        ''' <summary>The file format chosen on the screen (Nothing when none).</summary>
        Public Property FileFormat As String

        Public Sub New()
            MyBase.New()
            Me.chkOcr_Acs = AddRow(New CheckBox With {.Name = "chkOcr_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlOfficeOpenXml.chkOcr_Acs")})
            ' Uses the searchable-PDF panel's resource for this caption and for the
            ' direction-correction caption below, so both panels word them alike.
            Me.cmbLanguage = AddRow(NewCombo("cmbLanguage"), New Label With {.Name = "lblLanguage_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSearchablepdf.lblLanguage_Acs")}, 20)
            Me.cmbOutputType = AddRow(NewCombo("cmbOutputType"), New Label With {.Name = "lblOutputType_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlOfficeOpenXml.lblOutputType_Acs")}, 20)
            Me.chkDirectionCorrection_Acs = AddRow(New CheckBox With {.Name = "chkDirectionCorrection_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailSearchablepdf.chkDirectionCorrection_Acs")}, Nothing, 20)
        End Sub

        Public Sub InitControl(ByVal objDefine As Object, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            CCheckBox.InitControl(Me.chkOcr_Acs, objToolTip)
            ' Only the two checkboxes are set up here; both lists come through InitCombo.
            CCheckBox.InitControl(Me.chkDirectionCorrection_Acs, objToolTip)
        End Sub

        Public Sub InitCombo(ByVal aryLanguages As ArrayList, ByVal aryOutputTypes As ArrayList)
            BindCombo(Me.cmbLanguage, aryLanguages)
            BindCombo(Me.cmbOutputType, aryOutputTypes)
        End Sub

        Public Sub SetData(ByVal blnOcr As Boolean, ByVal strLanguage As String, ByVal strOutputType As String, ByVal blnDirectionCorrection As Boolean, ByVal strFileFormat As String)
            ' Stored first, because SetSearchablepdPdfEnable, called at the end, decides the
            ' enabled state from it.
            Me.FileFormat = strFileFormat
            Me.chkOcr_Acs.Checked = blnOcr
            Me.cmbLanguage.SelectedValue = If(strLanguage, "")
            Me.cmbOutputType.SelectedValue = If(strOutputType, "")
            Me.chkDirectionCorrection_Acs.Checked = blnDirectionCorrection
            ' SetSearchablepdPdfEnable is called instead of OnDataChanged, so this adds no
            ' DataChanged of its own beyond those raised by the value changes.
            SetSearchablepdPdfEnable()
        End Sub

        Public Sub GetData(ByRef blnOcr As Boolean, ByRef strLanguage As String, ByRef strOutputType As String, ByRef blnDirectionCorrection As Boolean)
            ' Values are read as shown, even when parts are disabled because the format is not an
            ' Office one.
            blnOcr = Me.chkOcr_Acs.Checked
            strLanguage = ComboValue(Me.cmbLanguage)
            strOutputType = ComboValue(Me.cmbOutputType)
            blnDirectionCorrection = Me.chkDirectionCorrection_Acs.Checked
        End Sub

        Public Function GetValue() As String
            ' Example: OCR on, language "<l>", type "<t>", no correction gives
            ' "True,<l>,<t>,False".
            Return CreateValueList(Me.chkOcr_Acs.Checked, ComboValue(Me.cmbLanguage), ComboValue(Me.cmbOutputType), Me.chkDirectionCorrection_Acs.Checked)
        End Function

        Public Function GetText() As String
            ' Without OCR only the output type is summarized.
            If Not Me.chkOcr_Acs.Checked Then Return Me.cmbOutputType.Text
            Return Me.chkOcr_Acs.Text & " (" & Me.cmbLanguage.Text & ") " & Me.cmbOutputType.Text
        End Function

        ''' <summary>The OCR parts can be set only for the Office Open XML formats.</summary>
        Public Sub SetSearchablepdPdfEnable()
            ' Only these three format names enable the parts; any other value, or Nothing,
            ' disables them all.
            Dim blnOffice As Boolean = (Me.FileFormat = "OfficeOpenXml" OrElse Me.FileFormat = "Docx" OrElse Me.FileFormat = "Xlsx")
            Me.chkOcr_Acs.Enabled = blnOffice
            ' The language and direction correction also need OCR ticked; the output type needs
            ' only the format.
            Me.cmbLanguage.Enabled = blnOffice AndAlso Me.chkOcr_Acs.Checked
            Me.cmbOutputType.Enabled = blnOffice
            Me.chkDirectionCorrection_Acs.Enabled = Me.cmbLanguage.Enabled
        End Sub

        Protected Overrides Sub OnDataChanged()
            ' Each change re-evaluates against the last FileFormat, which only SetData or the
            ' property setter change.
            SetSearchablepdPdfEnable()
            MyBase.OnDataChanged()
        End Sub
    End Class

    ''' <summary>File format of a scan program key, its page mode (one file per page or one for all) and the pages per file.</summary>
    Public Class UCtlDetailFileFormat
        Inherits UCtlDetailPanel

        Friend cmbData As ComboBox
        Friend chkMultiPage_Acs As CheckBox
        Friend txtPageUnit_Asc As TextBox

        Public Sub New()
            MyBase.New()
            ' The file-format row is not indented; the page-mode options below it are.
            Me.cmbData = AddRow(NewCombo("cmbData"), New Label With {.Name = "lblFileFormat_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailFileFormat.lblFileFormat_Acs")})
            Me.chkMultiPage_Acs = AddRow(New CheckBox With {.Name = "chkMultiPage_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailFileFormat.chkMultiPage_Acs")}, Nothing, 20)
            Me.txtPageUnit_Asc = AddRow(New TextBox With {.Name = "txtPageUnit_Asc"}, New Label With {.Name = "lblPageUnit_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailFileFormat.lblPageUnit_Acs")}, 20)
        End Sub

        Public Sub InitControl(ByVal objDefine As Object, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            ' The format list is bound separately through InitCombo.
            CCheckBox.InitControl(Me.chkMultiPage_Acs, objToolTip)
        End Sub

        Public Sub InitCombo(ByVal aryItems As ArrayList)
            BindCombo(Me.cmbData, aryItems)
        End Sub

        ''' <param name="strOutputPageMode">"MultiPage" (one file) or "SinglePage" (a file per page unit)</param>
        Public Sub SetData(ByVal strFileFormat As String, ByVal strOutputPageMode As String, ByVal strPageUnit As String, ByVal objSendGroup As Object)
            Me.cmbData.SelectedValue = If(strFileFormat, "")
            ' Any mode other than "SinglePage", including Nothing or "", ticks the one-file
            ' option. objSendGroup is not read here.
            Me.chkMultiPage_Acs.Checked = (strOutputPageMode <> "SinglePage")
            Me.txtPageUnit_Asc.Text = If(strPageUnit, "")
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef strFileFormat As String, ByRef strOutputPageMode As String, ByRef strPageUnit As String)
            strFileFormat = ComboValue(Me.cmbData)
            ' The checkbox maps back to exactly one of the two mode names, so a loaded unknown
            ' mode is written back as "MultiPage".
            strOutputPageMode = If(Me.chkMultiPage_Acs.Checked, "MultiPage", "SinglePage")
            strPageUnit = Me.txtPageUnit_Asc.Text
        End Sub

        Public Function GetValue() As String
            ' The page unit is not part of the compared value, e.g. "Docx,SinglePage" whatever the
            ' unit.
            Return CreateValueList(ComboValue(Me.cmbData), If(Me.chkMultiPage_Acs.Checked, "MultiPage", "SinglePage"))
        End Function

        Public Function GetText() As String
            ' Example: "<format> (<checkbox caption>)" when one file is made, otherwise just the
            ' format's text.
            Return Me.cmbData.Text & If(Me.chkMultiPage_Acs.Checked, " (" & Me.chkMultiPage_Acs.Text & ")", "")
        End Function

        Protected Overrides Sub OnDataChanged()
            ' The pages-per-file box only matters for single-page output, so it is enabled only
            ' then.
            Me.txtPageUnit_Asc.Enabled = Not Me.chkMultiPage_Acs.Checked
            MyBase.OnDataChanged()
        End Sub
    End Class
End Namespace
