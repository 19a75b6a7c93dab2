' Describes SNMP users with two classes. CUser holds six CDefineItem values: Index, UserName,
' AuthPassword, PrivacyPassword, AccessType and CurrentAuthPassword. CUserList pairs an ArraySize
' item with a single CUser. CUserList.Copy creates a new list holding a new CUser from CUser.Copy.
' CUserList.Equals checks ArraySize before handing over to CUser.Equals. Both constructors create
' every member, so these calls can dereference them on a fresh instance.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Snmp

    ''' <summary>
    ''' One user entry as six CDefineItem values. It has no nested objects, so its Copy and Equals
    ''' work only at this level.
    ''' </summary>
    Public Class CUser

#Region " crase "

        Public Sub New()

            ' All six items are created, CurrentAuthPassword included, so Copy and Equals meet no
            ' Nothing reference on a new instance.
            Me.myIndex = New CDefineItem
            Me.myUserName = New CDefineItem
            Me.myAuthPassword = New CDefineItem
            Me.myPrivacyPassword = New CDefineItem
            Me.myAccessType = New CDefineItem
            Me.myCurrentAuthPassword = New CDefineItem

        End Sub

#End Region

#Region " private property "

        ''' <summary>個体プロパティ格納変数 CUser</summary>
        ''' <remarks></remarks>
        Private myIndex As CDefineItem

        ''' <summary>個体プロパティ格納変数 CUser</summary>
        ''' <remarks></remarks>
        Private myUserName As CDefineItem

        ''' <summary>個体プロパティ格納変数 CUser</summary>
        ''' <remarks></remarks>
        Private myAuthPassword As CDefineItem

        ''' <summary>個体プロパティ格納変数 CUser</summary>
        ''' <remarks></remarks>
        Private myPrivacyPassword As CDefineItem

        ''' <summary>個体プロパティ格納変数 CUser</summary>
        ''' <remarks></remarks>
        Private myAccessType As CDefineItem

        ''' <summary>個体プロパティ格納変数 CUser</summary>
        ''' <remarks></remarks>
        Private myCurrentAuthPassword As CDefineItem

#End Region

#Region " public property "

        ''' <summary>個体プロパティ CUser</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Index() As CDefineItem
            Get
                Return Me.myIndex
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myIndex = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CUser</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property UserName() As CDefineItem
            Get
                Return Me.myUserName
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myUserName = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CUser</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property AuthPassword() As CDefineItem
            Get
                Return Me.myAuthPassword
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myAuthPassword = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CUser</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property CurrentAuthPassword() As CDefineItem
            Get
                Return Me.myCurrentAuthPassword
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myCurrentAuthPassword = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CUser</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property PrivacyPassword() As CDefineItem
            Get
                Return Me.myPrivacyPassword
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myPrivacyPassword = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CUser</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property AccessType() As CDefineItem
            Get
                Return Me.myAccessType
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myAccessType = Value
            End Set
        End Property

#End Region

#Region " function "

        ''' <summary>
        ''' 自己の複製を返す
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CUser

            ' The six items created by Sub New are replaced by the assignments below.
            Dim objInfo As New CUser
            With Me
                ' Every property, CurrentAuthPassword included, is assigned as it is, with no
                ' CDefineItem.Copy call. The assignments follow the same order that Equals
                ' compares in.
                objInfo.Index = Me.Index
                objInfo.UserName = Me.UserName
                objInfo.AuthPassword = Me.AuthPassword
                objInfo.PrivacyPassword = Me.PrivacyPassword
                objInfo.AccessType = Me.AccessType
                objInfo.CurrentAuthPassword = Me.CurrentAuthPassword
            End With
            Return objInfo

        End Function

        ''' <summary>
        ''' インスタンスの内容を元に等価なインスタンスを返す
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns>等価なインスタンス</returns> 
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CUser) As Boolean

            ' The comparisons run Index, UserName, AuthPassword, PrivacyPassword, AccessType,
            ' CurrentAuthPassword, and the first mismatch returns False. For example, two users
            ' differing only in AccessType pass four checks and fail the fifth, so
            ' CurrentAuthPassword is never compared. objInfo must not be Nothing.
            If Not Me.Index.Equals(objInfo.Index) Then
                Return False
            End If

            If Not Me.UserName.Equals(objInfo.UserName) Then
                Return False
            End If

            If Not Me.AuthPassword.Equals(objInfo.AuthPassword) Then
                Return False
            End If

            If Not Me.PrivacyPassword.Equals(objInfo.PrivacyPassword) Then
                Return False
            End If

            If Not Me.AccessType.Equals(objInfo.AccessType) Then
                Return False
            End If

            ' CurrentAuthPassword also takes part in equality, so two users that share the other
            ' five items but differ here are not equal.
            If Not Me.CurrentAuthPassword.Equals(objInfo.CurrentAuthPassword) Then
                Return False
            End If

            ' Reached only when all six items matched.
            Return True

        End Function

#End Region

    End Class

    ''' <summary>
    ''' Pairs an ArraySize item with one CUser. No collection of users is kept, whatever ArraySize
    ''' holds.
    ''' </summary>
    Public Class CUserList

        Public Sub New()

            ' Both members are created here because Copy and Equals reach into ArraySize and User
            ' without a Nothing check.
            myArraySize = New CDefineItem
            myUser = New CUser

        End Sub

        ''' <summary>個体プロパティ格納変数 CUserList</summary>
        ''' <remarks></remarks>
        Private myArraySize As CDefineItem

        ''' <summary>個体プロパティ格納変数 CUserList</summary>
        ''' <remarks></remarks>
        Private myUser As CUser

        ''' <summary>個体プロパティ CUserList</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property ArraySize() As CDefineItem
            Get
                Return Me.myArraySize
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myArraySize = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CUserList</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property User() As CUser
            Get
                Return Me.myUser
            End Get
            Set(ByVal Value As CUser)
                Me.myUser = Value
            End Set
        End Property

        ''' <summary>
        ''' 自己の複製を返す
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CUserList

            ' The CUser created by the constructor is replaced by the copy made below.
            Dim objInfo As New CUserList
            With Me
                objInfo.ArraySize = Me.ArraySize
                ' The user entry is duplicated through CUser.Copy, which gives the new list its
                ' own CUser. ArraySize is assigned as it is.
                objInfo.User = Me.User.Copy
            End With
            Return objInfo

        End Function

        ''' <summary>
        ''' インスタンスの内容を元に等価なインスタンスを返す
        ''' </summary>
        ''' <param name="objInfo">比較対象インスタンス</param>
        ''' <returns>等価なインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CUserList) As Boolean

            ' ArraySize is compared first, and CUser.Equals then runs through its six items only
            ' if ArraySize matches. objInfo must not be Nothing.
            If Not Me.ArraySize.Equals(objInfo.ArraySize) Then
                Return False
            End If

            If Not Me.User.Equals(objInfo.User) Then
                Return False
            End If

            ' Reached only when ArraySize and every user item matched.
            Return True

        End Function

    End Class

End Namespace
