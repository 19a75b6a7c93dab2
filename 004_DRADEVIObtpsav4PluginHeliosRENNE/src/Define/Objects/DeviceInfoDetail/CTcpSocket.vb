''' <summary>
''' CTcpSocket
''' </summary>
''' <remarks></remarks>
Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Holds TCP socket settings entirely as six single items, with no nested groups. Copy
    ''' therefore never calls a method on any property, while the typed Equals needs every property
    ''' on this side to be set.
    ''' </summary>
    Public Class CTcpSocket
        '***********************
        ' Member
        '***********************
        ''' <summary>Enable</summary>
        Private myEnable As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property Enable() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myEnable = Value
            End Set
        End Property

        ''' <summary>PortNo</summary>
        Private myPortNo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' PortNo, SslPortNo and AsciiModePortNo are generic items like the flags. This class
        ''' enforces no range on them and no rule that they differ from one another.
        ''' </summary>
        Public Property PortNo() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPortNo
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPortNo = Value
            End Set
        End Property

        'Ver.35.30 start
        ''' <summary>UserSslTsl</summary>
        Private myUserSslTsl As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' Copy and Equals both refer to this property by its name as it stands, so any change to
        ''' it must be carried into both methods.
        ''' </summary>
        Public Property UserSslTsl() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myUserSslTsl
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myUserSslTsl = Value
            End Set
        End Property
        'Ver.35.30 end

        ''' <summary>SslPortNo</summary>
        Private mySslPortNo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property SslPortNo() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.mySslPortNo
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.mySslPortNo = Value
            End Set
        End Property

        ''' <summary>AsciiMode</summary>
        Private myAsciiMode As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property AsciiMode() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myAsciiMode
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myAsciiMode = Value
            End Set
        End Property

        ''' <summary>AsciiModePortNo</summary>
        Private myAsciiModePortNo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
        Public Property AsciiModePortNo() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myAsciiModePortNo
            End Get
            Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myAsciiModePortNo = Value
            End Set
        End Property

        ''' <summary>Constructor</summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Every property is a single item assigned as it stands. Unlike the classes with nested
        ''' groups, this calls no Copy method and does not fail when some properties are Nothing.
        ''' Whether the copy shares the item instances depends on CDefineItem.
        ''' </summary>
        Public Function Copy() As CTcpSocket
            Dim objCopy As CTcpSocket = New CTcpSocket()
            objCopy.Enable = Me.Enable
            objCopy.PortNo = Me.PortNo
            objCopy.UserSslTsl = Me.UserSslTsl
            objCopy.SslPortNo = Me.SslPortNo
            objCopy.AsciiMode = Me.AsciiMode
            objCopy.AsciiModePortNo = Me.AsciiModePortNo

            ' The result is a separate CTcpSocket, so assigning a new item to one of its
            ' properties leaves the source's property unchanged.
            Return objCopy
        End Function

        ''' <summary>
        ''' Checks the six items in declaration order and returns False at the first mismatch. A
        ''' Nothing objInfo, or a Nothing property on this side, raises a NullReferenceException.
        ''' Only arguments typed as CTcpSocket reach this overload.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTcpSocket) As Boolean
            'Enable
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return False
            End If
            'PortNo
            If Not Me.PortNo.Equals(objInfo.PortNo) Then
                Return False
            End If
            'Ver.35.30 start
            'UserSslTsl
            If Not Me.UserSslTsl.Equals(objInfo.UserSslTsl) Then
                Return False
            End If
            'Ver.35.30 end
            'SslPortNo
            If Not Me.SslPortNo.Equals(objInfo.SslPortNo) Then
                Return False
            End If
            'AsciiMode
            If Not Me.AsciiMode.Equals(objInfo.AsciiMode) Then
                Return False
            End If
            'AsciiModePortNo
            If Not Me.AsciiModePortNo.Equals(objInfo.AsciiModePortNo) Then
                Return False
            End If

            ' Reached only after all six checks pass. Two objects that differ only in
            ' AsciiModePortNo fail at the sixth and last check.
            Return True
        End Function
    End Class
End Namespace
