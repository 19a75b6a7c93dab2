' Holds the mail-receive print settings as small objects whose leaf values are
' Defines.Parameter.CDefineItem items. CMailReceivePrint is the root: it owns one
' CPermissionAddressList, which owns one CPermissionAddress, and it also owns one CCompulsionBox.
' CAutoReceiveCheck stands apart from that tree. Each class has a Copy that builds a new instance,
' assigns CDefineItem properties directly and calls Copy on nested settings objects. Each class
' also has a typed Equals that checks properties in declaration order and stops at the first
' mismatch. Calling Copy or Equals on the root therefore reaches every level through the same pair
' of methods.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceive
    ''' <summary>
    ''' 自動受信確認情報
    ''' </summary>
    Public Class CAutoReceiveCheck
        ''' <summary>有効</summary>
        Private myEnable As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Each property starts as a new CDefineItem from its field initializer, so a freshly built
        ''' instance can be copied or compared at once. Setters accept any value without checks, and
        ''' a property set to Nothing makes Equals throw NullReferenceException when it calls Equals
        ''' on that property.
        ''' </summary>
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property
        ''' <summary>ポーリング間隔</summary>
        Private myPollingInterval As New Defines.Parameter.CDefineItem
        Public Property PollingInterval() As Defines.Parameter.CDefineItem
            Get
                Return myPollingInterval
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPollingInterval = value
            End Set
        End Property


        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CAutoReceiveCheck
            ' The new instance's default items are replaced by the source's items, so the copy
            ' holds the same Enable and PollingInterval values. Replacing either property on the
            ' copy afterwards leaves the source unchanged.
            Dim tmpInfo As New CAutoReceiveCheck
            tmpInfo.Enable = Me.Enable
            tmpInfo.PollingInterval = Me.PollingInterval
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CAutoReceiveCheck) As Boolean
            ' As a typed overload, this runs only when the argument is statically a
            ' CAutoReceiveCheck, and objInfo must not be Nothing. With equal Enable items but
            ' different PollingInterval items, this check passes and the next one returns False.
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If
            If Me.PollingInterval.Equals(objInfo.PollingInterval) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' 受信確認委任が発生した場合に強制的に送信される出力ボックスの設定
    ''' </summary>
    Public Class CCompulsionBox
        ''' <summary>ボックス名称</summary>
        Private myBoxDesignationName As New Defines.Parameter.CDefineItem
        Public Property BoxDesignationName() As Defines.Parameter.CDefineItem
            Get
                Return myBoxDesignationName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myBoxDesignationName = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CCompulsionBox
            Dim tmpInfo As New CCompulsionBox
            tmpInfo.BoxDesignationName = Me.BoxDesignationName
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CCompulsionBox) As Boolean
            If Me.BoxDesignationName.Equals(objInfo.BoxDesignationName) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' アドレス設定
    ''' </summary>
    Public Class CPermissionAddressList
        ''' <summary>配列数</summary>
        Private myArraySize As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' ArraySize is stored next to a single CPermissionAddress, and nothing here ties the two
        ''' together, so keeping them consistent is up to the code that fills them in.
        ''' </summary>
        Public Property ArraySize() As Defines.Parameter.CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set
        End Property

        ''' <summary>許可アドレス一覧</summary>
        Private myPermissionAddress As New CPermissionAddress
        Public Property PermissionAddress() As CPermissionAddress
            Get
                Return myPermissionAddress
            End Get
            Set(ByVal value As CPermissionAddress)
                myPermissionAddress = value
            End Set
        End Property


        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CPermissionAddressList
            Dim tmpInfo As New CPermissionAddressList
            tmpInfo.ArraySize = Me.ArraySize
            ' CPermissionAddress.Copy gives the copy its own entry object, so replacing
            ' copy.PermissionAddress.Address later does not alter the source entry.
            tmpInfo.PermissionAddress = Me.PermissionAddress.Copy
            Return tmpInfo
        End Function


        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CPermissionAddressList) As Boolean
            If Me.ArraySize.Equals(objInfo.ArraySize) = False Then
                Return False
            End If
            If Me.PermissionAddress.Equals(objInfo.PermissionAddress) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' 許可アドレス
    ''' </summary>
    Public Class CPermissionAddress
        ''' <summary>インデックス</summary>
        Private myIndex As New Defines.Parameter.CDefineItem
        Public Property Index() As Defines.Parameter.CDefineItem
            Get
                Return myIndex
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
        End Property

        ''' <summary>アドレス</summary>
        Private myAddress As New Defines.Parameter.CDefineItem
        Public Property Address() As Defines.Parameter.CDefineItem
            Get
                Return myAddress
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myAddress = value
            End Set
        End Property

        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CPermissionAddress
            Dim tmpInfo As New CPermissionAddress
            tmpInfo.Index = Me.Index
            tmpInfo.Address = Address
            Return tmpInfo
        End Function


        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CPermissionAddress) As Boolean
            ' Index is compared first, so entries at different indexes are unequal even when their
            ' addresses match.
            If Me.Index.Equals(objInfo.Index) = False Then
                Return False
            End If
            If Me.Address.Equals(objInfo.Address) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

    ''' <summary>
    ''' メール受信印刷情報
    ''' </summary>
    Public Class CMailReceivePrint
        ''' <summary>アドレス設定</summary>
        Private myPermissionAddressList As New CPermissionAddressList

        ''' <summary>受信確認委任が発生した場合に強制的に送信される出力ボックスの設定</summary>
        Private myCompulsionBox As New CCompulsionBox

        Public Property PermissionAddressList As CPermissionAddressList
            Get
                Return myPermissionAddressList
            End Get
            Set(value As CPermissionAddressList)
                myPermissionAddressList = value
            End Set
        End Property

        Public Property CompulsionBox() As CCompulsionBox
            Get
                Return myCompulsionBox
            End Get
            Set(ByVal value As CCompulsionBox)
                myCompulsionBox = value
            End Set
        End Property


        ''' <summary>
        ''' 自身のcopy
        ''' </summary>
        ''' <returns>複製インスタンス</returns>
        Public Function Copy() As CMailReceivePrint
            Dim tmpInfo As New CMailReceivePrint
            ' VB lets code reach private fields on another instance of the same class, so this
            ' matches going through PermissionAddressList. The nested Copy calls give the result
            ' its own list, entry and box objects.
            tmpInfo.myPermissionAddressList = Me.myPermissionAddressList.Copy
            tmpInfo.CompulsionBox = Me.CompulsionBox.Copy
            Return tmpInfo
        End Function

        ''' <summary>
        ''' 内容の一致比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns></returns>
        Public Function Equals(objInfo As CMailReceivePrint) As Boolean
            ' The comparison cascades: first ArraySize, then the entry's Index and Address, then
            ' BoxDesignationName through CompulsionBox. The first difference at any level yields
            ' False.
            If Me.myPermissionAddressList.Equals(objInfo.myPermissionAddressList) = False Then
                Return False
            End If
            If Me.CompulsionBox.Equals(objInfo.CompulsionBox) = False Then
                Return False
            End If
            Return True
        End Function
    End Class

End Namespace
