' Holds eleven CDefineItem values for one PFS entry, each behind a read/write property over a
' field created with New. They include Index, Entry, the perfect-forward-secrecy item, addresses,
' the pre-shared key item, capsule mode and key id. The XmlType attribute makes XmlSerializer name
' the type PfsInfo rather than CPfsInfo. Copy fills a fresh instance with the same eleven items,
' and Equals compares them in field order, returning False at the first pair that
' CDefineItem.Equals reports as different. CPfsInfoList holds one instance and reaches both
' methods through its own Copy and Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    '''     PFS情報クラス</summary>
    ''' ----------------------------------------------------------------------------
    <Global.System.Xml.Serialization.XmlType("PfsInfo")> _
    Public Class CPfsInfo

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     Index</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myIndex As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     Entry</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myEntry As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     perfectForwardSecrecy</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myPerfectForwardSecrecy As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     Address</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myAddress As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     PreSharedKey</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myPreSharedKey As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     CapsuleMode</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myCapsuleMode As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     Name</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myName As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     IpsecAddrType</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myIpsecAddrType As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     IpAddress</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myIpAddress As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     IpAddressRange</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myIpAddressRange As New CDefineItem

        ' ''' ----------------------------------------------------------------------------
        ' ''' <summary>
        ' '''     KeyId</summary>
        ' ''' ----------------------------------------------------------------------------
        Private myKeyId As New CDefineItem

        ''' <summary>
        ''' The properties are declared in a different order from the fields: Name is third here,
        ''' while CapsuleMode is last. Copy and Equals both follow the field order, so moving
        ''' properties around changes neither method.
        ''' </summary>
        Public Property Index() As CDefineItem
            Get
                Return (Me.myIndex)
            End Get
            Set(ByVal value As CDefineItem)
                ' Like every setter in this class, this stores the given item as is, with no
                ' validation and no Copy call. The caller's item becomes the one Copy hands on and
                ' Equals compares.
                Me.myIndex = value
            End Set
        End Property

        Public Property Entry() As CDefineItem
            Get
                Return (Me.myEntry)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myEntry = value
            End Set
        End Property

        ''' <summary>
        ''' Name is the third property declared but the seventh item Copy assigns and Equals checks,
        ''' after CapsuleMode.
        ''' </summary>
        Public Property Name() As CDefineItem
            Get
                Return (Me.myName)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myName = value
            End Set
        End Property

        Public Property PerfectForwardSecrecy() As CDefineItem
            Get
                Return (Me.myPerfectForwardSecrecy)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myPerfectForwardSecrecy = value
            End Set
        End Property

        Public Property Address() As CDefineItem
            Get
                Return (Me.myAddress)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myAddress = value
            End Set
        End Property

        Public Property IpsecAddrType() As CDefineItem
            Get
                Return (Me.myIpsecAddrType)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myIpsecAddrType = value
            End Set
        End Property

        Public Property IpAddress() As CDefineItem
            Get
                Return (Me.myIpAddress)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myIpAddress = value
            End Set
        End Property

        Public Property IpAddressRange() As CDefineItem
            Get
                Return (Me.myIpAddressRange)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myIpAddressRange = value
            End Set
        End Property

        Public Property PreSharedKey() As CDefineItem
            Get
                Return (Me.myPreSharedKey)
            End Get
            Set(ByVal value As CDefineItem)
                ' The PreSharedKey item is stored, copied and compared exactly like the other ten.
                ' No step in this class treats it differently.
                Me.myPreSharedKey = value
            End Set
        End Property

        Public Property KeyId() As CDefineItem
            Get
                Return (Me.myKeyId)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myKeyId = value
            End Set
        End Property

        Public Property CapsuleMode() As CDefineItem
            Get
                Return (Me.myCapsuleMode)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myCapsuleMode = value
            End Set
        End Property

        ''' <summary>
        '''     コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     複製</summary>
        ''' ----------------------------------------------------------------------------
        Public Function Copy() As CPfsInfo
            ' The constructor's field initialisers fill all eleven slots first. The assignments
            ' below then replace each with the original's item, and any field left out would keep
            ' the fresh default item in the copy.
            Dim objCopy As New CPfsInfo

            ' Items pass over as the getters return them, with no Copy call. The nested objects in
            ' CPfsInfoList and CTcpipIpsec, by contrast, are copied through their own Copy
            ' methods.
            objCopy.Index = Me.Index
            objCopy.Entry = Me.Entry
            objCopy.PerfectForwardSecrecy = Me.PerfectForwardSecrecy
            objCopy.Address = Me.Address
            objCopy.PreSharedKey = Me.PreSharedKey
            objCopy.CapsuleMode = Me.CapsuleMode
            objCopy.Name = Me.Name
            objCopy.IpsecAddrType = Me.IpsecAddrType
            objCopy.IpAddress = Me.IpAddress
            objCopy.IpAddressRange = Me.IpAddressRange
            objCopy.KeyId = Me.KeyId

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     PFS情報クラス同士の比較</summary>
        ''' <param name="objInfo">PFS情報クラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CPfsInfo) As Boolean

            ' Index
            If (Not Me.Index.Equals(objInfo.Index)) Then
                ' This is the first of eleven checks, and each returns at once on a mismatch. For
                ' two objects that differ only in KeyId, all ten earlier pairs are compared before
                ' the last check returns False. An objInfo of Nothing raises
                ' NullReferenceException at this first access.
                Return (False)
            End If

            ' Entry
            If (Not Me.Entry.Equals(objInfo.Entry)) Then
                Return (False)
            End If

            ' perfectForwardSecrecy
            If (Not Me.PerfectForwardSecrecy.Equals(objInfo.PerfectForwardSecrecy)) Then
                ' This is the third check, so a PerfectForwardSecrecy mismatch returns here and
                ' skips the remaining eight comparisons.
                Return (False)
            End If

            ' Address
            If (Not Me.Address.Equals(objInfo.Address)) Then
                Return (False)
            End If

            ' PreSharedKey
            If (Not Me.PreSharedKey.Equals(objInfo.PreSharedKey)) Then
                Return (False)
            End If

            ' CapsuleMode
            If (Not Me.CapsuleMode.Equals(objInfo.CapsuleMode)) Then
                Return (False)
            End If

            ' Name
            If (Not Me.Name.Equals(objInfo.Name)) Then
                Return (False)
            End If

            ' IpsecAddrType
            If (Not Me.IpsecAddrType.Equals(objInfo.IpsecAddrType)) Then
                Return (False)
            End If

            ' IpAddress
            If (Not Me.IpAddress.Equals(objInfo.IpAddress)) Then
                Return (False)
            End If

            ' IpAddressRange
            If (Not Me.IpAddressRange.Equals(objInfo.IpAddressRange)) Then
                ' This is the tenth check, and only KeyId is left after it.
                Return (False)
            End If

            ' KeyId
            If (Not Me.KeyId.Equals(objInfo.KeyId)) Then
                Return (False)
            End If

            ' Reached only when all eleven pairs match. Because this is an overload and not an
            ' override of Object.Equals(Object), comparisons made through Object do not call it.
            Return (True)
        End Function

    End Class
End Namespace
