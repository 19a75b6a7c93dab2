' Groups an ArraySize item with a single CContentInfo record, which the constructor creates, Copy
' duplicates and Equals compares field by field. Copy passes ContentInfo through
' CContentInfo.Copy, which copies its three items, while ArraySize is assigned to the new object
' as it stands.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
Public Class CContentInfoList
#Region "Define Property"

    ''' <summary>
    ''' ArraySize property 
    ''' </summary>
    Public Property ArraySize() As CDefineItem

    ''' <summary>
    ''' ContentInfo property 
    ''' </summary>
    Public Property ContentInfo() As CContentInfo

#End Region

    ''' <summary>
    ''' Initialize CContentInfoList
    ''' </summary>
    Public Sub New()
        ' Both members are created here so Copy and Equals can read them without Nothing checks.
        Me.ArraySize = New CDefineItem
        Me.ContentInfo = New CContentInfo
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CContentInfoList
        Dim objResult As New CContentInfoList
        With objResult
            .ArraySize = Me.ArraySize
            .ContentInfo = Me.ContentInfo.Copy
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CContentInfoList) As Boolean
        ' Items are compared in declaration order, and the first mismatch returns False; objInfo
        ' must not be Nothing, since its members are read without a check.
        If Not Me.ArraySize.Equals(objInfo.ArraySize) Then
            Return False
        End If

        If Not Me.ContentInfo.Equals(objInfo.ContentInfo) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
