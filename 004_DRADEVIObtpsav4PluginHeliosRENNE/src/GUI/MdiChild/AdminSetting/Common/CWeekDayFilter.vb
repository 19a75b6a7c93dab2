Namespace GUI.MdiChild.AdminSetting.Common
    ''' <summary>
    ''' The weekday filter of the operating-day screen (MfpRunSetting): a checked list of the seven
    ''' weekdays (Sunday first, named by the parameter info); a day is shown in the list of dates
    ''' while its weekday is checked. All are checked at first.
    ''' </summary>
    Public Class CWeekDayFilter

        Private myCheckedListBox As CheckedListBox
        Private myParameterInfo As CParameterInfo
        Private myIsView(6) As Boolean

        Public Sub New(ByVal objCheckedListBox As CheckedListBox, ByVal objParameterInfo As CParameterInfo)
            myCheckedListBox = objCheckedListBox
            myParameterInfo = objParameterInfo
        End Sub

        ''' <summary>Fills the list with the weekdays, all checked.</summary>
        Public Sub Initialize()
            myCheckedListBox.Items.Clear()
            For intDay As Integer = 0 To 6
                myCheckedListBox.Items.Add(myParameterInfo.GetWeekDayName(intDay), True)
                myIsView(intDay) = True
            Next
        End Sub

        ''' <summary>Whether dates of this weekday are shown.</summary>
        Public Function IsView(ByVal enmDayOfWeek As DayOfWeek) As Boolean
            Return myIsView(CInt(enmDayOfWeek))
        End Function

        ''' <summary>Takes the state a weekday is being changed to (ItemCheck comes before the change).</summary>
        Public Sub SetFilterItem(ByVal e As ItemCheckEventArgs)
            If e.Index < 0 OrElse e.Index > 6 Then Return
            myIsView(e.Index) = (e.NewValue = CheckState.Checked)
        End Sub

    End Class
End Namespace
