Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer
''' <summary>
''' Pairs the overtime switch with its password. The password is held in a CDefineItem like every
''' other setting in this group.
''' </summary>
Public Class COverTime
#Region "Define Property"

    ''' <summary>
    ''' Enable property 
    ''' </summary>
    Public Property Enable() As CDefineItem

    ''' <summary>
    ''' Password property 
    ''' </summary>
    Public Property Password() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize COverTime
    ''' </summary>
    Public Sub New()
        ' Both members start non-null because Copy and Equals dereference them directly.
        Me.Enable = New CDefineItem
        Me.Password = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As COverTime
        Dim objResult As New COverTime
        With objResult
            ' Password is assigned as it stands, in the same way as Enable.
            .Enable = Me.Enable
            .Password = Me.Password
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As COverTime) As Boolean
        ' Password is compared whatever Enable holds, so two instances with different passwords
        ' are unequal even when their Enable values match.
        If Not Me.Enable.Equals(objInfo.Enable) Then
            Return False
        End If

        If Not Me.Password.Equals(objInfo.Password) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
