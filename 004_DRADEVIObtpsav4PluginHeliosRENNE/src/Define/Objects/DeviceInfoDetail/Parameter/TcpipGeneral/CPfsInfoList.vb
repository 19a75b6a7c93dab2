' Pairs a CDefineItem named ArraySize with a single CPfsInfo element; it holds one element, not a
' collection. Copy keeps the ArraySize item as is but builds a new element through CPfsInfo.Copy.
' Equals checks ArraySize first and then hands the element to CPfsInfo.Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    Public Class CPfsInfoList
        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     配列範囲</summary>
        ''' ----------------------------------------------------------------------------
        Private myArraySize As New CDefineItem

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     PFS情報</summary>
        ''' ----------------------------------------------------------------------------
        Private myPfsInfo As New CPfsInfo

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
        '''     PFS情報</summary>
        ''' ----------------------------------------------------------------------------
        Public Property PfsInfo() As CPfsInfo
            Get
                ' The element field starts as a new CPfsInfo, so a fresh instance always has an
                ' element for Copy and Equals to call into. If the setter is given Nothing, both
                ' methods raise NullReferenceException when they reach the element.
                Return (Me.myPfsInfo)
            End Get
            Set(ByVal value As CPfsInfo)
                Me.myPfsInfo = value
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
        Public Function Copy() As CPfsInfoList
            ' ArraySize is assigned as it is returned, while the element goes through
            ' CPfsInfo.Copy. The result therefore gets whatever new CPfsInfo that method builds,
            ' whose eleven items are in turn assigned without a Copy call.
            Dim objCopy As New CPfsInfoList

            objCopy.ArraySize = Me.ArraySize
            objCopy.PfsInfo = Me.PfsInfo.Copy()

            Return (objCopy)
        End Function

        ''' ----------------------------------------------------------------------------
        ''' <summary>
        '''     PFS情報リストクラス同士の比較</summary>
        ''' <param name="objInfo">PFS情報クラス(プロファイル)</param>
        ''' ----------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CPfsInfoList) As Boolean

            'ArraySize
            If (Not Me.ArraySize.Equals(objInfo.ArraySize)) Then
                ' A differing ArraySize returns here without calling CPfsInfo.Equals. An objInfo
                ' of Nothing throws at this first access.
                Return (False)
            End If

            'PFS情報
            If (Not Me.PfsInfo.Equals(objInfo.PfsInfo)) Then
                Return (False)
            End If

            ' True only when ArraySize matches and CPfsInfo.Equals has passed all eleven of its
            ' checks, twelve comparisons in all.
            Return (True)
        End Function
    End Class
End Namespace
