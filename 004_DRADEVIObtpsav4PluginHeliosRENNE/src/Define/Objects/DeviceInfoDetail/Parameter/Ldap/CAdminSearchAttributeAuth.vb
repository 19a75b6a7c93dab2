' Holds the three parameter items of an LDAP admin search attribute setting and lets callers
' duplicate or compare them. Each item starts as a new CDefineItem, so a freshly built object can
' be compared right away without assigning anything. Copy builds a new holder that receives this
' object's items. Equals checks the items in declaration order and stops at the first one that
' differs.
Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap

    Public Class CAdminSearchAttributeAuth
        ''' <summary>
        ''' 権限
        ''' </summary>
        Private myPermission As New Defines.Parameter.CDefineItem
        Public Property Permission() As Defines.Parameter.CDefineItem
            Get
                Return myPermission
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPermission = value
            End Set
        End Property
        ''' <summary>
        ''' 使用可／不可
        ''' </summary>
        Private myEnable As New Defines.Parameter.CDefineItem
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property
        ''' <summary>
        ''' 検索属性
        ''' </summary>
        Private mySearchAttribute As New Defines.Parameter.CDefineItem
        Public Property SearchAttribute() As Defines.Parameter.CDefineItem
            Get
                Return mySearchAttribute
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                mySearchAttribute = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CAdminSearchAttributeAuth
            ' Builds a new object whose fields start as fresh items, then overwrites each field
            ' with this object's item as held. No nested Copy is called because every member is a
            ' CDefineItem, unlike the list classes, which copy their element object.
            Dim objInfo As New CAdminSearchAttributeAuth
            objInfo.Permission = Me.Permission
            objInfo.Enable = Me.Enable
            objInfo.SearchAttribute = Me.SearchAttribute
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CAdminSearchAttributeAuth) As Boolean
            ' Compares member by member and returns False at the first mismatch. For example, when
            ' Permission matches but Enable differs, SearchAttribute is never compared. objInfo
            ' must not be Nothing. Each property on both sides must also be non-Nothing, because
            ' each one is dereferenced, and a setter stores whatever it is given.
            If Me.Permission.Equals(objInfo.Permission) = False Then
                Return False
            End If
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If
            If Me.SearchAttribute.Equals(objInfo.SearchAttribute) = False Then
                Return False
            End If
            Return True
        End Function

    End Class

End Namespace
