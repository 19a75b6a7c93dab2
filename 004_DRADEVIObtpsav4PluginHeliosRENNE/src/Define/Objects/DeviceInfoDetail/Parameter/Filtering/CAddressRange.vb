' Defines one filtering address range as index, start and end rules, plus a list holder that pairs
' an array size rule with a single such range. Copy on the list makes a new range object, but both
' classes pass their CDefineItem members by reference, so a copy and its source share the rule
' objects. Equals compares member by member through CDefineItem.Equals and stops at the first
' mismatch.
Namespace Define.Objects.DeviceInfoDetail.Parameter.Filtering
    Public Class CAddressRange
#Region "Member"
        Private myIndex As New Defines.Parameter.CDefineItem
        Private myStartAddress As New Defines.Parameter.CDefineItem
        Private myEndAddress As New Defines.Parameter.CDefineItem
#End Region

#Region "Property"
        Public Property Index() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIndex = value
            End Set

            Get
                Return myIndex
            End Get
        End Property
        Public Property StartAddress() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myStartAddress = value
            End Set

            Get
                Return myStartAddress
            End Get
        End Property
        Public Property EndAddress() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEndAddress = value
            End Set

            Get
                Return myEndAddress
            End Get
        End Property
#End Region

#Region "Method"
        ''' <summary>
        ''' クラスコピー
        ''' </summary>
        ''' <returns>クラスコピー</returns>
        Public Function Copy() As CAddressRange
            ' The result is a new holder over the same three rule objects, so changing a rule
            ' through the copy also changes the source.
            Dim objInfo As New CAddressRange
            objInfo.Index = Me.Index
            objInfo.StartAddress = Me.StartAddress
            objInfo.EndAddress = Me.EndAddress

            Return objInfo
        End Function

        ''' <summary>
        ''' クラス比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果</returns>
        Public Function Equals(ByVal objInfo As CAddressRange) As Boolean
            ' Index is compared first, then the start and end rules. A Nothing argument or member
            ' makes this throw.
            If Index.Equals(objInfo.Index) = False Then Return False
            If StartAddress.Equals(objInfo.StartAddress) = False Then Return False
            If EndAddress.Equals(objInfo.EndAddress) = False Then Return False

            Return True
        End Function
#End Region
    End Class


    ''' <summary>
    ''' Holds a single CAddressRange rather than a collection. ArraySize is its own CDefineItem,
    ''' kept apart from the range.
    ''' </summary>
    Public Class CAddressRangeList
#Region "Member"
        Private myArraySize As New Defines.Parameter.CDefineItem
        Private myAddressRange As New CAddressRange
#End Region

#Region "Property"
        Public Property ArraySize() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set

            Get
                Return myArraySize
            End Get
        End Property
        Public Property AddressRange() As CAddressRange
            Set(ByVal value As CAddressRange)
                myAddressRange = value
            End Set

            Get
                Return myAddressRange
            End Get
        End Property
#End Region

#Region "Method"
        ''' <summary>
        ''' クラスコピー
        ''' </summary>
        ''' <returns>クラスコピー</returns>
        Public Function Copy() As CAddressRangeList
            Dim objInfo As New CAddressRangeList
            ' ArraySize is shared with the source, and only AddressRange gets a new object.
            objInfo.ArraySize = Me.ArraySize
            objInfo.AddressRange = Me.AddressRange.Copy

            Return objInfo
        End Function

        ''' <summary>
        ''' クラス比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果</returns>
        Public Function Equals(ByVal objInfo As CAddressRangeList) As Boolean
            If ArraySize.Equals(objInfo.ArraySize) = False Then Return False
            If AddressRange.Equals(objInfo.AddressRange) = False Then Return False

            Return True
        End Function
#End Region

    End Class

End Namespace
