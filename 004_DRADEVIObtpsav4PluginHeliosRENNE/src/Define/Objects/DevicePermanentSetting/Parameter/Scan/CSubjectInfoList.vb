' Pairs an ArraySize item with one CSubjectInfo record. Copy assigns ArraySize as it stands and
' builds the record through CSubjectInfo.Copy; Equals needs both ArraySize and the record to
' match, and the record matches only if all three of its items do.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
Public Class CSubjectInfoList
#Region "Define Property"

    ''' <summary>
    ''' ArraySize property 
    ''' </summary>
    Public Property ArraySize() As CDefineItem

    ''' <summary>
    ''' SubjectInfo property 
    ''' </summary>
    Public Property SubjectInfo() As CSubjectInfo

#End Region

    ''' <summary>
    ''' Initialize CSubjectInfoList
    ''' </summary>
    Public Sub New()
        Me.ArraySize = New CDefineItem
        Me.SubjectInfo = New CSubjectInfo
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CSubjectInfoList
        Dim objResult As New CSubjectInfoList
        With objResult
            .ArraySize = Me.ArraySize
            .SubjectInfo = Me.SubjectInfo.Copy
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CSubjectInfoList) As Boolean
        ' objInfo must not be Nothing; a mismatch in ArraySize returns False before SubjectInfo is
        ' compared.
        If Not Me.ArraySize.Equals(objInfo.ArraySize) Then
            Return False
        End If

        If Not Me.SubjectInfo.Equals(objInfo.SubjectInfo) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
