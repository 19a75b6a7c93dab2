Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer
''' <summary>
''' Holds the hour and minute of the switch-off time. It mirrors COnTime, but the two types are
''' separate and cannot be assigned to each other.
''' </summary>
Public Class COffTime
#Region "Define Property"

    ''' <summary>
    ''' Hour property 
    ''' </summary>
    Public Property Hour() As CDefineItem

    ''' <summary>
    ''' Minute property 
    ''' </summary>
    Public Property Minute() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize COffTime
    ''' </summary>
    Public Sub New()
        ' Both parts start non-null so that Copy and Equals need no null checks.
        Me.Hour = New CDefineItem
        Me.Minute = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As COffTime
        Dim objResult As New COffTime
        With objResult
            ' Hour and Minute are assigned as they stand, without a Copy call.
            .Hour = Me.Hour
            .Minute = Me.Minute
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As COffTime) As Boolean
        ' Hour is compared first and Minute second. A mismatch in either returns False. objInfo
        ' must not be Nothing.
        If Not Me.Hour.Equals(objInfo.Hour) Then
            Return False
        End If

        If Not Me.Minute.Equals(objInfo.Minute) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
