' Pairs an EnableReferGroup item with a CUserReferGroupCollection and forms the group half of
' CUserReferLicence. Copy keeps the enable item as it is but copies the collection. Equals
' compares both, going down to the licence group's ReferGroupNo and Enable items.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    Public Class CUserReferGroupSetting
        Private myEnableReferGroup As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myReferGroupList As CUserReferGroupCollection
        Public Property EnableReferGroup() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myEnableReferGroup)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnableReferGroup = Value
            End Set
        End Property

        Public Property ReferGroupList() As CUserReferGroupCollection
            Get
                Return (myReferGroupList)
            End Get
            Set(ByVal Value As CUserReferGroupCollection)
                myReferGroupList = Value
            End Set
        End Property

        ''' <summary>
        ''' Both members are created so that CUserReferLicence's Copy and Equals can reach this
        ''' object's children without checks.
        ''' </summary>
        Public Sub New()
            myEnableReferGroup = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myReferGroupList = New CUserReferGroupCollection
        End Sub
        Public Function Copy() As CUserReferGroupSetting
            ' Copying the collection yields a new CUserReferGroupCollection holding a new
            ' CUserReferLicenceGroup; only the CDefineItem objects at the bottom are handed over
            ' unchanged.
            Return New CUserReferGroupSetting With {.EnableReferGroup = EnableReferGroup, .ReferGroupList = ReferGroupList.Copy()}
        End Function

        Public Overloads Function Equals(ByVal objInfo As CUserReferGroupSetting) As Boolean
            If Not EnableReferGroup.Equals(objInfo.EnableReferGroup) Then
                Return (False)
            End If
            ' Uses CUserReferGroupCollection's typed Equals, so a different ReferGroupNo or Enable
            ' in the nested group makes this return False.
            If Not ReferGroupList.Equals(objInfo.ReferGroupList) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
