' Pairs an EnableReferLevel item with a ReferLevel item and forms the level half of
' CUserReferLicence. Both are plain CDefineItem values, and nothing here links ReferLevel to
' whether EnableReferLevel is set.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    Public Class CUserReferLevelSetting
        Private myEnableReferLevel As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myReferLevel As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        Public Property EnableReferLevel() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myEnableReferLevel)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnableReferLevel = Value
            End Set
        End Property

        Public Property ReferLevel() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myReferLevel)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myReferLevel = Value
            End Set
        End Property

        ''' <summary>
        ''' Creates both items, so CUserReferLicence, which makes a new instance in its own
        ''' constructor, starts with a complete level setting.
        ''' </summary>
        Public Sub New()
            myEnableReferLevel = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myReferLevel = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub
        Public Function Copy() As CUserReferLevelSetting
            ' Moves both items into a new object as they are, without CDefineItem.Copy.
            Return New CUserReferLevelSetting With {.EnableReferLevel = EnableReferLevel, .ReferLevel = ReferLevel}
        End Function

        ''' <summary>
        ''' Compares EnableReferLevel first and ReferLevel second, returning False at the first
        ''' mismatch. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserReferLevelSetting) As Boolean
            If Not EnableReferLevel.Equals(objInfo.EnableReferLevel) Then
                Return (False)
            End If
            If Not ReferLevel.Equals(objInfo.ReferLevel) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
