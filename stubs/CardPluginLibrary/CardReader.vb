' Stand-in for the card authentication plugin library DRADEVIO.bt.Library.UserAuth.CardPluginLibrary
' (namespace CardReader): the dialog that reads the card of each user in turn with the host's card
' reader. No reader is attached here, so each card's ID is typed in (what the reader would have read);
' the dialog hands the lists back as the plugin gave them, with the IDs and card types entered.
Imports System.Collections.Specialized
Imports System.Windows.Forms
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl

Namespace DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.CardReader

    Public Class FICCardSerialRead2
        Inherits Form

        Private ReadOnly m_Grid As New DataGridView
        Private ReadOnly m_Ssfc As New CheckBox
        Private ReadOnly m_Help As New HelpProvider

        Public Property AuthNoList As StringCollection
        Public Property UserNameList As StringCollection
        ''' <summary>The users' card IDs; on OK it holds the IDs read (entered) for them.</summary>
        Public Property CardIDList As StringCollection
        ''' <summary>The users' card type names; on OK the type each read card is of.</summary>
        Public Property CardTypeList As StringCollection
        ''' <summary>The reader configuration of the device's card type (driver data, ID length, ...).</summary>
        Public Property ConfigData As String = ""
        Public Property IsSsfcTypeA As Boolean
        Public Property IsSelectSsfc As Boolean
        ''' <summary>The card types the device reads; a read card is of the first one.</summary>
        Public Property DeviceCardTypeList As New List(Of CCardTypeInfo.ECardType)
        Public Property PluginName As String = ""

        Public Sub New()
            Text = "IC card"
            Width = 560
            Height = 420
            StartPosition = FormStartPosition.CenterParent
            m_Grid.Dock = DockStyle.Fill
            m_Grid.AllowUserToAddRows = False
            m_Grid.AllowUserToDeleteRows = False
            m_Grid.Columns.Add("AuthNo", "No.")
            m_Grid.Columns.Add("UserName", "User")
            m_Grid.Columns.Add("CardID", "Card ID")
            m_Grid.Columns(0).ReadOnly = True
            m_Grid.Columns(1).ReadOnly = True
            Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 36}
            Dim btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
            Dim btnOk As New Button With {.Text = "OK"}
            AddHandler btnOk.Click, AddressOf OkClick
            m_Ssfc.Text = "SSFC"
            m_Ssfc.AutoSize = True
            panel.Controls.Add(btnCancel)
            panel.Controls.Add(btnOk)
            panel.Controls.Add(m_Ssfc)
            Controls.Add(m_Grid)
            Controls.Add(panel)
            AcceptButton = btnOk
            CancelButton = btnCancel
        End Sub

        ''' <summary>The help file of the host (its help folder); shown with F1.</summary>
        Public Sub SetHelpProvider(ByVal helpFolderPath As String)
            m_Help.HelpNamespace = IO.Path.Combine(If(helpFolderPath, ""), "AdminToolHelp.chm")
            m_Help.SetShowHelp(Me, True)
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            If Not String.IsNullOrEmpty(PluginName) Then Text = Text & " - " & PluginName
            m_Ssfc.Visible = IsSsfcTypeA
            m_Ssfc.Checked = IsSelectSsfc
            m_Grid.Rows.Clear()
            If UserNameList Is Nothing Then Return
            For i As Integer = 0 To UserNameList.Count - 1
                m_Grid.Rows.Add(ItemOf(AuthNoList, i), UserNameList(i), ItemOf(CardIDList, i))
            Next
        End Sub

        Private Shared Function ItemOf(ByVal list As StringCollection, ByVal index As Integer) As String
            If list Is Nothing OrElse index >= list.Count Then Return ""
            Return list(index)
        End Function

        ''' <summary>Takes the IDs over; a changed ID is a card of the device's (first) card type.</summary>
        Private Sub OkClick(ByVal sender As Object, ByVal e As EventArgs)
            m_Grid.EndEdit()
            Dim readType As String = If(DeviceCardTypeList IsNot Nothing AndAlso DeviceCardTypeList.Count > 0, DeviceCardTypeList(0).ToString(), "")
            For i As Integer = 0 To m_Grid.Rows.Count - 1
                Dim id As String = Convert.ToString(m_Grid.Rows(i).Cells(2).Value)
                If CardIDList Is Nothing OrElse i >= CardIDList.Count Then Continue For
                If id <> CardIDList(i) Then
                    CardIDList(i) = id
                    If CardTypeList IsNot Nothing AndAlso i < CardTypeList.Count AndAlso readType <> "" Then CardTypeList(i) = readType
                End If
            Next
            IsSelectSsfc = m_Ssfc.Checked
            DialogResult = DialogResult.OK
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.Library.UserAuth.GUI

    ''' <summary>
    ''' The card reading dialog of the user screens: the same reading of each user's card, offered
    ''' only when the host has a card reader plugin.
    ''' </summary>
    Public Class FICCardSerialRead
        Inherits CardPluginLibrary.CardReader.FICCardSerialRead2

        ''' <summary>The reader configuration of a private (FeliCa) card: its driver data.</summary>
        Public Property PrivateCardSetting As String
            Get
                Return ConfigData
            End Get
            Set(ByVal value As String)
                ConfigData = value
            End Set
        End Property

        ''' <summary>A card reader plugin is installed (the host names one, AuthDeviceControl).</summary>
        Public ReadOnly Property IsInstalled As Boolean
            Get
                Return CardPluginLibrary.AuthDeviceControl.CAuthDeviceController.CreateDefaultInstance(False).AuthPluginList().Count > 0
            End Get
        End Property
    End Class
End Namespace
