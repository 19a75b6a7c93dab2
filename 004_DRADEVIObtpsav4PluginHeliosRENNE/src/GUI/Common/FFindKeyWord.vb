' A search dialog that works directly on the caller's list view and two column indexes given at
' construction. The Find handler walks the rows from just after the focused one, tests each with
' Matches, and moves selection and focus to the first hit. Because focus moves to the hit, the
' next press carries on from there. The keyword lives only in the text box, so FindWord reads and
' writes that box.
Namespace GUI.Common
    ''' <summary>
    ''' Find in a list: each Find looks for the keyword (case-insensitive, part of the text) in the
    ''' list's two search columns, starting after the focused row and wrapping once, and selects the
    ''' row it finds. FindWord is the keyword the caller keeps for the next search.
    ''' </summary>
    Public Class FFindKeyWord
        Inherits System.Windows.Forms.Form

        Friend WithEvents lblQueryString As Label
        Friend WithEvents txtQueryString As TextBox
        Friend WithEvents btnFind_Acs As Button
        Friend WithEvents btnClose_Acs As Button
        Friend WithEvents lnkHelp As LinkLabel
        Friend WithEvents ToolTip1 As ToolTip
        ''' <summary>
        ''' The caller's list view itself. Selection and focus changes made here show up in the
        ''' caller's window.
        ''' </summary>
        Private myListView As ListView
        Private myColumn1 As Integer
        Private myColumn2 As Integer
        ''' <summary>
        ''' Shows the not-found message under the title passed to the constructor.
        ''' </summary>
        Private myMessageBox As Library.CMessageBox

        Public Sub New(ByVal strMessageBoxTitle As String, ByVal strHelpFolderPath As String, ByVal objListView As ListView, _
                       ByVal intColumn1 As Integer, ByVal intColumn2 As Integer, ByVal strHelpTopic As String)
            MyBase.New()
            myListView = objListView
            myColumn1 = intColumn1
            myColumn2 = intColumn2
            myMessageBox = New Library.CMessageBox(strMessageBoxTitle)
            lblQueryString = New Label With {.Name = "lblQueryString", .AutoSize = True}
            txtQueryString = New TextBox With {.Name = "txtQueryString"}
            btnFind_Acs = New Button With {.Name = "btnFind_Acs"}
            ' Cancel as DialogResult closes the modal dialog without a click handler.
            btnClose_Acs = New Button With {.Name = "btnClose_Acs", .DialogResult = DialogResult.Cancel}
            lnkHelp = New LinkLabel With {.Name = "lnkHelp", .Visible = False}
            ToolTip1 = New ToolTip
            lblQueryString.Location = New System.Drawing.Point(12, 16)
            txtQueryString.SetBounds(12, 40, 360, 22)
            btnFind_Acs.SetBounds(148, 80, 108, 26)
            btnClose_Acs.SetBounds(264, 80, 108, 26)
            Me.Controls.AddRange(New Control() {lblQueryString, txtQueryString, btnFind_Acs, btnClose_Acs, lnkHelp})
            Me.Name = "FFindKeyWord"
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_400_180, btnFind_Acs, btnClose_Acs, Nothing, ToolTip1, Nothing, strHelpFolderPath, True)
        End Sub

        Public Property FindWord() As String
            Get
                Return txtQueryString.Text
            End Get
            Set(ByVal Value As String)
                ' Nothing is stored as an empty string, so the text box never holds null. An empty
                ' keyword then makes Find do nothing.
                txtQueryString.Text = If(Value, "")
            End Set
        End Property

        Private Sub btnFind_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind_Acs.Click
            ' Returns silently on an empty keyword or an empty list. This also keeps the Mod below
            ' from dividing by zero.
            If txtQueryString.Text = "" OrElse myListView.Items.Count = 0 Then
                Return
            End If
            ' With no focused row the search starts at row 0. Otherwise it starts at the row after
            ' the focused one, so repeated Finds step to the next match instead of the same one.
            Dim intStart As Integer = 0
            If myListView.FocusedItem IsNot Nothing Then
                intStart = myListView.FocusedItem.Index + 1
            End If
            For intCount As Integer = 0 To myListView.Items.Count - 1
                ' Example: with 5 rows and focus on row 3, intStart is 4 and the rows visited are
                ' 4, 0, 1, 2, 3. The focused row is tried last, so a sole match is found again.
                ' With focus on the last row, intStart equals Count and wraps to 0.
                Dim objItem As ListViewItem = myListView.Items((intStart + intCount) Mod myListView.Items.Count)
                If Matches(objItem, myColumn1) OrElse Matches(objItem, myColumn2) Then
                    ' Clears earlier selections so that only the hit ends up selected.
                    myListView.SelectedItems.Clear()
                    objItem.Selected = True
                    objItem.Focused = True
                    objItem.EnsureVisible()
                    Return
                End If
            Next
            ' Reached only after every row has been tried without a hit. The message includes the
            ' keyword.
            myMessageBox.ShowErrorMsg("Message_FoundNoEntry", txtQueryString.Text)
        End Sub

        Private Function Matches(ByVal objItem As ListViewItem, ByVal intColumn As Integer) As Boolean
            ' A negative index, or one beyond the subitems of a shorter row, counts as no match
            ' instead of throwing.
            If intColumn < 0 OrElse intColumn >= objItem.SubItems.Count Then
                Return False
            End If
            ' This is a substring test, so "abc" matches "xABCy".
            Return objItem.SubItems(intColumn).Text.IndexOf(txtQueryString.Text, StringComparison.CurrentCultureIgnoreCase) >= 0
        End Function
    End Class
End Namespace
