Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
''' <summary>
''' Wraps CRealTwainDefault.
''' </summary>
Public Class CFunctionInfo
#Region "Define Property"

    ''' <summary>
    ''' RealTwainDefault property 
    ''' </summary>
    Public Property RealTwainDefault() As CRealTwainDefault

#End Region

    ''' <summary>
    ''' Initialize CFunctionInfo
    ''' </summary>
    Public Sub New()
        ' RealTwainDefault starts non-null because Copy and Equals use it without checking.
        Me.RealTwainDefault = New CRealTwainDefault
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CFunctionInfo
        Dim objResult As New CFunctionInfo
        With objResult
            ' RealTwainDefault goes through its own Copy, so the result does not hold the source's
            ' instance.
            .RealTwainDefault = Me.RealTwainDefault.Copy
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CFunctionInfo) As Boolean
        ' The result depends entirely on CRealTwainDefault.Equals. objInfo must not be Nothing.
        If Not Me.RealTwainDefault.Equals(objInfo.RealTwainDefault) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
