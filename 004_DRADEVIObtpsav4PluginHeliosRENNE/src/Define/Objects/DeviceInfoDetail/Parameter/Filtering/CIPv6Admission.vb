' Holds an enable rule and an address range list as definition objects. Copy builds a new holder
' that shares the Enable rule and copies the list down to its range container. Equals checks
' Enable first and then the list, stopping at the first mismatch.
Namespace Define.Objects.DeviceInfoDetail.Parameter.Filtering
    Public Class CIPv6Admission
#Region "Member"
        Private myEnable As New Defines.Parameter.CDefineItem
        Private myAddressRangeList As New CAddressRangeList
#End Region

#Region "Property"
        Public Property Enable() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set

            Get
                Return myEnable
            End Get
        End Property
        Public Property AddressRangeList() As CAddressRangeList
            Set(ByVal value As CAddressRangeList)
                myAddressRangeList = value
            End Set

            Get
                Return myAddressRangeList
            End Get
        End Property
#End Region

#Region "Method"
        ''' <summary>
        ''' クラスコピー
        ''' </summary>
        ''' <returns>クラスコピー</returns>
        Public Function Copy() As CIPv6Admission
            Dim objInfo As New CIPv6Admission
            ' The Enable rule is the same instance in both objects, while the list and its range
            ' become new containers.
            objInfo.Enable = Me.Enable
            objInfo.AddressRangeList = Me.AddressRangeList.Copy

            Return objInfo
        End Function

        ''' <summary>
        ''' クラス比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果</returns>
        Public Function Equals(ByVal objInfo As CIPv6Admission) As Boolean
            If Enable.Equals(objInfo.Enable) = False Then Return False
            If AddressRangeList.Equals(objInfo.AddressRangeList) = False Then Return False

            Return True
        End Function
#End Region
    End Class
End Namespace
