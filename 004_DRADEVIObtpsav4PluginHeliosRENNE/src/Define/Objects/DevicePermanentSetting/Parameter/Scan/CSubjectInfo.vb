' Holds SubjectNo, Entry and SubjectTitle items, each created in the constructor. Copy assigns the
' three items across without CDefineItem.Copy, unlike CContentInfo.Copy, and Equals compares them
' in order. CSubjectInfoList reaches this class through its own Copy and Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
Public Class CSubjectInfo
#Region "Define Property"

    ''' <summary>
    ''' SubjectNo property 
    ''' </summary>
    Public Property SubjectNo() As CDefineItem

    ''' <summary>
    ''' Entry property 
    ''' </summary>
    Public Property Entry() As CDefineItem

    ''' <summary>
    ''' SubjectTitle property 
    ''' </summary>
    Public Property SubjectTitle() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize CSubjectInfo
    ''' </summary>
    Public Sub New()
        Me.SubjectNo = New CDefineItem
        Me.Entry = New CDefineItem
        Me.SubjectTitle = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CSubjectInfo
        Dim objResult As New CSubjectInfo
        With objResult
            .SubjectNo = Me.SubjectNo
            .Entry = Me.Entry
            .SubjectTitle = Me.SubjectTitle
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CSubjectInfo) As Boolean
        ' Because this overloads rather than overrides Equals, a call through an Object reference
        ' uses Object.Equals instead of this item comparison.
        If Not Me.SubjectNo.Equals(objInfo.SubjectNo) Then
            Return False
        End If

        If Not Me.Entry.Equals(objInfo.Entry) Then
            Return False
        End If

        If Not Me.SubjectTitle.Equals(objInfo.SubjectTitle) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
