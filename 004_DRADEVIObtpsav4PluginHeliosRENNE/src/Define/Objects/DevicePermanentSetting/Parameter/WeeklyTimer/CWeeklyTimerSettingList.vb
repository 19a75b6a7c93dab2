' Pairs an ArraySize item with one CWeeklyTimerSetting record. Copy assigns ArraySize as it stands
' and builds the record with CWeeklyTimerSetting.Copy, which assigns Enable and Week directly and
' copies OnTime and OffTime through their own Copy methods. Equals checks ArraySize, then every
' item of the record down to Hour and Minute.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer
Public Class CWeeklyTimerSettingList
#Region "Define Property"

    ''' <summary>
    ''' ArraySize property 
    ''' </summary>
    Public Property ArraySize() As CDefineItem

    ''' <summary>
    ''' WeeklyTimerSetting property 
    ''' </summary>
    Public Property WeeklyTimerSetting() As CWeeklyTimerSetting

#End Region

    ''' <summary>
    ''' Initialize CWeeklyTimerSettingList
    ''' </summary>
    Public Sub New()
        Me.ArraySize = New CDefineItem
        ' Creating the record here means its OnTime and OffTime exist too, so a fresh list can be
        ' copied or compared at once.
        Me.WeeklyTimerSetting = New CWeeklyTimerSetting
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CWeeklyTimerSettingList
        Dim objResult As New CWeeklyTimerSettingList
        With objResult
            .ArraySize = Me.ArraySize
            .WeeklyTimerSetting = Me.WeeklyTimerSetting.Copy
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CWeeklyTimerSettingList) As Boolean
        ' The first mismatch returns False; objInfo must not be Nothing.
        If Not Me.ArraySize.Equals(objInfo.ArraySize) Then
            Return False
        End If

        If Not Me.WeeklyTimerSetting.Equals(objInfo.WeeklyTimerSetting) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
