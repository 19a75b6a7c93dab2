' Supplies detail panels for options that take a choice rather than a single check: a choice
' between two values, original orientation, duplex, an automatic-or-chosen value, background
' adjustment and special originals. Each panel builds its rows in its constructor through the
' UCtlDetailPanel base's AddRow and keeps the control it hands back. Callers fill combos through
' InitControl or InitCombo before SetData, so that a stored value can be found among the bound
' items. GetData and GetValue read the state back, with GetValue packing several parts through
' CreateValueList, and GetText gives the list text. Panels with dependent controls override
' OnDataChanged to enable those controls from the controlling check box, and their SetData calls
' it so that a freshly loaded state is consistent.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
    ''' <summary>One of two choices, each standing for a value (Rdo1Value / Rdo2Value).</summary>
    Public Class UCtlDetailRdoSelect_2item
        Inherits UCtlDetailPanel

        Friend rdo1_Acs As RadioButton
        Friend rdo2_Acs As RadioButton

        Public Sub New()
            MyBase.New()
            Me.rdo1_Acs = AddRow(New RadioButton With {.Name = "rdo1_Acs", .Checked = True}, Nothing, 8)
            Me.rdo2_Acs = AddRow(New RadioButton With {.Name = "rdo2_Acs"}, Nothing, 8)
        End Sub

        Public Property Rdo1Text() As String
            Get
                Return Me.rdo1_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.rdo1_Acs.Text = Value
            End Set
        End Property

        Public Property Rdo2Text() As String
            Get
                Return Me.rdo2_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.rdo2_Acs.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' Values the two radios stand for; UCtlDetailRdoSelect_2itemEx sets them in InitControl.
        ''' </summary>
        Public Property Rdo1Value As String
        Public Property Rdo2Value As String

        Public Sub SetData(ByVal strValue As String)
            ' Only an exact match of Rdo2Value selects the second radio. Anything else, including
            ' Nothing and unknown values, selects the first, e.g. with values "Off"/"On",
            ' SetData("X") makes GetValue return "Off". The Nothing test matters because in Visual
            ' Basic Nothing compares equal to "" and would otherwise match an empty Rdo2Value.
            Me.rdo2_Acs.Checked = (strValue IsNot Nothing AndAlso strValue = Me.Rdo2Value)
            ' Derived from the second radio so that exactly one of the two is checked, whatever
            ' their grouping.
            Me.rdo1_Acs.Checked = Not Me.rdo2_Acs.Checked
        End Sub

        Public Sub GetData(ByRef strValue As String)
            strValue = GetValue()
        End Sub

        Public Function GetValue() As String
            Return If(Me.rdo2_Acs.Checked, Me.Rdo2Value, Me.Rdo1Value)
        End Function

        Public Function GetText() As String
            ' The checked radio's own caption, that is, Rdo1Text or Rdo2Text.
            Return If(Me.rdo2_Acs.Checked, Me.rdo2_Acs.Text, Me.rdo1_Acs.Text)
        End Function
    End Class

    ''' <summary>UCtlDetailRdoSelect_2item whose two values are given with InitControl.</summary>
    Public Class UCtlDetailRdoSelect_2itemEx
        Inherits UCtlDetailRdoSelect_2item

        Public Sub InitControl(ByVal objParameterInfo As CParameterInfo, ByVal strValue1 As String, ByVal strValue2 As String, ByRef objToolTip As ToolTip)
            ' myParameterInfo belongs to the base panel.
            myParameterInfo = objParameterInfo
            Me.Rdo1Value = strValue1
            Me.Rdo2Value = strValue2
            CRadioButton.InitControl(Me.rdo1_Acs, objToolTip)
            CRadioButton.InitControl(Me.rdo2_Acs, objToolTip)
        End Sub
    End Class

    ''' <summary>Which edge of the original is at the top (Top, Bottom, Left, Right).</summary>
    Public Class UCtlDetailOrientation
        Inherits UCtlDetailPanel

        Friend cmbData As ComboBox

        Public Sub New()
            MyBase.New()
            Me.cmbData = AddRow(NewCombo("cmbData"), New Label With {.Name = "lblData_Acs"})
        End Sub

        Public Sub InitControl(ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            Dim aryItems As New ArrayList
            ' Item values are the direction words themselves, which SetData and GetValue use. The
            ' shown text comes from the resource named DirectionName_ plus the word, e.g.
            ' DirectionName_Left, with the word also passed as the last GetResource argument.
            For Each strDirection As String In New String() {"Top", "Bottom", "Left", "Right"}
                aryItems.Add(New v2.Library.Combo.CComboBoxListItem(strDirection, CResource.GetResource("DirectionName_" & strDirection, "", strDirection)))
            Next
            BindCombo(Me.cmbData, aryItems)
        End Sub

        Public Sub SetData(ByVal strDirection As String)
            ' Nothing is turned into "" before it is assigned as SelectedValue.
            Me.cmbData.SelectedValue = If(strDirection, "")
        End Sub

        Public Sub GetData(ByRef strDirection As String)
            strDirection = GetValue()
        End Sub

        Public Function GetValue() As String
            Return ComboValue(Me.cmbData)
        End Function

        Public Function GetText() As String
            ' The displayed text of the chosen item, not its value.
            Return Me.cmbData.Text
        End Function
    End Class

    ''' <summary>Two-sided original, and whether only the cover is one-sided.</summary>
    Public Class UCtlDetailDuplex
        Inherits UCtlDetailPanel

        Friend chkDuplex_Acs As CheckBox
        Friend chkCoverAndDuplex_Acs As CheckBox

        Public Sub New()
            MyBase.New()
            Me.chkDuplex_Acs = AddRow(New CheckBox With {.Name = "chkDuplex_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailDuplex.chkDuplex_Acs")})
            Me.chkCoverAndDuplex_Acs = AddRow(New CheckBox With {.Name = "chkCoverAndDuplex_Acs", .Text = CResource.GetResource("GUI.Setting.Address.UserControl.UCtlDetailDuplex.chkCoverAndDuplex_Acs")}, Nothing, 20)
        End Sub

        Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo
            CCheckBox.InitControl(Me.chkDuplex_Acs, objToolTip)
            CCheckBox.InitControl(Me.chkCoverAndDuplex_Acs, objToolTip)
        End Sub

        Public Sub SetData(ByVal blnDuplex As Boolean, ByVal blnCoverAndDuplex As Boolean)
            Me.chkDuplex_Acs.Checked = blnDuplex
            Me.chkCoverAndDuplex_Acs.Checked = blnCoverAndDuplex
            ' Brings the cover box's enabled state in line with the loaded duplex value.
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef blnDuplex As Boolean, ByRef blnCoverAndDuplex As Boolean)
            blnDuplex = Me.chkDuplex_Acs.Checked
            ' The cover flag counts only with duplex on, so duplex off with the cover box still
            ' ticked reads back as False, False.
            blnCoverAndDuplex = Me.chkDuplex_Acs.Checked AndAlso Me.chkCoverAndDuplex_Acs.Checked
        End Sub

        Public Function GetValue() As String
            Dim blnDuplex As Boolean, blnCover As Boolean
            GetData(blnDuplex, blnCover)
            ' Both flags, after the duplex rule in GetData, go into CreateValueList in
            ' duplex-then-cover order.
            Return CreateValueList(blnDuplex, blnCover)
        End Function

        Public Function GetText() As String
            ' Off uses the Function_Off resource. With both boxes on, the text is the duplex
            ' caption, " / ", then the cover caption.
            If Not Me.chkDuplex_Acs.Checked Then Return CResource.GetResource("Function_Off", "", "Off")
            If Me.chkCoverAndDuplex_Acs.Checked Then Return Me.chkDuplex_Acs.Text & " / " & Me.chkCoverAndDuplex_Acs.Text
            Return Me.chkDuplex_Acs.Text
        End Function

        Protected Overrides Sub OnDataChanged()
            ' The cover option can only be changed while duplex is ticked.
            Me.chkCoverAndDuplex_Acs.Enabled = Me.chkDuplex_Acs.Checked
            MyBase.OnDataChanged()
        End Sub
    End Class

    ''' <summary>An automatic choice (check) or a chosen value (combo), e.g. auto colour or a colour mode.</summary>
    Public Class UCtlDetailCheckCombo
        Inherits UCtlDetailPanel

        Friend chkData_Acs As CheckBox
        Friend lblCombo_Acs As Label
        Friend cmbData As ComboBox

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = AddRow(New CheckBox With {.Name = "chkData_Acs"})
            Me.lblCombo_Acs = New Label With {.Name = "lblCombo_Acs"}
            ' The combo row takes lblCombo_Acs as its label, which is the label LabelText writes
            ' to.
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

        Public Sub InitCombo(ByVal aryItems As ArrayList)
            BindCombo(Me.cmbData, aryItems)
        End Sub

        Public Sub InitControl(ByRef objToolTip As ToolTip)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
        End Sub

        Public Sub SetData(ByVal blnAuto As Boolean, ByVal strValue As String)
            Me.chkData_Acs.Checked = blnAuto
            ' A Nothing value becomes "" before it is selected.
            Me.cmbData.SelectedValue = If(strValue, "")
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef blnAuto As Boolean, ByRef strValue As String)
            blnAuto = Me.chkData_Acs.Checked
            strValue = ComboValue(Me.cmbData)
        End Sub

        Public Function GetValue() As String
            ' The combo value is packed even while the automatic choice is on.
            Return CreateValueList(Me.chkData_Acs.Checked, ComboValue(Me.cmbData))
        End Function

        ''' <summary>strAuto when the automatic choice is on, otherwise the chosen value's text.</summary>
        Public Function GetText(ByVal strAuto As String) As String
            If Me.chkData_Acs.Checked Then Return strAuto
            Return Me.cmbData.Text
        End Function

        Protected Overrides Sub OnDataChanged()
            ' Turning the automatic choice on disables the combo; the combo keeps its selection.
            Me.cmbData.Enabled = Not Me.chkData_Acs.Checked
            MyBase.OnDataChanged()
        End Sub
    End Class

    ''' <summary>
    ''' Background adjustment: background removal (radio 1) or colour background removal (radio 2),
    ''' each with its own density list, or automatic exposure (check).
    ''' </summary>
    Public Class UCtlDetailRadioCheck
        Inherits UCtlDetailPanel

        Friend chkData_Acs As CheckBox
        Friend rdo1_Acs As RadioButton
        Friend rdo2_Acs As RadioButton
        Friend lblCombo_Acs As Label
        Friend cmbData As ComboBox
        Private myItems1 As ArrayList
        Private myItems2 As ArrayList
        ''' <summary>
        ''' Mode strings returned by GetData and GetValue and accepted by SetData for the two
        ''' radios.
        ''' </summary>
        Private Const MODE_1 As String = "BackgroundRemoval"
        Private Const MODE_2 As String = "ColorGroundRemoval"

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = AddRow(New CheckBox With {.Name = "chkData_Acs"})
            Me.rdo1_Acs = AddRow(New RadioButton With {.Name = "rdo1_Acs", .Checked = True}, Nothing, 20)
            Me.rdo2_Acs = AddRow(New RadioButton With {.Name = "rdo2_Acs"}, Nothing, 20)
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

        Public Property RadioText1() As String
            Get
                Return Me.rdo1_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.rdo1_Acs.Text = Value
            End Set
        End Property

        Public Property RadioText2() As String
            Get
                Return Me.rdo2_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.rdo2_Acs.Text = Value
            End Set
        End Property

        Public Property LabelText1() As String
            Get
                Return Me.lblCombo_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblCombo_Acs.Text = Value
            End Set
        End Property

        ''' <summary>The density lists of the two modes.</summary>
        Public Sub InitCombo(ByVal aryItems1 As ArrayList, ByVal aryItems2 As ArrayList)
            myItems1 = aryItems1
            myItems2 = aryItems2
            ' Binds the list of whichever mode is checked at the time; before SetData that is the
            ' first list, since rdo1 starts checked.
            BindCombo(Me.cmbData, If(Me.rdo2_Acs.Checked, myItems2, myItems1))
        End Sub

        Public Sub InitControl(ByRef objToolTip As ToolTip)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            CRadioButton.InitControl(Me.rdo1_Acs, objToolTip)
            CRadioButton.InitControl(Me.rdo2_Acs, objToolTip)
        End Sub

        Public Sub SetData(ByVal strMode As String, ByVal blnAutoExpo As Boolean, ByVal strDensity As String)
            ' Only MODE_2 selects colour background removal; any other mode, e.g. "", selects
            ' MODE_1.
            Me.rdo2_Acs.Checked = (strMode = MODE_2)
            Me.rdo1_Acs.Checked = Not Me.rdo2_Acs.Checked
            Me.chkData_Acs.Checked = blnAutoExpo
            ' Rebinds the combo to the chosen mode's list before the density is selected, so the
            ' density is looked up in that mode's list. This happens only once InitCombo has
            ' supplied the lists.
            If myItems1 IsNot Nothing Then BindCombo(Me.cmbData, If(Me.rdo2_Acs.Checked, myItems2, myItems1))
            Me.cmbData.SelectedValue = If(strDensity, "")
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef strMode As String, ByRef blnAutoExpo As Boolean, ByRef strDensity As String)
            strMode = If(Me.rdo2_Acs.Checked, MODE_2, MODE_1)
            blnAutoExpo = Me.chkData_Acs.Checked
            ' The density is read whatever the auto exposure state.
            strDensity = ComboValue(Me.cmbData)
        End Sub

        Public Function GetValue() As String
            Return CreateValueList(If(Me.rdo2_Acs.Checked, MODE_2, MODE_1), Me.chkData_Acs.Checked, ComboValue(Me.cmbData))
        End Function

        Public Function GetText(ByVal strAuto As String, ByVal strMode1 As String, ByVal strMode2 As String) As String
            If Me.chkData_Acs.Checked Then Return strAuto
            ' Without auto exposure, the text is the mode text, a space and the density text, e.g.
            ' mode text "Removal" and density "3" give "Removal 3".
            Return If(Me.rdo2_Acs.Checked, strMode2, strMode1) & " " & Me.cmbData.Text
        End Function

        Protected Overrides Sub OnDataChanged()
            ' Auto exposure disables both mode radios and the density combo.
            Me.rdo1_Acs.Enabled = Not Me.chkData_Acs.Checked
            Me.rdo2_Acs.Enabled = Not Me.chkData_Acs.Checked
            Me.cmbData.Enabled = Not Me.chkData_Acs.Checked
            Dim aryWanted As ArrayList = If(Me.rdo2_Acs.Checked, myItems2, myItems1)
            ' Rebinds only when the combo is not already bound to the checked mode's list. A
            ' change that keeps the mode leaves the current binding alone, while a mode switch
            ' swaps in the other list.
            If aryWanted IsNot Nothing AndAlso Not Object.ReferenceEquals(Me.cmbData.DataSource, aryWanted) Then BindCombo(Me.cmbData, aryWanted)
            MyBase.OnDataChanged()
        End Sub
    End Class

    ''' <summary>A special original (e.g. a thin or mixed-size original) chosen from a list.</summary>
    Public Class UCtlDetailSpecial
        Inherits UCtlDetailPanel

        Friend chkData_Acs As CheckBox
        Friend lblCombo_Acs As Label
        Friend cmbData As ComboBox

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = AddRow(New CheckBox With {.Name = "chkData_Acs"})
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

        Public Sub InitCombo(ByVal aryItems As ArrayList)
            BindCombo(Me.cmbData, aryItems)
        End Sub

        Public Sub InitControl(ByRef objToolTip As ToolTip)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
        End Sub

        ''' <summary>"" or "None" is no special original (box unticked).</summary>
        Public Sub SetData(ByVal strType As String)
            ' A value of "", Nothing or "None" unticks the box and leaves the combo untouched. Any
            ' other value ticks the box and is selected in the combo.
            Me.chkData_Acs.Checked = Not (String.IsNullOrEmpty(strType) OrElse strType = "None")
            If Me.chkData_Acs.Checked Then Me.cmbData.SelectedValue = strType
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef strType As String)
            strType = GetValue()
        End Sub

        Public Function GetValue() As String
            ' An unticked box always reads back as "None", so SetData("") followed by GetValue
            ' returns "None".
            If Not Me.chkData_Acs.Checked Then Return "None"
            Return ComboValue(Me.cmbData)
        End Function

        Public Function GetText(ByVal strNone As String) As String
            If Not Me.chkData_Acs.Checked Then Return strNone
            Return Me.cmbData.Text
        End Function

        Protected Overrides Sub OnDataChanged()
            ' The list can be used only while a special original is ticked.
            Me.cmbData.Enabled = Me.chkData_Acs.Checked
            MyBase.OnDataChanged()
        End Sub
    End Class
End Namespace
