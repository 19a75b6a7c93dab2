' Combines the IP filter allow/deny item with a CIPAddressRangeList and gives Copy and Equals over
' both; CCommonMode calls these methods for its IPAddressRangeSettings member.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    ''' <summary>
    ''' 認証連携設定詳細のIPアドレス範囲設定
    ''' </summary>
    Public Class CIPAddressRangeSettings
        ''' <summary>
        ''' IPフィルター許可／拒否設定
        ''' </summary>
        Public Property IPFilterAllow As CDefineItem = New CDefineItem()
        ''' <summary>
        ''' IPアドレス範囲リスト
        ''' </summary>
        Public Property IPAddressRangeList As CIPAddressRangeList = New CIPAddressRangeList()

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CIPAddressRangeSettings
            ' IPFilterAllow is assigned directly; the list goes through CIPAddressRangeList.Copy,
            ' which in turn calls CAddressRange.Copy, so the copy chain reaches down to the
            ' address range.
            Dim obj As CIPAddressRangeSettings = New CIPAddressRangeSettings() With
                                    {
                                        .IPFilterAllow = Me.IPFilterAllow,
                                        .IPAddressRangeList = Me.IPAddressRangeList.Copy
                                    }

            Return obj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">CIPAddressRangeSettings情報</param>
        ''' <returns>True:一致　False:差分有</returns>
        Public Function Equals(ByVal objInfo As CIPAddressRangeSettings) As Boolean
            ' The filter item is compared before the list; objInfo must be set, and a mismatch
            ' here returns False without calling CIPAddressRangeList.Equals.
            If Not Me.IPFilterAllow.Equals(objInfo.IPFilterAllow) Then
                Return False
            End If
            If Not Me.IPAddressRangeList.Equals(objInfo.IPAddressRangeList) Then
                Return False
            End If

            Return True
        End Function
    End Class
End Namespace
