' Five detail panels edit the settings of a program key, each built on UCtlDetailPanel. The
' constructor creates the inputs through AddRow, InitControl binds them to define items and the
' shared tool tip, and SetData loads stored strings into them. GetData hands back the separate
' values, GetValue builds one value string through CreateValueList, and GetText builds the display
' text. The panels with an on/off checkbox override OnDataChanged to enable their inputs only
' while the box is checked, then pass on to the base. UCtlDetailRange instead raises its own
' one-argument DataChanged, and its InitControl should run before SetData, since SetData clamps to
' the limits InitControl sets.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
    ''' <summary>One text of a program key (file name, start page ...), limited by its define item.</summary>
    Public Class UCtlDetailText
        Inherits UCtlDetailPanel

        Friend txtData As PsaInputText

        Public Sub New()
            MyBase.New()
            Me.txtData = AddRow(New PsaInputText With {.Name = "txtData"})
        End Sub

        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal enmControlType As PsaInputText.ControlType, _
                               ByVal objLabelNecessary As Label, ByRef objToolTip As ToolTip)
            ' The panel's own title label lblTitle_Acs becomes this input's label, whereas the
            ' panels with a checkbox pass a label created for their second row.
            Me.txtData.InitControl(objDefineItem, enmControlType, Me.lblTitle_Acs, objLabelNecessary, objToolTip)
        End Sub

        Public Sub SetData(ByVal strValue As String)
            ' Nothing is replaced by an empty string before it reaches the input.
            Me.txtData.Text = If(strValue, "")
        End Sub

        Public Sub GetData(ByRef strValue As String)
            strValue = Me.txtData.Text
        End Sub

        Public Function GetValue() As String
            Return Me.txtData.Text
        End Function

        ''' <summary>
        ''' No masking and no off text apply here, so the display text is the same as GetValue.
        ''' </summary>
        Public Function GetText() As String
            Return Me.txtData.Text
        End Function
    End Class

    ''' <summary>An on/off setting of a program key with the text that belongs to it (e.g. notify by e-mail to an address).</summary>
    Public Class UCtlDetailCheckText
        Inherits UCtlDetailPanel

        Friend chkData_Acs As CheckBox
        Friend lblTitleName_Acs As Label
        Friend txtItem As PsaInputText

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = AddRow(New CheckBox With {.Name = "chkData_Acs"})
            Me.lblTitleName_Acs = New Label With {.Name = "lblTitleName_Acs"}
            ' The checkbox takes a row of its own, and the text box gets a second row captioned by
            ' lblTitleName_Acs, the label that LabelText reads and writes.
            Me.txtItem = AddRow(New PsaInputText With {.Name = "txtItem"}, Me.lblTitleName_Acs, 20)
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

        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal enmControlType As PsaInputText.ControlType, _
                               ByVal objLabelNecessary As Label, ByRef objToolTip As ToolTip)
            ' The checkbox gets only the tool tip, while the text box takes the define item and
            ' the LabelText label.
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            Me.txtItem.InitControl(objDefineItem, enmControlType, Me.lblTitleName_Acs, objLabelNecessary, objToolTip)
        End Sub

        Public Sub SetData(ByVal blnChecked As Boolean, ByVal strText As String)
            Me.chkData_Acs.Checked = blnChecked
            Me.txtItem.Text = If(strText, "")
            ' This is called directly, so the text box is enabled or disabled to match blnChecked
            ' as soon as the data is loaded, and the base panel is notified.
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef blnChecked As Boolean, ByRef strText As String)
            blnChecked = Me.chkData_Acs.Checked
            ' The text is returned even while the box is unchecked, so text typed before the
            ' setting was switched off is kept.
            strText = Me.txtItem.Text
        End Sub

        Public Function GetValue() As String
            ' The checked state and the text go in together, so the text stays part of the value
            ' even when the setting is off.
            Return CreateValueList(Me.chkData_Acs.Checked, Me.txtItem.Text)
        End Function

        ''' <summary>The text when the setting is on, strNoSetting when it is off.</summary>
        Public Function GetText(ByVal strNoSetting As String) As String
            ' For example, unchecked gives strNoSetting whatever the text is, and checked with
            ' password char "*" and text "abc" gives "***".
            If Not Me.chkData_Acs.Checked Then Return strNoSetting
            ' A password (the box masks it) is shown masked in the list too.
            If Me.txtItem.PasswordChar <> Chr(0) Then Return New String(Me.txtItem.PasswordChar, Me.txtItem.Text.Length)
            Return Me.txtItem.Text
        End Function

        Protected Overrides Sub OnDataChanged()
            ' The enabled state is set before the base runs, so anything the base does afterwards
            ' sees the inputs already matching the checkbox.
            Me.txtItem.Enabled = Me.chkData_Acs.Checked
            MyBase.OnDataChanged()
        End Sub
    End Class

    ''' <summary>
    ''' A signed amount of a program key (e.g. how far a stamp moves), limited to the define item's
    ''' range and shown with the device's unit.
    ''' </summary>
    Public Class UCtlDetailRange
        Inherits UCtlDetailPanel

        ''' <summary>FScanSetting's handlers of this panel take the sender only.</summary>
        Public Shadows Event DataChanged(ByVal sender As Object)

        Friend numData As NumericUpDown
        ''' <summary>
        ''' This unit is appended by GetText and stays empty until InitControl sets it.
        ''' </summary>
        Private myUnitText As String = ""

        Public Sub New()
            MyBase.New()
            ' The range -9999 to 9999 applies until InitControl replaces either bound with the
            ' define item's Min or Max.
            Me.numData = AddRow(New NumericUpDown With {.Name = "numData", .Minimum = -9999, .Maximum = 9999}, New Label With {.Name = "lblData_Acs"})
        End Sub

        ''' <param name="strDispItemKey">resource key of the row's caption</param>
        ''' <param name="objUnitType">the device's unit (mm or inch)</param>
        ''' <param name="objNumericType">how many decimals the amount has (the NumericType name ends with them)</param>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal strDispItemKey As String, ByVal objUnitType As Object, ByVal objNumericType As Object)
            Dim decValue As Decimal
            ' Each bound is replaced only if the define item exists and its text parses as a
            ' Decimal in the current culture; otherwise the constructor's bound stays.
            If objDefineItem IsNot Nothing AndAlso Decimal.TryParse(objDefineItem.Min, decValue) Then Me.numData.Minimum = decValue
            If objDefineItem IsNot Nothing AndAlso Decimal.TryParse(objDefineItem.Max, decValue) Then Me.numData.Maximum = decValue
            Dim strNumericType As String = Convert.ToString(objNumericType)
            Dim intDecimals As Integer
            ' The last character of the numeric type's string gives the decimal places: a name
            ' ending in "2" gives 2, while one ending in a letter leaves DecimalPlaces as it was.
            ' Nothing converts to an empty string, which the length check skips.
            If strNumericType.Length >= 1 AndAlso Integer.TryParse(strNumericType.Substring(strNumericType.Length - 1), intDecimals) Then Me.numData.DecimalPlaces = intDecimals
            myUnitText = Convert.ToString(objUnitType)
            Dim strCaption As String = CResource.GetResource(strDispItemKey)
            ' If the resource lookup returns an empty string, the existing title is kept.
            If strCaption <> "" Then Me.TitleText = strCaption
        End Sub

        Public Sub SetData(ByVal strValue As String)
            Dim decValue As Decimal
            ' Text that does not parse leaves the value unchanged. A parsed value is clamped
            ' first, because assigning a value outside Minimum to Maximum to NumericUpDown.Value
            ' throws. For example, with limits -50 to 50 the text "120" stores 50.
            If Decimal.TryParse(strValue, decValue) Then Me.numData.Value = Math.Min(Me.numData.Maximum, Math.Max(Me.numData.Minimum, decValue))
        End Sub

        Public Sub GetData(ByRef strValue As String)
            strValue = GetValue()
        End Sub

        Public Function GetValue() As String
            ' The invariant culture always writes a dot as the decimal separator, whatever the UI
            ' culture, so 1.5 becomes "1.5".
            Return Me.numData.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Function GetText() As String
            ' For example, 1.5 with the unit "mm" gives "1.5 mm", and with no unit Trim drops the
            ' trailing space, giving "1.5".
            Return (GetValue() & " " & myUnitText).Trim()
        End Function

        Protected Overrides Sub OnDataChanged()
            ' The base OnDataChanged is not called, so only this shadowing event with the sender
            ' is raised for this panel.
            RaiseEvent DataChanged(Me)
        End Sub
    End Class

    ''' <summary>F-code sending of a fax program key: on/off, sub-address (SUB) and password (PWD).</summary>
    Public Class UCtlDetailFCode
        Inherits UCtlDetailPanel

        Friend chkData_Acs As CheckBox
        Friend lblSUB_Acs As Label
        Friend txtSUB As PsaInputText
        Friend lblPWD_Acs As Label
        Friend txtPWD As PsaInputText

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = AddRow(New CheckBox With {.Name = "chkData_Acs"})
            Me.lblSUB_Acs = New Label With {.Name = "lblSUB_Acs"}
            Me.txtSUB = AddRow(New PsaInputText With {.Name = "txtSUB"}, Me.lblSUB_Acs, 20)
            Me.lblPWD_Acs = New Label With {.Name = "lblPWD_Acs"}
            ' SUB and PWD each get their own captioned row under the checkbox, and their captions
            ' are set through TitleTextSUB and TitleTextPWD.
            Me.txtPWD = AddRow(New PsaInputText With {.Name = "txtPWD"}, Me.lblPWD_Acs, 20)
        End Sub

        Public Property TitleTextSUB() As String
            Get
                Return Me.lblSUB_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblSUB_Acs.Text = Value
            End Set
        End Property

        Public Property TitleTextPWD() As String
            Get
                Return Me.lblPWD_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblPWD_Acs.Text = Value
            End Set
        End Property

        ''' <param name="objFaxSendMode">the define items of the program key's fax send mode (TxSUB, TxPWD)</param>
        Public Sub InitControl(ByVal objFaxSendMode As Define.Objects.Address.Parameter.ProgramKey.CFaxSendMode, ByVal objLabelNecessary As Label, ByRef objToolTip As ToolTip)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            ' objFaxSendMode is read without a Nothing check, so passing Nothing throws here. SUB
            ' follows the FaxNumber input rules and PWD follows the Password rules.
            Me.txtSUB.InitControl(objFaxSendMode.TxSUB, PsaInputText.ControlType.FaxNumber, Me.lblSUB_Acs, objLabelNecessary, objToolTip)
            Me.txtPWD.InitControl(objFaxSendMode.TxPWD, PsaInputText.ControlType.Password, Me.lblPWD_Acs, objLabelNecessary, objToolTip)
        End Sub

        Public Sub SetData(ByVal blnFCode As Boolean, ByVal strSUB As String, ByVal strPWD As String)
            Me.chkData_Acs.Checked = blnFCode
            Me.txtSUB.Text = If(strSUB, "")
            Me.txtPWD.Text = If(strPWD, "")
            ' This is called directly, so both fields take the enabled state of the loaded flag at
            ' once.
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef blnFCode As Boolean, ByRef strSUB As String, ByRef strPWD As String)
            blnFCode = Me.chkData_Acs.Checked
            strSUB = Me.txtSUB.Text
            strPWD = Me.txtPWD.Text
        End Sub

        Public Function GetValue() As String
            ' The password is part of the value string even though GetText never shows it.
            Return CreateValueList(Me.chkData_Acs.Checked, Me.txtSUB.Text, Me.txtPWD.Text)
        End Function

        ''' <summary>The sub-address when F-code is on (the password is never shown), strOff otherwise.</summary>
        Public Function GetText(ByVal strOff As String) As String
            ' For example, checked with SUB "123" gives "123" whatever the password is.
            If Me.chkData_Acs.Checked Then Return Me.txtSUB.Text
            Return strOff
        End Function

        Protected Overrides Sub OnDataChanged()
            Me.txtSUB.Enabled = Me.chkData_Acs.Checked
            Me.txtPWD.Enabled = Me.chkData_Acs.Checked
            MyBase.OnDataChanged()
        End Sub
    End Class

    ''' <summary>Timed sending of a fax program key: on/off and the hour and minute.</summary>
    Public Class UCtlDetailTimeSetting
        Inherits UCtlDetailPanel

        Friend chkData_Acs As CheckBox
        Friend lblTimeDetail_Acs As Label
        Friend numHour As NumericUpDown
        Friend lblSeparator As Label
        Friend numMinutes As NumericUpDown

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = AddRow(New CheckBox With {.Name = "chkData_Acs"})
            Me.lblTimeDetail_Acs = New Label With {.Name = "lblTimeDetail_Acs"}
            Me.numHour = AddRow(New NumericUpDown With {.Name = "numHour", .Minimum = 0, .Maximum = 23}, Me.lblTimeDetail_Acs, 20)
            Me.lblSeparator = New Label With {.Name = "lblSeparator", .Text = ":"}
            ' By default hours run 0 to 23 and minutes 0 to 59. The limit properties below can
            ' change these, and SetData clamps to whatever limits are current.
            Me.numMinutes = AddRow(New NumericUpDown With {.Name = "numMinutes", .Minimum = 0, .Maximum = 59}, Me.lblSeparator, 20)
        End Sub

        Public Property TitleTextDetail() As String
            Get
                Return Me.lblTimeDetail_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblTimeDetail_Acs.Text = Value
            End Set
        End Property

        Public Property TitleTextSeparator() As String
            Get
                Return Me.lblSeparator.Text
            End Get
            Set(ByVal Value As String)
                Me.lblSeparator.Text = Value
            End Set
        End Property

        Public Property HourMinimum() As Decimal
            Get
                Return Me.numHour.Minimum
            End Get
            Set(ByVal Value As Decimal)
                Me.numHour.Minimum = Value
            End Set
        End Property

        Public Property HourMaximum() As Decimal
            Get
                Return Me.numHour.Maximum
            End Get
            Set(ByVal Value As Decimal)
                Me.numHour.Maximum = Value
            End Set
        End Property

        Public Property MinutesMinimum() As Decimal
            Get
                Return Me.numMinutes.Minimum
            End Get
            Set(ByVal Value As Decimal)
                Me.numMinutes.Minimum = Value
            End Set
        End Property

        Public Property MinutesMaximum() As Decimal
            Get
                Return Me.numMinutes.Maximum
            End Get
            Set(ByVal Value As Decimal)
                Me.numMinutes.Maximum = Value
            End Set
        End Property

        Public Sub InitControl(ByVal objTimer As Object, ByRef objToolTip As ToolTip)
            ' Only the checkbox is set up here, so the hour and minute inputs keep the limits from
            ' the constructor or the limit properties.
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
        End Sub

        Public Sub SetData(ByVal blnEnable As Boolean, ByVal strHour As String, ByVal strMinute As String)
            Me.chkData_Acs.Checked = blnEnable
            Dim intValue As Integer
            ' Integer.TryParse rejects text such as "7.5" or an empty string, which leaves that
            ' field unchanged. With the default limits, "25" is clamped to 23.
            If Integer.TryParse(strHour, intValue) Then Me.numHour.Value = Math.Min(Me.numHour.Maximum, Math.Max(Me.numHour.Minimum, intValue))
            If Integer.TryParse(strMinute, intValue) Then Me.numMinutes.Value = Math.Min(Me.numMinutes.Maximum, Math.Max(Me.numMinutes.Minimum, intValue))
            OnDataChanged()
        End Sub

        Public Sub GetData(ByRef blnEnable As Boolean, ByRef strHour As String, ByRef strMinute As String)
            blnEnable = Me.chkData_Acs.Checked
            ' Hours and minutes come back without padding, e.g. "7", while GetText pads them to
            ' two digits.
            strHour = Me.numHour.Value.ToString()
            strMinute = Me.numMinutes.Value.ToString()
        End Sub

        Public Function GetValue() As String
            Return CreateValueList(Me.chkData_Acs.Checked, Me.numHour.Value.ToString(), Me.numMinutes.Value.ToString())
        End Function

        ''' <summary>"hh:mm" when timed sending is on, strNoSetting otherwise.</summary>
        Public Function GetText(ByVal strNoSetting As String) As String
            If Not Me.chkData_Acs.Checked Then Return strNoSetting
            ' For example, 7 and 5 with the default ":" separator give "07:05". The separator
            ' label's current text is used, so changing TitleTextSeparator changes this display
            ' too.
            Return Me.numHour.Value.ToString("00") & Me.lblSeparator.Text & Me.numMinutes.Value.ToString("00")
        End Function

        Protected Overrides Sub OnDataChanged()
            Me.numHour.Enabled = Me.chkData_Acs.Checked
            ' While the box is unchecked, both time inputs are disabled but keep their values, and
            ' GetData and GetValue still return those values.
            Me.numMinutes.Enabled = Me.chkData_Acs.Checked
            MyBase.OnDataChanged()
        End Sub
    End Class
End Namespace
