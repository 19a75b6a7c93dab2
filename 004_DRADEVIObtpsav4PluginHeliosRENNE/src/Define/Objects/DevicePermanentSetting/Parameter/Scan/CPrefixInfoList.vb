' Pairs an ArraySize item with one CPrefixInfo record and gives the pair a Copy and a
' field-by-field Equals. Copy hands PrefixInfo to CPrefixInfo.Copy, which assigns Index and Prefix
' as they stand, so CDefineItem.Copy is never called while copying.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
Public Class CPrefixInfoList
#Region "Define Property"

    ''' <summary>
    ''' ArraySize property 
    ''' </summary>
    Public Property ArraySize() As CDefineItem

    ''' <summary>
    ''' PrefixInfo property 
    ''' </summary>
    Public Property PrefixInfo() As CPrefixInfo

#End Region

    ''' <summary>
    ''' Initialize CPrefixInfoList
    ''' </summary>
    Public Sub New()
        Me.ArraySize = New CDefineItem
        Me.PrefixInfo = New CPrefixInfo
    End Sub

    ''' <summary>
    ''' Copy information to new object
    ''' </summary>
    Public Function Copy() As CPrefixInfoList
        Dim objResult As New CPrefixInfoList
        With objResult
            .ArraySize = Me.ArraySize
            .PrefixInfo = Me.PrefixInfo.Copy
        End With
        Return objResult
    End Function

    ''' <summary>
    ''' Compare with object
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CPrefixInfoList) As Boolean
        ' This Equals overloads rather than overrides, so it runs only when the argument is typed
        ' CPrefixInfoList; the check stops at the first differing member.
        If Not Me.ArraySize.Equals(objInfo.ArraySize) Then
            Return False
        End If

        If Not Me.PrefixInfo.Equals(objInfo.PrefixInfo) Then
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
