' Forms the leaf of the refer-licence tree: a ReferGroupNo item and an Enable item held inside
' CUserReferGroupCollection. It uses the same construct, Copy and typed Equals pattern as its
' parents. Its members are CDefineItem values only, so no nested setting objects below it are
' copied or compared by these methods.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    Public Class CUserReferLicenceGroup
        Private myReferGroupNo As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myEnable As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReferGroupNo() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myReferGroupNo)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myReferGroupNo = Value
            End Set
        End Property

        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myEnable)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnable = Value
            End Set
        End Property

        ''' <summary>
        ''' Both items exist after construction, so this object's Copy and Equals, called from
        ''' CUserReferGroupCollection, can use them directly.
        ''' </summary>
        Public Sub New()
            myReferGroupNo = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        Public Function Copy() As CUserReferLicenceGroup
            ' The new group receives the same ReferGroupNo and Enable items, and CDefineItem.Copy
            ' is not called here.
            Return New CUserReferLicenceGroup With {.ReferGroupNo = ReferGroupNo, .Enable = Enable}
        End Function

        ''' <summary>
        ''' For example, two groups with equal ReferGroupNo but different Enable pass the first
        ''' check and return False at the second. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserReferLicenceGroup) As Boolean
            If Not ReferGroupNo.Equals(objInfo.ReferGroupNo) Then
                Return (False)
            End If
            If Not Enable.Equals(objInfo.Enable) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
