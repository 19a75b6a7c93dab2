' Holds three CDefineItem values for one server entry, Index, Priority and IpAddress, behind
' read/write properties over fields created with New. Copy assigns the same three items to a fresh
' instance. Equals compares them in that order and stops at the first mismatch. CServerList holds
' one instance and calls both methods through its own Copy and Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' ----------------------------------------------------------------------------
    ''' <summary>
    '''     サーバクラス</summary>
    ''' ----------------------------------------------------------------------------
    Public Class CServer
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     Index</summary>
        ''' ----------------------------------------------------------------------------
        Private myIndex As New CDefineItem

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     Priority</summary>
        ''' ----------------------------------------------------------------------------
        Private myPriority As New CDefineItem

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     IpAddress</summary>
        ''' ----------------------------------------------------------------------------
        Private myIpAddress As New CDefineItem

        Public Property Index() As CDefineItem
            Get
                Return (Me.myIndex)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myIndex = value
            End Set
        End Property

        ''' <summary>
        ''' Priority is stored, copied and compared like the other two items. Nothing in this class
        ''' orders or ranks servers by it.
        ''' </summary>
        Public Property Priority() As CDefineItem
            Get
                Return (Me.myPriority)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myPriority = value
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

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     コンストラクタ</summary>
        ''' ----------------------------------------------------------------------------
        Public Sub New()

        End Sub

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     複製</summary>
        ''' ----------------------------------------------------------------------------
        Public Function Copy() As CServer
            ' The constructor's initialisers fill the three slots first, and the assignments then
            ' replace them. Items are passed as the getters return them, with no Copy call, so
            ' whether copy and original share an item depends on CDefineItem.
            Dim objCopy As New CServer

            objCopy.Index = Me.Index
            objCopy.Priority = Me.Priority
            objCopy.IpAddress = Me.IpAddress

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     サーバクラス同士の比較</summary>
        ''' <param name="objInfo">サーバクラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CServer) As Boolean

            ' Index
            If (Not Me.Index.Equals(objInfo.Index)) Then
                ' A differing Index returns here after one comparison. Objects that differ only in
                ' IpAddress pass two checks before the third returns False. An objInfo of Nothing
                ' raises NullReferenceException here.
                Return (False)
            End If

            ' Priority
            If (Not Me.Priority.Equals(objInfo.Priority)) Then
                Return (False)
            End If

            ' IpAddress
            If (Not Me.IpAddress.Equals(objInfo.IpAddress)) Then
                Return (False)
            End If

            ' Reached only after all three pairs match. Because this is an overload and not an
            ' override of Object.Equals(Object), Object-based comparisons such as collection
            ' lookups do not use it.
            Return (True)
        End Function
    End Class
End Namespace
