' Pairs an ArraySize item with a single CAddressRange and provides Copy and Equals over the two;
' CIPAddressRangeSettings reaches this class through its own Copy and Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    ''' <summary>
    ''' 認証連携設定詳細のIPアドレス範囲設定リスト
    ''' </summary>
    Public Class CIPAddressRangeList
        ''' <summary>
        ''' アレイサイズ
        ''' </summary>
        Public Property ArraySize As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' IPアドレス範囲
        ''' </summary>
        Public Property AddressRange As CAddressRange = New CAddressRange()

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CIPAddressRangeList
            ' ArraySize is assigned as it stands, while AddressRange is rebuilt through
            ' CAddressRange.Copy.
            Dim obj As CIPAddressRangeList = New CIPAddressRangeList() With
                                    {
                                        .ArraySize = Me.ArraySize,
                                        .AddressRange = Me.AddressRange.Copy
                                    }

            Return obj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">CIPAddressRangeList情報</param>
        ''' <returns>True:一致　False:差分有</returns>
        Public Function Equals(ByVal objInfo As CIPAddressRangeList) As Boolean
            ' ArraySize is checked first, so a differing size returns False before the address
            ' range is compared at all; objInfo must not be Nothing, since both of its members are
            ' read directly.
            If Not Me.ArraySize.Equals(objInfo.ArraySize) Then
                Return False
            End If
            If Not Me.AddressRange.Equals(objInfo.AddressRange) Then
                Return False
            End If

            Return True
        End Function
    End Class

End Namespace
