' Stand-in for the maker's library DRADEVIO.bt.psa.v3.Library.ICCardImportLib (IC card file import):
' reads a file of users' IC card IDs (CSV: UserName,CardId; asked for with a dialog unless FileName
' is set) and returns the card IDs of the users the caller lists.
Imports System.IO
Imports System.Windows.Forms

Namespace DRADEVIO.bt.psa.v3.Library.ICCardImportLib
    Public Class CWizardControl
        Private ReadOnly m_Users As String(,)
        Private ReadOnly m_ListType As Integer
        Private m_Result As String(,)
        Public Property FileName As String = ""

        ''' <param name="users">(row, 0) user name, (row, 1) the user's current card ID</param>
        Public Sub New(ByVal users As String(,), ByVal listType As Integer)
            m_Users = users
            m_ListType = listType
        End Sub

        ''' <summary>(0, n) user name, (1, n) card ID (upper case); Nothing when no file was read.</summary>
        Public Function GetResultArray() As String(,)
            Return m_Result
        End Function

        Public Sub Execute()
            m_Result = Nothing
            If String.IsNullOrEmpty(FileName) Then
                Using dlg As New OpenFileDialog With {.Filter = "IC card file (*.csv;*.txt)|*.csv;*.txt|All files (*.*)|*.*"}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return
                    FileName = dlg.FileName
                End Using
            End If
            Dim known As New HashSet(Of String)
            If m_Users IsNot Nothing Then
                For r As Integer = 0 To m_Users.GetUpperBound(0)
                    known.Add(m_Users(r, 0))
                Next
            End If
            Dim rows As New List(Of String())
            For Each line As String In File.ReadAllLines(FileName)
                Dim f As String() = line.Split(","c)
                If f.Length < 2 OrElse Not known.Contains(f(0).Trim()) OrElse f(1).Trim() = "" Then Continue For
                rows.Add(New String() {f(0).Trim(), f(1).Trim().ToUpperInvariant()})
            Next
            Dim ret(1, rows.Count - 1) As String
            For n As Integer = 0 To rows.Count - 1
                ret(0, n) = rows(n)(0) : ret(1, n) = rows(n)(1)
            Next
            m_Result = ret
        End Sub
    End Class
End Namespace
