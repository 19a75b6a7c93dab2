' Builds option dialogs for a program key: a base form turns a subclass's Items table into one
' label and drop-down list per row, and two subclasses map item names to fields of the key. A
' subclass constructor calls InitForm to build the controls; the caller then sets EditProgramKey,
' whose setter selects each current value; OK passes every selection to SetItem and closes with
' OK. InitForm must run before EditProgramKey is set, or there are no combos to fill. Combos and
' Items rows are paired by position, so Items must return the same rows in the same order on every
' call.
Namespace GUI.Setting.Address.ProgramKey.Detail
    ''' <summary>
    ''' Detail dialogs of a program key, opened from ProgramKey.FSingleEdit with a copy of the key
    ''' being edited (EditProgramKey) and its loaded state (OriginalProgramKey): each row names a
    ''' setting of the key and offers its values; OK writes the choices into EditProgramKey.
    ''' (Plugin 004's FScanSetting/FCommunicationSetting hold many more settings, each with its own
    ''' control; this plugin keeps the main ones.)
    ''' </summary>
    Public MustInherit Class CProgramKeyDetailForm
        Inherits System.Windows.Forms.Form

        Friend WithEvents pnlMain As TableLayoutPanel
        Friend WithEvents pnlFooter As Panel
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend WithEvents ToolTip1 As ToolTip
        Protected myParameterInfo As CParameterInfo
        Protected myDeviceInfo As DataObjectV751.CDevice
        Private myEditProgramKey As DataObjectV751.Device.Address.CProgramKey
        ''' <summary>
        ''' Holds one combo per Items row, in the same order; ObjectToGUI and btnOK_Click pair combo
        ''' i with Items()(i) by index.
        ''' </summary>
        Private myCombos As New List(Of ComboBox)

        Public Property EditProgramKey() As DataObjectV751.Device.Address.CProgramKey
            Get
                Return myEditProgramKey
            End Get
            Set(ByVal Value As DataObjectV751.Device.Address.CProgramKey)
                ' The GUI is filled as soon as the key is assigned. Assigning it again reuses any
                ' values that an earlier call appended to a combo's list.
                myEditProgramKey = Value
                ObjectToGUI()
            End Set
        End Property

        ''' <summary>
        ''' Only stored; nothing in this file reads it.
        ''' </summary>
        Public Property OriginalProgramKey As DataObjectV751.Device.Address.CProgramKey

        Protected Sub InitForm(ByVal objParent As Form, ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV751.CDevice)
            myParameterInfo = objParameterInfo
            myDeviceInfo = objDeviceInfo
            ' Two columns, so each label and combo, added in turn, fill one row with the label in
            ' column 0 and the combo in column 1.
            pnlMain = New TableLayoutPanel With {.Name = "pnlMain", .Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(12)}
            pnlFooter = New Panel With {.Name = "pnlFooter", .Dock = DockStyle.Bottom, .Height = 40}
            btnOK = New Button With {.Name = "btnOK", .Text = "OK"}
            ' Cancel closes the dialog through its DialogResult alone. OK has none, because
            ' btnOK_Click must write the values before it sets the result.
            btnCancel = New Button With {.Name = "btnCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel}
            ToolTip1 = New ToolTip
            btnOK.SetBounds(348, 8, 108, 26)
            btnCancel.SetBounds(464, 8, 108, 26)
            pnlFooter.Controls.AddRange(New Control() {btnOK, btnCancel})
            Me.Controls.Add(pnlMain)
            ' Added after pnlMain, so the footer is docked at the bottom first and pnlMain fills
            ' what remains.
            Me.Controls.Add(pnlFooter)
            For Each strItem As String() In Items()
                Dim objLabel As New Label With {.Name = "lbl" & strItem(0), .AutoSize = True, .Text = Library.CResource.GetResource(strItem(1), "", strItem(0))}
                Dim objCombo As New ComboBox With {.Name = "cmb" & strItem(0), .DropDownStyle = ComboBoxStyle.DropDownList, .Width = 240}
                Dim aryValues As New ArrayList
                ' Values start at index 2, after the name and the title key. Each value is both
                ' shown text and stored value, e.g. "Dpi300x300" appears exactly so.
                For intIndex As Integer = 2 To strItem.Length - 1
                    aryValues.Add(New v2.Library.Combo.CComboBoxListItem(strItem(intIndex), strItem(intIndex)))
                Next
                Library.CFormUtility.SetComboBoxItem(objCombo, aryValues)
                pnlMain.Controls.Add(objLabel)
                pnlMain.Controls.Add(objCombo)
                myCombos.Add(objCombo)
            Next
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ToolTip1, Nothing, objParameterInfo.HelpFolderPath, True)
            Library.CFormUtility.SetFormPosition(objParent, Me)
        End Sub

        ''' <summary>Each item: name, resource key of its title, then its values.</summary>
        Protected MustOverride Function Items() As String()()

        ''' <summary>The program key's value of an item.</summary>
        Protected MustOverride Function GetItem(ByVal objProgramKey As DataObjectV751.Device.Address.CProgramKey, ByVal strName As String) As String

        Protected MustOverride Sub SetItem(ByVal objProgramKey As DataObjectV751.Device.Address.CProgramKey, ByVal strName As String, ByVal strValue As String)

        Private Sub ObjectToGUI()
            Dim aryItems()() As String = Items()
            For intIndex As Integer = 0 To myCombos.Count - 1
                Dim strValue As String = GetItem(myEditProgramKey, aryItems(intIndex)(0))
                ' The search starts at index 2 so the name and title key never count as matches. A
                ' current value outside the list is appended to the combo's items, so the
                ' SelectedValue assignment below can match it.
                If Array.IndexOf(aryItems(intIndex), strValue, 2) < 0 Then
                    ' The cast expects DataSource to be the ArrayList bound in InitForm through
                    ' SetComboBoxItem; any other type throws here.
                    Dim aryValues As ArrayList = CType(myCombos(intIndex).DataSource, ArrayList)
                    aryValues.Add(New v2.Library.Combo.CComboBoxListItem(strValue, strValue))
                    ' Clears the binding first, because assigning the same list object again would
                    ' not rebuild the shown items.
                    myCombos(intIndex).DataSource = Nothing
                    Library.CFormUtility.SetComboBoxItem(myCombos(intIndex), aryValues)
                End If
                myCombos(intIndex).SelectedValue = strValue
            Next
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            Dim aryItems()() As String = Items()
            For intIndex As Integer = 0 To myCombos.Count - 1
                ' Every combo is written back, changed or not. Convert.ToString turns a Nothing
                ' selection into an empty string.
                SetItem(myEditProgramKey, aryItems(intIndex)(0), Convert.ToString(myCombos(intIndex).SelectedValue))
            Next
            Me.DialogResult = DialogResult.OK
        End Sub
    End Class

    ''' <summary>Scan settings of a program key: resolution, original type, file format, colour.</summary>
    Public Class FScanSetting
        Inherits CProgramKeyDetailForm

        Public Sub New(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
            MyBase.New()
            Me.Name = "FScanSetting"
            InitForm(_Parent, _ParameterInfo, _DeviceInfo)
        End Sub

        ''' <summary>
        ''' Each name must match a Case in GetItem and SetItem; the order here is the order of the
        ''' rows on screen.
        ''' </summary>
        Protected Overrides Function Items() As String()()
            Return New String()() { _
                New String() {"Resolution", "ColumnName_Resolution", "Dpi200x200", "Dpi300x300", "Dpi400x400", "Dpi600x600"}, _
                New String() {"OriginalImage", "ColumnName_OriginalImage", "TextPrintedPhoto", "Text", "Photo", "PrintedPhoto"}, _
                New String() {"FileFormat", "ColumnName_FileFormat", "Pdf", "Tiff", "Jpeg", "Xps"}, _
                New String() {"ColorMode", "ColumnName_ColorMode", "Black", "FullColor", "GrayScale"}}
        End Function

        Protected Overrides Function GetItem(ByVal objProgramKey As DataObjectV751.Device.Address.CProgramKey, ByVal strName As String) As String
            Select Case strName
                Case "Resolution" : Return objProgramKey.ScanConfiguration.Resolution.Type
                Case "OriginalImage" : Return objProgramKey.ScanConfiguration.OriginalImage.Type
                Case "FileFormat" : Return objProgramKey.ScanConfiguration.FileFormat
                ' Case Else catches "ColorMode" and any name without its own Case, so a new row
                ' without a Case would read and write the colour mode.
                Case Else : Return objProgramKey.JobCommonConfiguration.ColorInfo.Mode
            End Select
        End Function

        Protected Overrides Sub SetItem(ByVal objProgramKey As DataObjectV751.Device.Address.CProgramKey, ByVal strName As String, ByVal strValue As String)
            Select Case strName
                Case "Resolution" : objProgramKey.ScanConfiguration.Resolution.Type = strValue
                Case "OriginalImage" : objProgramKey.ScanConfiguration.OriginalImage.Type = strValue
                Case "FileFormat" : objProgramKey.ScanConfiguration.FileFormat = strValue
                Case Else : objProgramKey.JobCommonConfiguration.ColorInfo.Mode = strValue
            End Select
            ' Set on this dialog's OK: the key has its own scan settings (the edit dialog shows "On").
            objProgramKey.EnableScanSetting = Boolean.TrueString
        End Sub
    End Class

    ''' <summary>Communication settings of a program key: fax line and overseas mode.</summary>
    Public Class FCommunicationSetting
        Inherits CProgramKeyDetailForm

        Public Sub New(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
            MyBase.New()
            Me.Name = "FCommunicationSetting"
            InitForm(_Parent, _ParameterInfo, _DeviceInfo)
        End Sub

        ''' <summary>
        ''' Overseas offers the strings "True" and "False", which are read from and written to
        ''' IsOverseas unchanged.
        ''' </summary>
        Protected Overrides Function Items() As String()()
            Return New String()() { _
                New String() {"Line", "ColumnName_Line", "None", "Line1", "Line2", "Line3", "Line4"}, _
                New String() {"Overseas", "ColumnName_Overseas", "True", "False"}}
        End Function

        Protected Overrides Function GetItem(ByVal objProgramKey As DataObjectV751.Device.Address.CProgramKey, ByVal strName As String) As String
            ' Any name other than "Line" is treated as the overseas setting.
            If strName = "Line" Then
                Return objProgramKey.FaxConfiguration.FaxCommonMode.CommLine.CommLine
            End If
            Return objProgramKey.FaxConfiguration.FaxCommonMode.IsOverseas
        End Function

        Protected Overrides Sub SetItem(ByVal objProgramKey As DataObjectV751.Device.Address.CProgramKey, ByVal strName As String, ByVal strValue As String)
            If strName = "Line" Then
                objProgramKey.FaxConfiguration.FaxCommonMode.CommLine.CommLine = strValue
            Else
                objProgramKey.FaxConfiguration.FaxCommonMode.IsOverseas = strValue
            End If
            ' Runs on every SetItem call, so OK always turns this flag on, even when no value
            ' changed.
            objProgramKey.EnableCommunicationSetting = Boolean.TrueString
        End Sub
    End Class
End Namespace
