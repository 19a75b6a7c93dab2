Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
''' <summary>
''' Describes one e-mail body entry by its number, its Entry item and its text. CEmail.ContentNo
''' holds a value of the same kind.
''' </summary>
Public Class CContentInfo
#Region "Define Property"

    ''' <summary>
    ''' ContentNo property 
    ''' </summary>
    Public Property ContentNo() As CDefineItem

    ''' <summary>
    ''' Entry property 
    ''' </summary>
    Public Property Entry() As CDefineItem

    ''' <summary>
    ''' Content property 
    ''' </summary>
    Public Property Content() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize CContentInfo
    ''' </summary>
    Public Sub New()
        ' All three items start non-null because Copy and Equals dereference them directly.
        Me.ContentNo = New CDefineItem
        Me.Entry = New CDefineItem
        Me.Content = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CContentInfo
        Dim objResult As New CContentInfo
        With objResult
            ' Each item gets its own copy, so the copy shares no item with this object.
            .ContentNo = Me.ContentNo.Copy
            .Entry = Me.Entry.Copy
            .Content = Me.Content.Copy
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CContentInfo) As Boolean
        ' ContentNo, Entry and Content must all match. The method stops at the first difference,
        ' and objInfo must not be Nothing.
        If Not Me.ContentNo.Equals(objInfo.ContentNo) Then
            Return False
        End If

        If Not Me.Entry.Equals(objInfo.Entry) Then
            Return False
        End If

        If Not Me.Content.Equals(objInfo.Content) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
