' Holds the definition rules for a server address and a port number. Copy makes a new CProxy over
' the very same two CDefineItem objects, so nothing below this level is duplicated. Equals
' compares the address rule and then the port rule through CDefineItem.Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.FtpClient
    Public Class CProxy
#Region "Member"
        Private myServerAddress As New Defines.Parameter.CDefineItem
        Private myPortNo As New Defines.Parameter.CDefineItem
#End Region

#Region "Property"
        Public Property ServerAddress() As Defines.Parameter.CDefineItem
            Set(ByVal Value As Defines.Parameter.CDefineItem)
                myServerAddress = Value
            End Set
            Get
                Return myServerAddress
            End Get
        End Property
        Public Property PortNo() As Defines.Parameter.CDefineItem
            Set(ByVal Value As Defines.Parameter.CDefineItem)
                myPortNo = Value
            End Set
            Get
                Return myPortNo
            End Get
        End Property
#End Region

#Region "Method"
        ''' <summary>
        ''' クラスコピー
        ''' </summary>
        ''' <returns>クラスコピー</returns>
        Public Function Copy() As CProxy
            Dim objInfo As New CProxy
            ' Both assignments share the rule objects, so a change made to ServerAddress or PortNo
            ' through the copy is visible in the source.
            objInfo.ServerAddress = Me.ServerAddress
            objInfo.PortNo = Me.PortNo


            Return objInfo
        End Function

        ''' <summary>
        ''' クラス比較
        ''' </summary>
        ''' <param name="objInfo">比較対象</param>
        ''' <returns>比較結果</returns>
        Public Function Equals(ByVal objInfo As CProxy) As Boolean
            If ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
            If PortNo.Equals(objInfo.PortNo) = False Then Return False


            Return True
        End Function
#End Region
    End Class
End Namespace
