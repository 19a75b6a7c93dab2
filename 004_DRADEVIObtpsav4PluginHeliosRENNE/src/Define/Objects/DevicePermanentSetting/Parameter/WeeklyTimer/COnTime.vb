Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer
''' <summary>
''' Holds the hour and minute of the switch-on time in the weekly timer. It has the same shape as
''' COffTime, but the two types cannot be assigned to each other.
''' </summary>
Public Class COnTime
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
    ''' Initialize COnTime
    ''' </summary>
    Public Sub New()
        ' Both parts start non-null because Copy and Equals use them without checking.
        Me.Hour = New CDefineItem
        Me.Minute = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As COnTime
        Dim objResult As New COnTime
        With objResult
            ' Hour and Minute are assigned as they stand and are not passed through a Copy method.
            .Hour = Me.Hour
            .Minute = Me.Minute
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As COnTime) As Boolean
        ' The result is True only when both Hour and Minute match. If objInfo is Nothing, the
        ' first access throws.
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
