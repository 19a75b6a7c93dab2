Namespace GUI.Main
''' <summary>
''' What the close and write checks of the main window found: for each kind of data, whether it
''' was edited (Edited) and whether it holds an error (Errors).
''' </summary>
Public Class CCheckResult

    Public Edited As New CCheckFlags
    Public Errors As New CCheckFlags

    ''' <summary>
    ''' One flag per kind of data the checks walk.
    ''' </summary>
    Public Class CCheckFlags
        Public Auth As Boolean
        Public AuthVLAN As Boolean
        Public AuthServer As Boolean
        Public AuthServerDetail As Boolean
        Public AuthDataSearch As Boolean
        Public PrintEasyAuth As Boolean
        Public OperationLevel As Boolean
        Public CardInformationWriteSetting As Boolean
        Public IccServerGroupInfoWriteSetting As Boolean
        Public IccServerGroupServerInfoWriteSetting As Boolean
        Public ServerGroupInfoWriteSetting As Boolean
        Public SimpleServerGroupInfoWriteSetting As Boolean
        Public SimpleServerGroupServerInfoWriteSetting As Boolean
        Public Track As Boolean
        Public User As Boolean
        Public UserVLAN As Boolean
        Public Abbr As Boolean
        Public AbbrVLAN As Boolean
        Public Group As Boolean
        Public GroupVLAN As Boolean
        Public Program As Boolean
        Public ProgramVLAN As Boolean
        Public ProgramPageName As Boolean
        Public Subject As Boolean
        Public Content As Boolean
        Public PrefixSuffix As Boolean
        Public Admin As Boolean

        Private Function AnySet() As Boolean
            For Each fld As System.Reflection.FieldInfo In GetType(CCheckFlags).GetFields()
                If fld.FieldType Is GetType(Boolean) AndAlso CBool(fld.GetValue(Me)) Then Return True
            Next
            Return False
        End Function

        ''' <summary>True when any kind holds an error (read on Errors).</summary>
        Public Function IsExistsErrorData() As Boolean
            Return AnySet()
        End Function

        ''' <summary>True when any kind was edited (read on Edited).</summary>
        Public Function IsExistsEditedData() As Boolean
            Return AnySet()
        End Function
    End Class

End Class
End Namespace
