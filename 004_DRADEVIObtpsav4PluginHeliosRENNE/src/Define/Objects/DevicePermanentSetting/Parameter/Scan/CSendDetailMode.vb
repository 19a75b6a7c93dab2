Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
''' <summary>
''' Wraps the CEmail defaults and is the middle link between CScanDefault and CEmail.
''' </summary>
Public Class CSendDetailMode
#Region "Define Property"

    ''' <summary>
    ''' Email property 
    ''' </summary>
    Public Property Email() As CEmail

#End Region

    ''' <summary>
    ''' Initialize CSendDetailMode
    ''' </summary>
    Public Sub New()
        ' Email starts non-null so that Copy and Equals can use it without checking.
        Me.Email = New CEmail
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CSendDetailMode
        Dim objResult As New CSendDetailMode
        With objResult
            ' Email goes through its own Copy, so the result gets a new CEmail.
            .Email = Me.Email.Copy
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CSendDetailMode) As Boolean
        ' The result depends only on CEmail.Equals. objInfo must not be Nothing.
        If Not Me.Email.Equals(objInfo.Email) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
