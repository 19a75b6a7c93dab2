Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
''' <summary>
''' Holds the single Enable item for scanning to USB.
''' </summary>
Public Class CScanToUsb
#Region "Define Property"

    ''' <summary>
    ''' Enable property 
    ''' </summary>
    Public Property Enable() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize CScanToUsb
    ''' </summary>
    Public Sub New()
        ' Enable starts non-null so that Copy and Equals need no null check.
        Me.Enable = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CScanToUsb
        Dim objResult As New CScanToUsb
        With objResult
            ' Enable is assigned as it stands.
            .Enable = Me.Enable
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CScanToUsb) As Boolean
        ' Equality depends on Enable alone. objInfo must not be Nothing.
        If Not Me.Enable.Equals(objInfo.Enable) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
