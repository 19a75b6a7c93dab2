' Counterpart of plugin 001's file of the same name, on V719 data.
Imports System.Windows.Forms

Namespace GUI.Setting.Authentication.Parameter
    Public Class CLimitBox
        Private myCheckBox As New CCheckBox
        Private myTextBox As New CTextBox

        ''' <summary>
        ''' True only while both the flag part and the limit part agree; And evaluates both sides.
        ''' </summary>
        Public ReadOnly Property Equals() As Boolean
            Get
                Equals = myCheckBox.Equals And myTextBox.Equals
            End Get
        End Property

        Public Property CheckState() As CheckState
            Get
                CheckState = myCheckBox.CheckState
            End Get
            Set(ByVal Value As CheckState)
                myCheckBox.CheckState = Value
            End Set
        End Property

        Public Sub Compare( _
            ByRef blnEdit As Boolean, _
            ByRef strEdit As String, _
            ByRef blnList As Boolean, _
            ByRef strList As String _
            )
            ' Nothing is compared once the state is Indeterminate or Checked. Differing flags make
            ' it Indeterminate, set the edit limit to "0" and stop later text checks. Agreeing
            ' flags lead to a limit comparison, where the first difference sets the edit limit to
            ' "0" but leaves the state Unchecked. Example: both flags on with limits "5" and "8"
            ' give "0" and text Equals False.
            If myCheckBox.CheckState = CheckState.Unchecked Then
                If blnList <> blnEdit Then
                    myCheckBox.CheckState = CheckState.Indeterminate
                    strEdit = "0"
                    myCheckBox.Equals = False
                Else
                    If myTextBox.Equals Then
                        If strList <> strEdit Then
                            '不整合が見つかった時点で「デフォルト」（＝空欄）にする
                            strEdit = "0"
                            myTextBox.Equals = False
                        End If
                    End If
                End If
            End If
        End Sub

        Public Sub Move( _
            ByRef blnEdit As Boolean, _
            ByRef strEdit As String, _
            ByRef blnList As Boolean, _
            ByRef strList As String _
            )
            ' Flag and limit are copied together unless the flags were mixed. A limit mismatch
            ' alone therefore still lets the edit limit reach the list, and Compare set that limit
            ' to "0" unless it was changed afterwards.
            If myCheckBox.CheckState <> CheckState.Indeterminate Then
                blnList = blnEdit
                strList = strEdit
            End If
        End Sub
    End Class
End Namespace
