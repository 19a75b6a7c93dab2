Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
''' <summary>
''' Top of the chain from CScanDefault through CSendDetailMode to CEmail.
''' </summary>
Public Class CScanDefault
#Region "Define Property"

    ''' <summary>
    ''' SendDetailMode property 
    ''' </summary>
    Public Property SendDetailMode() As CSendDetailMode

#End Region

    ''' <summary>
    ''' Initialize CScanDefault
    ''' </summary>
    Public Sub New()
        ' SendDetailMode starts non-null, and its own constructor creates the Email object.
        Me.SendDetailMode = New CSendDetailMode
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CScanDefault
        Dim objResult As New CScanDefault
        With objResult
            ' Copy runs down the chain, so the result gets new CSendDetailMode and CEmail objects.
            .SendDetailMode = Me.SendDetailMode.Copy
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CScanDefault) As Boolean
        ' The comparison is delegated down to the CEmail fields. objInfo must not be Nothing.
        If Not Me.SendDetailMode.Equals(objInfo.SendDetailMode) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
