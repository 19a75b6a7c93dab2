' Holds an enable item and a CDomainInfoList for a rejection domain setting, and lets callers copy
' and compare the two together. The list is handled through its own Copy and Equals, and the
' enable item is handled directly.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp

    Public Class CRejectionDomain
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
        ''' ドメイン名
        ''' </summary>
        Private myDomainInfoList As New CDomainInfoList
        Public Property DomainInfoList() As CDomainInfoList
            Get
                Return myDomainInfoList
            End Get
            Set(ByVal value As CDomainInfoList)
                myDomainInfoList = value
            End Set
        End Property
        ''' <summary>
        ''' メンバー変数を１つずつコピー
        ''' </summary>
        Public Function Copy() As CRejectionDomain
            Dim objInfo As New CRejectionDomain
            objInfo.Enable = Me.Enable
            ' The domain list goes through CDomainInfoList.Copy, while Enable is assigned as held.
            objInfo.DomainInfoList = Me.DomainInfoList.Copy
            Return objInfo
        End Function

        ''' <summary>
        ''' メンバー変数を１つずつ比較
        ''' </summary>
        Public Function Equals(ByVal objInfo As CRejectionDomain) As Boolean
            ' Enable is compared before the domain list, so a differing Enable returns False
            ' without calling CDomainInfoList.Equals.
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If
            If Me.DomainInfoList.Equals(objInfo.DomainInfoList) = False Then
                Return False
            End If
            Return True
        End Function

    End Class

End Namespace
