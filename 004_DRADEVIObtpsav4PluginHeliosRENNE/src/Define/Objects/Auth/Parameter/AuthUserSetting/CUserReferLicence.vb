' Sits at the top of the refer-licence tree and joins one CUserReferLevelSetting with one
' CUserReferGroupSetting. Copy and Equals call the same methods on both children, which in turn
' reach the CDefineItem values at the leaves.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    Public Class CUserReferLicence
        Private myReferLevelSetting As CUserReferLevelSetting
        Private myReferGroupSetting As CUserReferGroupSetting
        Public Property ReferLevelSetting() As CUserReferLevelSetting
            Get
                Return (myReferLevelSetting)
            End Get
            Set(ByVal Value As CUserReferLevelSetting)
                myReferLevelSetting = Value
            End Set
        End Property

        Public Property ReferGroupSetting() As CUserReferGroupSetting
            Get
                Return (myReferGroupSetting)
            End Get
            Set(ByVal Value As CUserReferGroupSetting)
                myReferGroupSetting = Value
            End Set
        End Property

        Public Sub New()
            myReferLevelSetting = New CUserReferLevelSetting
            myReferGroupSetting = New CUserReferGroupSetting
        End Sub

        Public Function Copy() As CUserReferLicence
            ' Both children go through their own Copy, so the result has new level and group
            ' setting objects, while the leaf items inside them are passed along unchanged.
            Return New CUserReferLicence With {.ReferLevelSetting = ReferLevelSetting.Copy(), .ReferGroupSetting = ReferGroupSetting.Copy()}
        End Function

        ''' <summary>
        ''' The level setting is compared first, and if it differs the group setting is not
        ''' examined. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserReferLicence) As Boolean
            If Not ReferLevelSetting.Equals(objInfo.ReferLevelSetting) Then
                Return (False)
            End If
            If Not ReferGroupSetting.Equals(objInfo.ReferGroupSetting) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
