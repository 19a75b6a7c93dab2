' Counterpart of plugin 001's file of the same name, on V719 data.
Imports System.Windows.Forms

Namespace GUI.Setting.Authentication.Parameter
    Public Class CComboBox
        Private myCheckState As CheckState = CheckState.Unchecked
        Private myEquals As Boolean = True
        Public Property CheckState() As CheckState
            Get
                Return myCheckState
            End Get
            Set(ByVal Value As CheckState)
                myCheckState = Value
            End Set
        End Property

        Public Property Equals() As Boolean
            Get
                Return myEquals
            End Get
            Set(ByVal Value As Boolean)
                myEquals = Value
            End Set
        End Property

        ''' <summary>
        ''' While Equals is True, the first differing pair blanks the edit text to "" and sets
        ''' Equals False. Later pairs are ignored, so the blank stays. Example: "A" then "B" leaves
        ''' "".
        ''' </summary>
        Public Sub Compare(ByRef strEdit As String, ByRef strList As String)
            If myEquals Then
                If strList <> strEdit Then
                    strEdit = ""
                    myEquals = False
                End If
            End If
        End Sub

        ''' <summary>
        ''' Unlike CCheckBox, this copies only when the caller has set CheckState to Checked; the
        ''' default Unchecked writes nothing.
        ''' </summary>
        Public Sub Move(ByRef strEdit As String, ByRef strList As String)
            If myCheckState = CheckState.Checked Then
                strList = strEdit
            End If
        End Sub
    End Class
End Namespace
