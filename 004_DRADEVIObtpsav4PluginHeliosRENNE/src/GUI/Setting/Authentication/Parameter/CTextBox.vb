' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.Parameter
    ''' <summary>
    ''' Merges one text across several accounts, as CCheckBox does for a flag: Equals stays True
    ''' while the texts agree; once they differ the edit text is blank and the list keeps its own.
    ''' </summary>
    Public Class CTextBox
        Private myEquals As Boolean = True

        Public Property Equals() As Boolean
            Get
                Return myEquals
            End Get
            Set(ByVal Value As Boolean)
                myEquals = Value
            End Set
        End Property

        ''' <summary>Checked: the text typed in the edit dialog is set for every account, mixed or not.</summary>
        Public Property CheckState As CheckState = CheckState.Unchecked

        ''' <summary>First difference blanks the edit text; later calls change nothing.</summary>
        Public Sub Compare(ByRef strEdit As String, ByRef strList As String)
            If myEquals AndAlso strList <> strEdit Then
                strEdit = ""
                myEquals = False
            End If
        End Sub

        ''' <summary>A merged (agreeing) or explicitly set text is written to the list; a mixed one is left as it is.</summary>
        Public Sub Move(ByRef strEdit As String, ByRef strList As String)
            If myEquals OrElse CheckState = CheckState.Checked Then
                strList = strEdit
            End If
        End Sub
    End Class
End Namespace
