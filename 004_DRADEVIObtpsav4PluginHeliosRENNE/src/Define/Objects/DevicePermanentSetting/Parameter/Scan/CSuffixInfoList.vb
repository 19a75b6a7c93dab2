' Describes the definition items for the scan suffix list: an ArraySize item and one CSuffixInfo
' holding Index and Suffix items. Copy and the typed Equals walk both levels, with the list
' delegating to CSuffixInfo.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan
    ''' <summary>
    ''' Definition items of SuffixInfoList (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CSuffixInfoList
        Public Property ArraySize As New CDefineItem
        ''' <summary>
        ''' This is a single CSuffixInfo, not a collection, so copying or comparing the list touches
        ''' one entry.
        ''' </summary>
        Public Property SuffixInfo As New CSuffixInfo

        ''' <summary>
        ''' Definition items of SuffixInfo (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CSuffixInfo
            Public Property Index As New CDefineItem
            Public Property Suffix As New CDefineItem

            Public Function Copy() As CSuffixInfo
                Dim objCopy As New CSuffixInfo
                objCopy.Index = Me.Index.Copy()
                objCopy.Suffix = Me.Suffix.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CSuffixInfo) As Boolean
                If Me.Index.Equals(objInfo.Index) = False Then Return False
                If Me.Suffix.Equals(objInfo.Suffix) = False Then Return False
                Return True
            End Function
        End Class

        Public Function Copy() As CSuffixInfoList
            Dim objCopy As New CSuffixInfoList
            objCopy.ArraySize = Me.ArraySize.Copy()
            objCopy.SuffixInfo = Me.SuffixInfo.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' ArraySize is compared first, and if it differs CSuffixInfo.Equals is not called. objInfo
        ''' must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CSuffixInfoList) As Boolean
            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
            If Me.SuffixInfo.Equals(objInfo.SuffixInfo) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
