Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
''' <summary>
''' Pairs an Index item with a Prefix item for one file-name prefix.
''' </summary>
Public Class CPrefixInfo
#Region "Define Property"

    ''' <summary>
    ''' Index property 
    ''' </summary>
    Public Property Index() As CDefineItem

    ''' <summary>
    ''' Prefix property 
    ''' </summary>
    Public Property Prefix() As CDefineItem

#End Region

    ''' <summary>
    ''' Initialize CPrefixInfo
    ''' </summary>
    Public Sub New()
        ' Both items start non-null so that Copy and Equals can skip null checks.
        Me.Index = New CDefineItem
        Me.Prefix = New CDefineItem
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CPrefixInfo
        Dim objResult As New CPrefixInfo
        With objResult
            ' Index and Prefix are assigned as they stand, without a Copy call.
            .Index = Me.Index
            .Prefix = Me.Prefix
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CPrefixInfo) As Boolean
        ' Both Index and Prefix must match. If objInfo is Nothing, the first access throws.
        If Not Me.Index.Equals(objInfo.Index) Then
            Return False
        End If

        If Not Me.Prefix.Equals(objInfo.Prefix) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
