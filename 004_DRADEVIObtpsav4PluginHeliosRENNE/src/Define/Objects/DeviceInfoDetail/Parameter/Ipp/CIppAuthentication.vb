' Holds IPP authentication settings as seven independent CDefineItem slots. The constructor fills
' every slot, so the getters return an object rather than Nothing until a caller replaces one.
' Copy builds a fresh instance and overwrites all seven slots from the source. Equals walks the
' same seven slots in declaration order and stops at the first that differs. No slot is read or
' checked against another here, so which slots matter for a given authentication type is decided
' by the code that fills and reads them.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ipp

    ''' <summary>
    ''' ipp 認証関連定義(仕向地)
    ''' Authentication=IppAuttg
    ''' </summary>
    Public Class CIppAuthentication
        ''' <summary>
        ''' Copy and Equals call members on every field without checking for Nothing, so setting any
        ''' property to Nothing makes Equals throw NullReferenceException when it reaches that slot.
        ''' </summary>
        Private myEnable As CDefineItem
        Private myAuthenticationType As CDefineItem 'Basic 認証 or Digest 認証 or Kerberos 認証
        Private myUserAuthLogin As CDefineItem 'use login username and password
        Private myUserName As CDefineItem
        Private myPassword As CDefineItem
        Private myRealm As CDefineItem 'Digest認証の時のみ
        Private myExpirationDate As CDefineItem 'Kerberos認証の時のみ


        Property Enable As CDefineItem
            Get
                Return myEnable
            End Get
            Set(value As CDefineItem)
                myEnable = value
            End Set
        End Property

        Property AuthenticationType As CDefineItem
            Get
                Return myAuthenticationType
            End Get
            Set(value As CDefineItem)
                myAuthenticationType = value
            End Set
        End Property

        Property UserAuthLogin As CDefineItem
            Get
                Return myUserAuthLogin
            End Get
            Set(value As CDefineItem)
                myUserAuthLogin = value
            End Set
        End Property

        Property UserName As CDefineItem
            Get
                Return myUserName
            End Get
            Set(value As CDefineItem)
                myUserName = value
            End Set
        End Property

        Property Password As CDefineItem
            Get
                Return myPassword
            End Get
            Set(value As CDefineItem)
                myPassword = value
            End Set
        End Property

        Property Realm As CDefineItem
            Get
                Return myRealm
            End Get
            Set(value As CDefineItem)
                myRealm = value
            End Set
        End Property

        Property ExpirationDate As CDefineItem
            Get
                Return myExpirationDate
            End Get
            Set(value As CDefineItem)
                myExpirationDate = value
            End Set
        End Property

        ''' <summary>
        ''' Filling each slot lets a bare New instance be passed to Copy or Equals with no further
        ''' setup.
        ''' </summary>
        Public Sub New()
            myEnable = New CDefineItem
            myAuthenticationType = New CDefineItem
            myUserAuthLogin = New CDefineItem
            myUserName = New CDefineItem
            myPassword = New CDefineItem
            myRealm = New CDefineItem
            myExpirationDate = New CDefineItem
        End Sub

        ''' <summary>
        ''' The items created by New CIppAuthentication are replaced at once, since all seven
        ''' members are then assigned from Me as they are rather than through a Copy of their own.
        ''' </summary>
        Public Function Copy() As CIppAuthentication
            Dim myCopy As New CIppAuthentication
            myCopy.Enable = Me.Enable
            myCopy.AuthenticationType = Me.AuthenticationType
            ' Writes the copy's private field directly instead of going through UserAuthLogin; the
            ' setter only stores its value, so the effect is the same as the property assignments
            ' on the other lines.
            myCopy.myUserAuthLogin = Me.UserAuthLogin
            myCopy.UserName = Me.UserName
            myCopy.Password = Me.Password
            myCopy.Realm = Me.Realm
            myCopy.ExpirationDate = Me.ExpirationDate
            Return myCopy
        End Function

        ''' <summary>
        ''' objInfo must not be Nothing, because its members are read from the first check. Realm
        ''' and ExpirationDate are compared whatever AuthenticationType holds, so two instances that
        ''' differ only in a Realm their type does not use still compare unequal.
        ''' </summary>
        Public Function Equals(objInfo As CIppAuthentication) As Boolean
            If Not Me.Enable.Equals(objInfo.Enable) Then Return False
            If Not Me.AuthenticationType.Equals(objInfo.AuthenticationType) Then Return False
            If Not Me.UserAuthLogin.Equals(objInfo.UserAuthLogin) Then Return False
            If Not Me.UserName.Equals(objInfo.UserName) Then Return False
            If Not Me.Password.Equals(objInfo.Password) Then Return False
            If Not Me.Realm.Equals(objInfo.Realm) Then Return False
            If Not Me.ExpirationDate.Equals(objInfo.ExpirationDate) Then Return False
            Return True
        End Function

    End Class

End Namespace
