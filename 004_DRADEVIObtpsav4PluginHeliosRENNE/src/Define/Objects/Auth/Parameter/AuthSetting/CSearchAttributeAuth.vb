' Holds Enable, User and Password items, each created empty in the constructor. Copy builds a new
' instance and gives it the same three items this one holds, without calling CDefineItem.Copy.
' Equals compares Enable, then User, then Password, and returns False at the first mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    Public Class CSearchAttributeAuth
#Region "Fields"
        Private myEnable As CDefineItem
        Private myUser As CDefineItem
        Private myPassword As CDefineItem
#End Region

#Region "Properties"
        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property

        Public Property User() As CDefineItem
            Get
                Return myUser
            End Get
            Set(ByVal value As CDefineItem)
                myUser = value
            End Set
        End Property

        Public Property Password() As CDefineItem
            Get
                Return myPassword
            End Get
            Set(ByVal value As CDefineItem)
                myPassword = value
            End Set
        End Property
#End Region

#Region "Constructors"
        ''' <summary>
        ''' The constructor sits after the properties in this class, but like the others it leaves
        ''' all three items non-null. Equals depends on that, because it calls Equals on each item
        ''' with no check.
        ''' </summary>
        Public Sub New()
            myEnable = New CDefineItem
            myUser = New CDefineItem
            myPassword = New CDefineItem
        End Sub
#End Region

#Region "Methods"
        Public Function Copy() As CSearchAttributeAuth
            Dim NewSearchAttributeAuth As CSearchAttributeAuth

            NewSearchAttributeAuth = New CSearchAttributeAuth
            ' These assignments replace the three items New just created for the copy.
            NewSearchAttributeAuth.Enable = Me.Enable
            NewSearchAttributeAuth.User = Me.User
            NewSearchAttributeAuth.Password = Me.Password

            Return NewSearchAttributeAuth
        End Function

        Public Function Equals(ByVal objInfo As CSearchAttributeAuth) As Boolean

            ' objInfo is read without a Nothing check, so a Nothing argument throws here.
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If

            If Me.User.Equals(objInfo.User) = False Then
                Return False
            End If

            If Me.Password.Equals(objInfo.Password) = False Then
                Return False
            End If

            Return True
        End Function
#End Region
    End Class
End Namespace
