' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.Parameter
    Public Class CCheckBox
        Private myCheckState As CheckState = CheckState.Unchecked
        Private myEquals As Boolean = True

        Public Property Equals() As Boolean
            Get
                Return myEquals
            End Get
            Set(ByVal Value As Boolean)
                myEquals = Value
            End Set
        End Property

        Public Property CheckState() As CheckState
            Get
                Return myCheckState
            End Get
            Set(ByVal Value As CheckState)
                myCheckState = Value
            End Set
        End Property

        ''' <summary>
        ''' Compares only while the state is Unchecked. The first differing pair turns it
        ''' Indeterminate and sets Equals False, after which later calls change nothing; a
        ''' caller-set Checked also stops comparison. Example: edit True and list False give
        ''' Indeterminate.
        ''' </summary>
        Public Sub Compare(ByVal blnEdit As Boolean, ByVal blnList As Boolean)
            If myCheckState = CheckState.Unchecked Then
                If blnList <> blnEdit Then
                    myCheckState = CheckState.Indeterminate
                    myEquals = False
                End If
            End If
        End Sub

        ''' <summary>
        ''' Copies the edit flag to the list unless the flags were mixed (Indeterminate); Unchecked
        ''' and Checked both copy.
        ''' </summary>
        Public Sub Move(ByRef blnEdit As Boolean, ByRef blnList As Boolean)
            If myCheckState <> CheckState.Indeterminate Then
                blnList = blnEdit
            End If
        End Sub
    End Class
End Namespace
