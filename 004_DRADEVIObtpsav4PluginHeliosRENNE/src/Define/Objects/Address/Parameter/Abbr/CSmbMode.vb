' Stores four items for CSmbMode, Host, User, Password and Folder, each as a CDefineItem. Copy
' hands the four items to a new CSmbMode by assignment, and Equals compares them pairwise in that
' order. The Password item is kept and compared exactly like the others; nothing here hides or
' transforms it.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CSmbMode
        Private myHost As New Defines.Parameter.CDefineItem
        Private myUser As New Defines.Parameter.CDefineItem
        Private myPassword As New Defines.Parameter.CDefineItem
        Private myFolder As New Defines.Parameter.CDefineItem

        Public Property Host() As Defines.Parameter.CDefineItem
            Get
                Return myHost
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myHost = value
            End Set
        End Property

        Public Property User() As Defines.Parameter.CDefineItem
            Get
                Return myUser
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myUser = value
            End Set
        End Property

        Public Property Password() As Defines.Parameter.CDefineItem
            Get
                Return myPassword
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myPassword = value
            End Set
        End Property

        Public Property Folder() As Defines.Parameter.CDefineItem
            Get
                Return myFolder
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myFolder = value
            End Set
        End Property

        ''' <summary>
        ''' The copy holds the same four items this instance returns, none passed through a copy of
        ''' its own, so the Password item reaches the copy unchanged.
        ''' </summary>
        Public Function Copy() As CSmbMode
            Dim objAns As New CSmbMode

            objAns.Host = Host
            objAns.User = User
            objAns.Password = Password
            objAns.Folder = Folder

            Return objAns
        End Function

        ''' <summary>
        ''' Returns False as soon as one of Host, User, Password or Folder differs under
        ''' CDefineItem.Equals, without looking at the rest. objInfo must not be Nothing.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSmbMode) As Boolean
            If Host.Equals(objInfo.Host) = False Then Return False
            If User.Equals(objInfo.User) = False Then Return False
            If Password.Equals(objInfo.Password) = False Then Return False
            If Folder.Equals(objInfo.Folder) = False Then Return False

            Return True
        End Function
    End Class
End Namespace
