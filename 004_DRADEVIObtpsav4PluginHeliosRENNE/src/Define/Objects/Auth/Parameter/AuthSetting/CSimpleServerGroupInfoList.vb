' Wraps a single CSimpleServerGroupInfo, which the Japanese comments label a group setting item,
' and creates it in the constructor. Copy and Equals pass straight through to that object's own
' Copy and Equals.
Namespace Define.Objects.Auth.Parameter.AuthSetting
    Public Class CSimpleServerGroupInfoList
#Region "Fields"

        'グループ設定項目
        Private mySimpleServerGroupInfo As CSimpleServerGroupInfo

#End Region

#Region "Properties"

        'グループ設定項目
        Public Property SimpleServerGroupInfo() As CSimpleServerGroupInfo
            Get
                Return mySimpleServerGroupInfo
            End Get
            Set(ByVal value As CSimpleServerGroupInfo)
                mySimpleServerGroupInfo = value
            End Set
        End Property

#End Region

#Region "Constructors"
        Public Sub New()
            mySimpleServerGroupInfo = New CSimpleServerGroupInfo

        End Sub

#End Region


#Region "Methods"

        Public Function Copy() As CSimpleServerGroupInfoList

            Dim NewSimpleServerGroup As CSimpleServerGroupInfoList

            NewSimpleServerGroup = New CSimpleServerGroupInfoList()
            ' The new list receives a new CSimpleServerGroupInfo from Copy, not this list's own
            ' object.
            NewSimpleServerGroup.SimpleServerGroupInfo = Me.SimpleServerGroupInfo.Copy()

            Return NewSimpleServerGroup

        End Function

        Public Function Equals(ByVal objInfo As CSimpleServerGroupInfoList) As Boolean

            ' The whole result rests on CSimpleServerGroupInfo.Equals. A Nothing objInfo throws
            ' here.
            If Me.SimpleServerGroupInfo.Equals(objInfo.SimpleServerGroupInfo) = False Then
                Return False
            End If

            Return True
        End Function

#End Region

    End Class
End Namespace
