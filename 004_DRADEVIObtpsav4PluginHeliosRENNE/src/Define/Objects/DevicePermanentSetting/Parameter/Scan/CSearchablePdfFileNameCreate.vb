' Holds three items named Enable, MaxLength and FileNameConfirm. The constructor creates each one,
' Copy moves each into a fresh instance by plain assignment, and Equals returns True only when all
' three match under CDefineItem.Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
Public Class CSearchablePdfFileNameCreate
#Region "Define Property"

    ''' <summary>
    ''' Enable property 
    ''' </summary>
    Public Property Enable() As CDefineItem

    ''' <summary>
    ''' MaxLength property 
    ''' </summary>
    Public Property MaxLength() As CDefineItem

    ''' <summary>
    ''' FileNameConfirm property 
    ''' </summary>
    Public Property FileNameConfirm() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize CSearchablePdfFileNameCreate
    ''' </summary>
    Public Sub New()
        Me.Enable = New CDefineItem
        Me.MaxLength = New CDefineItem
        Me.FileNameConfirm = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CSearchablePdfFileNameCreate
        Dim objResult As New CSearchablePdfFileNameCreate
        With objResult
            ' Plain assignment is used here, not CDefineItem.Copy as in CContentInfo, so the new
            ' object receives the items as they stand.
            .Enable = Me.Enable
            .MaxLength = Me.MaxLength
            .FileNameConfirm = Me.FileNameConfirm
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CSearchablePdfFileNameCreate) As Boolean
        ' objInfo must not be Nothing; the checks run Enable, then MaxLength, then
        ' FileNameConfirm, and stop at the first mismatch.
        If Not Me.Enable.Equals(objInfo.Enable) Then
            Return False
        End If

        If Not Me.MaxLength.Equals(objInfo.MaxLength) Then
            Return False
        End If

        If Not Me.FileNameConfirm.Equals(objInfo.FileNameConfirm) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
