' Holds one CUserReferLicenceGroup under ReferLicenceGroup, and CUserReferGroupSetting uses it as
' ReferGroupList. Copy and Equals pass straight through to the group's own methods.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    Public Class CUserReferGroupCollection
        Private myReferLicenceGroup As CUserReferLicenceGroup

        Public Property ReferLicenceGroup() As CUserReferLicenceGroup
            Get
                Return (myReferLicenceGroup)
            End Get
            Set(ByVal Value As CUserReferLicenceGroup)
                myReferLicenceGroup = Value
            End Set
        End Property

        Public Sub New()
            myReferLicenceGroup = New CUserReferLicenceGroup
        End Sub

        Public Function Copy() As CUserReferGroupCollection
            Dim objReferGroupCollection = New CUserReferGroupCollection()

            ' The group is copied through CUserReferLicenceGroup.Copy, which returns a new group
            ' object.
            objReferGroupCollection.ReferLicenceGroup = ReferLicenceGroup.Copy()

            Return (objReferGroupCollection)
        End Function

        Public Overloads Function Equals(ByVal objInfo As CUserReferGroupCollection) As Boolean
            ' Uses the group's typed Equals, so ReferGroupNo and Enable decide the result. objInfo
            ' must not be Nothing.
            If Not ReferLicenceGroup.Equals(objInfo.ReferLicenceGroup) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
