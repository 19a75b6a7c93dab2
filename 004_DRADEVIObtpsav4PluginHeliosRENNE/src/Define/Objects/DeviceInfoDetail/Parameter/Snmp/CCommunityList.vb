' Describes the definition items of an SNMP community list. It holds an ArraySize item next to one
' Community group, which carries the per-entry items Index, CommunityName and AccessRight. Copy
' and Equals handle ArraySize first and then hand off to the nested group's own methods.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Snmp
    ''' <summary>
    ''' Definition items of CommunityList (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CCommunityList
        ''' <summary>
        ''' ArraySize is a definition item of its own, and the class holds a single Community
        ''' template rather than one entry per element.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property Community As New CCommunity

        ''' <summary>
        ''' Definition items of Community (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CCommunity
            Public Property Index As New CDefineItem
            Public Property CommunityName As New CDefineItem
            Public Property AccessRight As New CDefineItem

            ''' <summary>
            ''' Returns a new CCommunity whose three items come from their own Copy.
            ''' </summary>
            Public Function Copy() As CCommunity
                Dim objCopy As New CCommunity
                objCopy.Index = Me.Index.Copy()
                objCopy.CommunityName = Me.CommunityName.Copy()
                objCopy.AccessRight = Me.AccessRight.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CCommunity) As Boolean
                If Me.Index.Equals(objInfo.Index) = False Then Return False
                If Me.CommunityName.Equals(objInfo.CommunityName) = False Then Return False
                If Me.AccessRight.Equals(objInfo.AccessRight) = False Then Return False
                Return True
            End Function
        End Class

        Public Function Copy() As CCommunityList
            Dim objCopy As New CCommunityList
            objCopy.ArraySize = Me.ArraySize.Copy()
            objCopy.Community = Me.Community.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' A difference in ArraySize returns False before the Community group is examined.
        ''' Otherwise the result is the nested group's three-item comparison.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CCommunityList) As Boolean
            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
            If Me.Community.Equals(objInfo.Community) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
