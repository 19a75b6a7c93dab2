Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
''' <summary>
''' Selects the default e-mail subject and body by number. SubjectNo and ContentNo hold the same
''' kind of value as the numbers in CSubjectInfo and CContentInfo.
''' </summary>
Public Class CEmail
#Region "Define Property"

    ''' <summary>
    ''' SubjectNo property 
    ''' </summary>
    Public Property SubjectNo() As CDefineItem

    ''' <summary>
    ''' ContentNo property 
    ''' </summary>
    Public Property ContentNo() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize CEmail
    ''' </summary>
    Public Sub New()
        ' Both numbers start non-null so that Copy and Equals skip null checks.
        Me.SubjectNo = New CDefineItem
        Me.ContentNo = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CEmail
        Dim objResult As New CEmail
        With objResult
            ' Both number items are assigned as they stand.
            .SubjectNo = Me.SubjectNo
            .ContentNo = Me.ContentNo
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CEmail) As Boolean
        ' SubjectNo is compared first and ContentNo second, and both must match. objInfo must not
        ' be Nothing.
        If Not Me.SubjectNo.Equals(objInfo.SubjectNo) Then
            Return False
        End If

        If Not Me.ContentNo.Equals(objInfo.ContentNo) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
