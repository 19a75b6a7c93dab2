' Holds FTP destination settings as eight CDefineItem members covering user, password, folder,
' address, port, proxy, anonymous and passive options, each started by a field initializer. Copy
' moves every item onto a new instance by plain assignment, with no Copy call on any of them.
' Equals compares the eight items in declaration order and stops at the first difference. Nothing
' here checks or converts the values; what an item holds and how it compares are decided by
' CDefineItem.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CFtpServerMode
    Private myUser As New CDefineItem
    Private myPassword As New CDefineItem
    Private myFolder As New CDefineItem
    Private myAddress As New CDefineItem
    ''' <summary>
    ''' Kept as a CDefineItem like the rest, so this class does no range check on the port value.
    ''' </summary>
    Private myPortNo As New CDefineItem
    Private myProxy As New CDefineItem
    Private myAnonymous As New CDefineItem
    Private myPassive As New CDefineItem


    Public Property User() As CDefineItem
        Get
            Return (myUser)
        End Get
        Set(ByVal value As CDefineItem)
            myUser = value
        End Set
    End Property

    Public Property Password() As CDefineItem
        Get
            Return (myPassword)
        End Get
        Set(ByVal value As CDefineItem)
            myPassword = value
        End Set
    End Property

    Public Property Folder() As CDefineItem
        Get
            Return (myFolder)
        End Get
        Set(ByVal value As CDefineItem)
            myFolder = value
        End Set
    End Property

    Public Property Address() As CDefineItem
        Get
            Return (myAddress)
        End Get
        Set(ByVal value As CDefineItem)
            myAddress = value
        End Set
    End Property

    Public Property PortNo() As CDefineItem
        Get
            Return (myPortNo)
        End Get
        Set(ByVal value As CDefineItem)
            myPortNo = value
        End Set
    End Property

    Public Property Proxy() As CDefineItem
        Get
            Return (myProxy)
        End Get
        Set(ByVal value As CDefineItem)
            myProxy = value
        End Set
    End Property

    Public Property Anonymous() As CDefineItem
        Get
            Return (myAnonymous)
        End Get
        Set(ByVal value As CDefineItem)
            myAnonymous = value
        End Set
    End Property

    Public Property Passive() As CDefineItem
        Get
            Return (myPassive)
        End Get
        Set(ByVal value As CDefineItem)
            myPassive = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike CFinishing or CFooter, no member here has a nested type, so the copy is a single
    ''' level of assignments. If CDefineItem is a reference type, the copy and this object share all
    ''' eight items, and a change to one item shows in both.
    ''' </summary>
    Public Function Copy() As CFtpServerMode
        Dim objInfo As New CFtpServerMode
        objInfo.User = Me.User
        objInfo.Password = Me.Password
        objInfo.Folder = Me.Folder
        objInfo.Address = Me.Address
        objInfo.PortNo = Me.PortNo
        objInfo.Proxy = Me.Proxy
        objInfo.Anonymous = Me.Anonymous
        objInfo.Passive = Me.Passive
        Return (objInfo)
    End Function

    ''' <summary>
    ''' Passing Nothing throws NullReferenceException at the User check. The comparison order
    ''' decides only which item's Equals runs first and where evaluation stops; the result is True
    ''' only when all eight items match.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CFtpServerMode) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.User.Equals(objInfo.User) = False) Then
            Return (False)

        End If

        If (Me.Password.Equals(objInfo.Password) = False) Then
            Return (False)

        End If

        If (Me.Folder.Equals(objInfo.Folder) = False) Then
            Return (False)

        End If

        If (Me.Address.Equals(objInfo.Address) = False) Then
            Return (False)

        End If

        If (Me.PortNo.Equals(objInfo.PortNo) = False) Then
            Return (False)

        End If

        If (Me.Proxy.Equals(objInfo.Proxy) = False) Then
            Return (False)

        End If

        If (Me.Anonymous.Equals(objInfo.Anonymous) = False) Then
            Return (False)

        End If

        If (Me.Passive.Equals(objInfo.Passive) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class
End Namespace
