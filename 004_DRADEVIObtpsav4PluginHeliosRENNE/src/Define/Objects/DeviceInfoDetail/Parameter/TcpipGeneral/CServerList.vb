' Pairs an ArraySize CDefineItem with a single CServer element. Copy keeps the ArraySize item and
' builds a new element through CServer.Copy. Equals checks ArraySize and then hands the element to
' CServer.Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    Public Class CServerList
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     配列範囲</summary>
        ''' ----------------------------------------------------------------------------
        Private myArraySize As New CDefineItem

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     サーバ情報</summary>
        ''' ----------------------------------------------------------------------------
        Private myServer As New CServer

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     配列範囲</summary>
        ''' ----------------------------------------------------------------------------
        Public Property ArraySize() As CDefineItem
            Get
                Return (Me.myArraySize)
            End Get
            Set(ByVal value As CDefineItem)
                Me.myArraySize = value
            End Set
        End Property

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     サーバ情報</summary>
        ''' ----------------------------------------------------------------------------
        Public Property Server() As CServer
            Get
                ' The element starts as a new CServer. If the setter is given Nothing, Copy and
                ' Equals raise NullReferenceException when they call into it.
                Return (Me.myServer)
            End Get
            Set(ByVal value As CServer)
                Me.myServer = value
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
        Public Function Copy() As CServerList
            ' The result gets its own CServer from CServer.Copy, while ArraySize and the three
            ' CDefineItem values inside that server are assigned as they stand.
            Dim objCopy As New CServerList

            objCopy.ArraySize = Me.ArraySize
            objCopy.Server = Me.Server.Copy()

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     サーバ情報クラス同士の比較</summary>
        ''' <param name="objInfo">サーバ情報クラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CServerList) As Boolean

            'ArraySize
            If (Not Me.ArraySize.Equals(objInfo.ArraySize)) Then
                ' An ArraySize mismatch returns here without consulting CServer.Equals. An objInfo
                ' of Nothing throws at this first access.
                Return (False)
            End If

            'サーバ情報
            If (Not Me.Server.Equals(objInfo.Server)) Then
                Return (False)
            End If

            ' True needs the ArraySize match plus CServer's three checks, four comparisons in all.
            Return (True)
        End Function

    End Class
End Namespace
