Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer

''' <summary>
''' Class WeeklyTimerSetting
''' </summary>
Public Class CWeeklyTimerSetting
#Region "Define Property"

    ''' <summary>
    ''' Enable property 
    ''' </summary>
    Public Property Enable() As CDefineItem

    ''' <summary>
    ''' Week property 
    ''' </summary>
    Public Property Week() As CDefineItem

    ''' <summary>
    ''' OnTime property 
    ''' </summary>
    Public Property OnTime() As COnTime

    ''' <summary>
    ''' OffTime property 
    ''' </summary>
    Public Property OffTime() As COffTime

#End Region

    ''' <summary>
    ''' Initialize CWeeklyTimerSetting
    ''' </summary>
    Public Sub New()
        ' All four members start as new objects so that Copy and Equals can read them without a
        ' null check. Setting any of them to Nothing later makes both methods throw.
        Me.Enable = New CDefineItem
        Me.Week = New CDefineItem
        Me.OnTime = New COnTime
        Me.OffTime = New COffTime
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CWeeklyTimerSetting
        Dim objResult As New CWeeklyTimerSetting
        With objResult
            ' Enable and Week are assigned as they stand. OnTime and OffTime go through their own
            ' Copy, so the result gets new time objects.
            .Enable = Me.Enable
            .Week = Me.Week
            .OnTime = Me.OnTime.Copy
            .OffTime = Me.OffTime.Copy
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CWeeklyTimerSetting) As Boolean
        ' objInfo must not be Nothing. The checks stop at the first member that differs. This is
        ' an overload and not an override, so a call through an Object reference uses the
        ' inherited Equals instead.
        If Not Me.Enable.Equals(objInfo.Enable) Then
            Return False
        End If

        If Not Me.Week.Equals(objInfo.Week) Then
            Return False
        End If

        If Not Me.OnTime.Equals(objInfo.OnTime) Then
            Return False
        End If

        If Not Me.OffTime.Equals(objInfo.OffTime) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
