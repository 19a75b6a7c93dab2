' Builds a group box with three rows of labels, one row for each kind of address entry, and fills
' them with counts from the device's address data. The constructor creates the rows through
' AddKindRow, which hands the new labels back into the fields by reference, and then calls
' DispData once. DispData can run again at any time afterwards and only rewrites label texts.
' Subclasses change only where the data comes from and where resource texts are looked up, by
' overriding Address and ResourcePrefix.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.AddressSetting
    ''' <summary>
    ''' Root screen of the address book (tree node AddressRootType): for abbreviated addresses,
    ''' group addresses and program keys, how many are registered out of how many the device holds,
    ''' and how many are in error. CParameterInfo calls DispData again whenever the lists change.
    ''' </summary>
    Public Class MfpAddressInfo
        Inherits GUI.MdiChild.AbstractMfpView

        ''' <summary>
        ''' Holds every row's labels. It is docked to the top at a fixed 150 pixel height, which
        ''' fits three rows 36 pixels apart starting at 24: the last row has its top at 96 and its
        ''' bottom at 116.
        ''' </summary>
        Friend grpMain As GroupBox
        ''' <summary>
        ''' These nine value labels are assigned by AddKindRow through its ByRef parameters, not
        ''' here, so they stay Nothing until the constructor has run it.
        ''' </summary>
        Friend lblEntryAbbr As Label
        Friend lblMaxAbbr As Label
        Friend lblErrorAbbr As Label
        Friend lblEntryGroup As Label
        Friend lblMaxGroup As Label
        Friend lblErrorGroup As Label
        Friend lblEntryProgram As Label
        Friend lblMaxProgram As Label
        Friend lblErrorProgram As Label

        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            ' grpMain must exist before AddKindRow runs, because each row adds its labels to
            ' grpMain.Controls.
            Me.grpMain = New GroupBox With {.Name = "grpMain", .Text = ResourceText("grpMain"), .Dock = DockStyle.Top, .Height = 150}
            ' The row number sets the vertical position. strKind builds the control names and
            ' resource keys, e.g. "Abbr" gives lblTitleAbbr and the key ending in
            ' "grpMain.lblTitleAbbr".
            AddKindRow("Abbr", 0, Me.lblEntryAbbr, Me.lblMaxAbbr, Me.lblErrorAbbr)
            AddKindRow("Group", 1, Me.lblEntryGroup, Me.lblMaxGroup, Me.lblErrorGroup)
            AddKindRow("Program", 2, Me.lblEntryProgram, Me.lblMaxProgram, Me.lblErrorProgram)
            Me.Controls.Add(Me.grpMain)
            ' Runs last because DispData writes to the label fields; before the three AddKindRow
            ' calls those fields are still Nothing.
            DispData()
        End Sub

        ''' <summary>
        ''' The prefix is joined with a control key to form a resource key. It is read during this
        ''' base constructor, so an override is already in effect there and must not rely on fields
        ''' that the subclass's own constructor sets.
        ''' </summary>
        Protected Overridable ReadOnly Property ResourcePrefix() As String
            Get
                Return "GUI.MdiChild.AddressSetting.MfpAddressInfo."
            End Get
        End Property

        Private Function ResourceText(ByVal strControl As String) As String
            ' With the base prefix, "grpMain" becomes the key
            ' "GUI.MdiChild.AddressSetting.MfpAddressInfo.grpMain".
            Return CResource.GetResource(ResourcePrefix & strControl)
        End Function

        ''' <summary>One row: kind title, registered count "/" capacity, and the error count with its caption.</summary>
        Private Sub AddKindRow(ByVal strKind As String, ByVal intRow As Integer, ByRef lblEntry As Label, ByRef lblMax As Label, ByRef lblError As Label)
            ' Rows 0, 1 and 2 get tops of 24, 60 and 96.
            Dim intTop As Integer = 24 + intRow * 36
            Dim lblTitle As New Label With {.Name = "lblTitle" & strKind, .Text = ResourceText("grpMain.lblTitle" & strKind)}
            lblEntry = New Label With {.Name = "lblEntry" & strKind, .TextAlign = Drawing.ContentAlignment.MiddleRight}
            Dim lblSep As New Label With {.Name = "lblSep" & strKind, .Text = "/"}
            lblMax = New Label With {.Name = "lblMax" & strKind}
            Dim lblErrorTitle As New Label With {.Name = "lblErrorTitle" & strKind, .Text = ResourceText("grpMain.lblErrorTitle" & strKind)}
            lblError = New Label With {.Name = "lblError" & strKind, .TextAlign = Drawing.ContentAlignment.MiddleRight}
            ' Fixed columns: title at 16–216, count at 220–280 (right-aligned), "/" at 284,
            ' capacity at 300–360, error caption at 380–500, and error count at 504–564. Together
            ' they read as "registered / capacity" followed by the errors.
            lblTitle.SetBounds(16, intTop, 200, 20)
            lblEntry.SetBounds(220, intTop, 60, 20)
            lblSep.SetBounds(284, intTop, 12, 20)
            lblMax.SetBounds(300, intTop, 60, 20)
            lblErrorTitle.SetBounds(380, intTop, 120, 20)
            lblError.SetBounds(504, intTop, 60, 20)
            Me.grpMain.Controls.AddRange(New Control() {lblTitle, lblEntry, lblSep, lblMax, lblErrorTitle, lblError})
        End Sub

        ''' <summary>The address data this screen counts (the VLAN screen counts the VLAN data).</summary>
        Protected Overridable ReadOnly Property Address() As DataObjectV719.Device.CAddress
            Get
                ' Overridable so that a subclass can count different address data while reusing
                ' the layout and the counting.
                Return m_DeviceInfo.DeviceData.Address
            End Get
        End Property

        ''' <summary>Counts the entries again and shows them.</summary>
        Public Sub DispData()
            ' The same variables are passed ByRef to each kind's DataCount call in turn, and each
            ' call's values are shown before the next call runs.
            Dim intEntry As Integer, intEmpty As Integer, intError As Integer
            Utility.CAbbr.DataCount(Me.Address.AbbrCollection, intEntry, intEmpty, intError)
            ' The capacity shown is the collection's whole Count, so a collection of 2000 slots
            ' with 12 registered shows "12 / 2000".
            ShowCounts(Me.lblEntryAbbr, Me.lblMaxAbbr, Me.lblErrorAbbr, intEntry, Me.Address.AbbrCollection.Count, intError)
            Utility.CGroupAbbr.DataCount(Me.Address.GroupAbbrCollection, intEntry, intEmpty, intError)
            ShowCounts(Me.lblEntryGroup, Me.lblMaxGroup, Me.lblErrorGroup, intEntry, Me.Address.GroupAbbrCollection.Count, intError)
            Utility.CProgramKey.DataCount(Me.Address.ProgramKeyCollection, intEntry, intEmpty, intError)
            ShowCounts(Me.lblEntryProgram, Me.lblMaxProgram, Me.lblErrorProgram, intEntry, Me.Address.ProgramKeyCollection.Count, intError)
        End Sub

        ''' <summary>
        ''' Only converts the three integers with ToString and writes them; it touches nothing but
        ''' the labels passed in.
        ''' </summary>
        Private Shared Sub ShowCounts(ByVal lblEntry As Label, ByVal lblMax As Label, ByVal lblError As Label, ByVal intEntry As Integer, ByVal intMax As Integer, ByVal intError As Integer)
            lblEntry.Text = intEntry.ToString()
            lblMax.Text = intMax.ToString()
            lblError.Text = intError.ToString()
        End Sub
    End Class
End Namespace
