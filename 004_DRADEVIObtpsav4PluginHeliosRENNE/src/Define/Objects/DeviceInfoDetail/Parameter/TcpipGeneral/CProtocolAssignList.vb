' Pairs an ArraySize CDefineItem with a single CProtocolAssignInfo element and sits between
' CProtocolAssign and that element. Copy keeps the ArraySize item and builds a fresh element
' through CProtocolAssignInfo.Copy. Equals checks ArraySize and then delegates to
' CProtocolAssignInfo.Equals. Both fields start with New, so a fresh instance can be copied or
' compared at once.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' ----------------------------------------------------------------------------
    ''' <summary>
    '''     プロトコル割り当て情報一覧クラス</summary>
    ''' ----------------------------------------------------------------------------
    Public Class CProtocolAssignList
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     配列範囲</summary>
        ''' ----------------------------------------------------------------------------
        Private myArraySize As New CDefineItem

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     プロトコル割り当て情報</summary>
        ''' ----------------------------------------------------------------------------
        Private myProtocolAssignInfo As New CProtocolAssignInfo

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
        '''     プロトコル割り当て情報</summary>
        ''' ----------------------------------------------------------------------------
        Public Property ProtocolAssignInfo() As CProtocolAssignInfo
            Get
                ' If the setter is given Nothing, the next Copy or Equals fails with
                ' NullReferenceException when it calls a member on the element.
                Return (Me.myProtocolAssignInfo)
            End Get
            Set(ByVal value As CProtocolAssignInfo)
                Me.myProtocolAssignInfo = value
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
        Public Function Copy() As CProtocolAssignList
            ' Only the element is copied through its own Copy, while ArraySize goes over as it is
            ' returned. The result holds a new CProtocolAssignInfo whose nine items were assigned
            ' as they stood.
            Dim objCopy As New CProtocolAssignList

            objCopy.ArraySize = Me.ArraySize
            objCopy.ProtocolAssignInfo = Me.ProtocolAssignInfo.Copy()

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     プロトコル割り当て情報一覧クラス同士の比較</summary>
        ''' <param name="objInfo">プロトコル割り当て情報一覧クラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CProtocolAssignList) As Boolean

            'ArraySize
            If (Not Me.ArraySize.Equals(objInfo.ArraySize)) Then
                ' A differing ArraySize returns here without calling CProtocolAssignInfo.Equals.
                ' An objInfo of Nothing raises NullReferenceException at this first access.
                Return (False)
            End If

            'プロトコル割り当て情報
            If (Not Me.ProtocolAssignInfo.Equals(objInfo.ProtocolAssignInfo)) Then
                Return (False)
            End If

            ' True needs the ArraySize match and all nine element checks to pass, ten comparisons
            ' in all. CProtocolAssign.Equals returns this result unchanged.
            Return (True)
        End Function
    End Class
End Namespace
