' Holds FaxPrint and PcPrint items, each created by the constructor. Copy assigns both to a new
' instance as they stand, and Equals returns True only when both match, checking FaxPrint first.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer
Public Class CPermission
#Region "Define Property"

    ''' <summary>
    ''' FaxPrint property 
    ''' </summary>
    Public Property FaxPrint() As CDefineItem

    ''' <summary>
    ''' PcPrint property 
    ''' </summary>
    Public Property PcPrint() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize CPermission
    ''' </summary>
    Public Sub New()
        Me.FaxPrint = New CDefineItem
        Me.PcPrint = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CPermission
        Dim objResult As New CPermission
        With objResult
            .FaxPrint = Me.FaxPrint
            .PcPrint = Me.PcPrint
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CPermission) As Boolean
        ' objInfo must not be Nothing, and because this Equals overloads rather than overrides, it
        ' is chosen only for arguments typed CPermission.
        If Not Me.FaxPrint.Equals(objInfo.FaxPrint) Then
            Return False
        End If

        If Not Me.PcPrint.Equals(objInfo.PcPrint) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
