' Holds two modal dialogs that close through their buttons' DialogResult and are read afterwards.
' The column dialog edits the collection it gets back from Copy, and FillList rebuilds the checked
' list from it on open and after each move. Check marks exist only in the list box until they are
' written back into the columns, before each Move and whenever ListColumnCollection is read. The
' box-delete dialog offers two radio buttons, and its choice is read from BOXDeleteOption.
Namespace GUI.Common
    ''' <summary>
    ''' Which columns a list shows and in what order: a checked list of the column titles (checked =
    ''' shown) with Up/Down to move the selected one. OK hands back the changed copy
    ''' (ListColumnCollection); the one passed in is left as it is.
    ''' </summary>
    Public Class FListColumnSetting
        Inherits System.Windows.Forms.Form

        Friend WithEvents lstColumn As CheckedListBox
        Friend WithEvents btnUp As Button
        Friend WithEvents btnDown As Button
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend WithEvents ToolTip1 As ToolTip
        ''' <summary>
        ''' Row i of lstColumn always stands for column i here, because FillList adds the rows in
        ''' this order. ListColumnCollection and MoveSelected rely on that pairing.
        ''' </summary>
        Private myColumns As MainControl.CListView.CListColumnCollection

        Public Sub New(ByVal objColumns As MainControl.CListView.CListColumnCollection, ByVal strHelpFolderPath As String)
            MyBase.New()
            myColumns = objColumns.Copy()
            ' CheckOnClick lets one click toggle a check mark instead of first selecting the row.
            lstColumn = New CheckedListBox With {.Name = "lstColumn", .CheckOnClick = True}
            btnUp = New Button With {.Name = "btnUp", .Text = "Up"}
            btnDown = New Button With {.Name = "btnDown", .Text = "Down"}
            btnOK = New Button With {.Name = "btnOK", .DialogResult = DialogResult.OK}
            btnCancel = New Button With {.Name = "btnCancel", .DialogResult = DialogResult.Cancel}
            ToolTip1 = New ToolTip
            lstColumn.SetBounds(12, 12, 300, 260)
            btnUp.SetBounds(324, 12, 108, 26)
            btnDown.SetBounds(324, 44, 108, 26)
            btnOK.SetBounds(208, 284, 108, 26)
            btnCancel.SetBounds(324, 284, 108, 26)
            Me.Controls.AddRange(New Control() {lstColumn, btnUp, btnDown, btnOK, btnCancel})
            Me.Name = "FListColumnSetting"
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ToolTip1, Nothing, strHelpFolderPath, True)
            ' Selects the first row so Up and Down work at once.
            FillList(0)
        End Sub

        Public ReadOnly Property ListColumnCollection() As MainControl.CListView.CListColumnCollection
            Get
                ' Check marks are copied into the columns at read time, so reading after OK
                ' returns what the user left checked.
                For intIndex As Integer = 0 To myColumns.Count - 1
                    myColumns(intIndex).ColumnVisible = lstColumn.GetItemChecked(intIndex)
                Next
                Return myColumns
            End Get
        End Property

        Private Sub FillList(ByVal intSelected As Integer)
            ' Clearing drops the current check marks. Any unsaved checks must be written into
            ' myColumns before this runs.
            lstColumn.Items.Clear()
            For intIndex As Integer = 0 To myColumns.Count - 1
                lstColumn.Items.Add(myColumns(intIndex).HeaderTitle, myColumns(intIndex).ColumnVisible)
            Next
            ' An out-of-range index, such as 0 on an empty collection, leaves nothing selected.
            If intSelected >= 0 AndAlso intSelected < lstColumn.Items.Count Then
                lstColumn.SelectedIndex = intSelected
            End If
        End Sub

        Private Sub MoveSelected(ByVal intStep As Integer)
            Dim intIndex As Integer = lstColumn.SelectedIndex
            ' Example with 4 columns: Up from row 0 gives -1 and returns, and Down from row 3
            ' gives 4 and returns. No selection (-1) also returns.
            If intIndex < 0 OrElse intIndex + intStep < 0 OrElse intIndex + intStep >= myColumns.Count Then
                Return
            End If
            ' Saves the check marks first. Otherwise FillList would restore the visibility from
            ' before the user's clicks.
            For intItem As Integer = 0 To myColumns.Count - 1
                myColumns(intItem).ColumnVisible = lstColumn.GetItemChecked(intItem)
            Next
            myColumns.Move(intIndex, intIndex + intStep)
            ' Reselects the moved column at its new index, so repeated clicks keep moving the same
            ' column. Down from row 2 calls Move(2, 3) and then selects row 3.
            FillList(intIndex + intStep)
        End Sub

        Private Sub btnUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click
            MoveSelected(-1)
        End Sub

        Private Sub btnDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown.Click
            MoveSelected(1)
        End Sub
    End Class

    ''' <summary>
    ''' What becomes of the boxes of accounts being deleted: deleted with them (BOXDeleteOption) or
    ''' kept as public boxes.
    ''' </summary>
    Public Class FDialogBoxDelete
        Inherits System.Windows.Forms.Form

        Friend WithEvents lblMessage As Label
        Friend WithEvents rdoDelete_Acs As RadioButton
        Friend WithEvents rdoPublic_Acs As RadioButton
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend WithEvents ToolTip1 As ToolTip

        ''' <summary>Help topic of the dialog.</summary>
        Public Property HelpKeyWord As String = ""
        ''' <summary>Whose boxes: "track" or "user".</summary>
        Public Property ParentType As String = ""

        ''' <summary>
        ''' The help topic is kept in HelpKeyWord, and the help folder comes from objParameterInfo.
        ''' </summary>
        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal strHelpTopic As String)
            MyBase.New()
            HelpKeyWord = strHelpTopic
            lblMessage = New Label With {.Name = "lblMessage", .AutoSize = False}
            ' Deleting is checked by default, so OK without a change gives BOXDeleteOption True.
            ' Both radio buttons share one parent, so checking one clears the other.
            rdoDelete_Acs = New RadioButton With {.Name = "rdoDelete_Acs", .Checked = True}
            rdoPublic_Acs = New RadioButton With {.Name = "rdoPublic_Acs"}
            btnOK = New Button With {.Name = "btnOK", .DialogResult = DialogResult.OK}
            btnCancel = New Button With {.Name = "btnCancel", .DialogResult = DialogResult.Cancel}
            ToolTip1 = New ToolTip
            lblMessage.SetBounds(12, 12, 370, 40)
            rdoDelete_Acs.SetBounds(24, 60, 350, 24)
            rdoPublic_Acs.SetBounds(24, 88, 350, 24)
            btnOK.SetBounds(158, 124, 108, 26)
            btnCancel.SetBounds(274, 124, 108, 26)
            Me.Controls.AddRange(New Control() {lblMessage, rdoDelete_Acs, rdoPublic_Acs, btnOK, btnCancel})
            Me.Name = "FDialogBoxDelete"
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, Nothing, objParameterInfo.HelpFolderPath, True)
        End Sub

        ''' <summary>True: the boxes are deleted with their accounts; False: they become public.</summary>
        Public ReadOnly Property BOXDeleteOption() As Boolean
            Get
                ' Only the delete button is read. Since the two exclude each other, False means
                ' the public option was chosen.
                Return rdoDelete_Acs.Checked
            End Get
        End Property
    End Class
End Namespace
