' Describes the definition items for licence reference groups on three levels. CReferLicence holds
' a group list, which pairs an ArraySize item with a single CReferLicenceGroup of group number,
' name and possible-level items. Copy and the typed Equals descend the three levels in the same
' order, each level calling the next.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of ReferLicence (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CReferLicence
        Public Property ReferLicenceGroupList As New CReferLicenceGroupList

        ''' <summary>
        ''' Definition items of ReferLicenceGroupList (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CReferLicenceGroupList
            ''' <summary>
            ''' The list holds one CReferLicenceGroup instance next to ArraySize, not a collection.
            ''' Copy and Equals therefore touch exactly one group, whatever ArraySize describes.
            ''' </summary>
            Public Property ArraySize As New CDefineItem
            Public Property ReferLicenceGroup As New CReferLicenceGroup

            ''' <summary>
            ''' Definition items of ReferLicenceGroup (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CReferLicenceGroup
                Public Property ReferGroupNo As New CDefineItem
                Public Property ReferGroupName As New CDefineItem
                Public Property ReferPossibleLevel As New CDefineItem

                Public Function Copy() As CReferLicenceGroup
                    Dim objCopy As New CReferLicenceGroup
                    objCopy.ReferGroupNo = Me.ReferGroupNo.Copy()
                    objCopy.ReferGroupName = Me.ReferGroupName.Copy()
                    objCopy.ReferPossibleLevel = Me.ReferPossibleLevel.Copy()
                    Return objCopy
                End Function

                ''' <summary>
                ''' Members are compared in declaration order and the first mismatch returns False.
                ''' objInfo must not be Nothing.
                ''' </summary>
                Public Overloads Function Equals(ByVal objInfo As CReferLicenceGroup) As Boolean
                    If Me.ReferGroupNo.Equals(objInfo.ReferGroupNo) = False Then Return False
                    If Me.ReferGroupName.Equals(objInfo.ReferGroupName) = False Then Return False
                    If Me.ReferPossibleLevel.Equals(objInfo.ReferPossibleLevel) = False Then Return False
                    Return True
                End Function
            End Class

            Public Function Copy() As CReferLicenceGroupList
                Dim objCopy As New CReferLicenceGroupList
                objCopy.ArraySize = Me.ArraySize.Copy()
                objCopy.ReferLicenceGroup = Me.ReferLicenceGroup.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' ArraySize is compared before the group, so lists that differ in both return False
            ''' from the ArraySize check alone.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CReferLicenceGroupList) As Boolean
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.ReferLicenceGroup.Equals(objInfo.ReferLicenceGroup) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Rebuilds the whole three-level tree through the nested Copy calls, replacing the default
        ''' list made by New.
        ''' </summary>
        Public Function Copy() As CReferLicence
            Dim objCopy As New CReferLicence
            objCopy.ReferLicenceGroupList = Me.ReferLicenceGroupList.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CReferLicence) As Boolean
            If Me.ReferLicenceGroupList.Equals(objInfo.ReferLicenceGroupList) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
