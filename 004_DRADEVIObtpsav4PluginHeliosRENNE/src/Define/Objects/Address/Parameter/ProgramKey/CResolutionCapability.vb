' Records one item for each of five resolution pairs from 200/100 up to 600/600, each stating, per
' the property comments, whether that resolution must be set. Copy and Equals treat the five items
' as leaves: the copy reuses the same items without cloning them, and the comparison walks them
' from the lowest pair to the highest and stops at the first difference. A further resolution
' property must be added to both methods, or copies will carry its As New default and comparisons
' will ignore it.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 解像度設定に関する情報
    ''' </summary>
    Public Class CResolutionCapability

        ''' <summary>解像度（ 200/100 ）に設定する必要がある。を取得または設定します。 </summary>
        Public Property Resol200_100 As New CDefineItem
        ''' <summary>解像度（ 200/200 ）に設定する必要がある。を取得または設定します。 </summary>
        Public Property Resol200_200 As New CDefineItem
        ''' <summary>解像度（ 300/300 ）に設定する必要がある。を取得または設定します。 </summary>
        Public Property Resol300_300 As New CDefineItem
        ''' <summary>解像度（ 400/400 ）に設定する必要がある。を取得または設定します。 </summary>
        Public Property Resol400_400 As New CDefineItem
        ''' <summary>解像度（ 600/600 ）に設定する必要がある。を取得または設定します。 </summary>
        Public Property Resol600_600 As New CDefineItem

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピー情報</returns>
        Public Function Copy() As CResolutionCapability
            ' Each property initializer creates a CDefineItem, which the With block then replaces
            ' with this instance's item, so those freshly made items are discarded.
            Return New CResolutionCapability With {.Resol200_100 = Resol200_100, _
                                                   .Resol200_200 = Resol200_200, _
                                                   .Resol300_300 = Resol300_300, _
                                                   .Resol400_400 = Resol400_400, _
                                                   .Resol600_600 = Resol600_600}
        End Function

        ''' <summary>
        ''' 値が等しいか調べる
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>true：等しい    false：等しくない</returns>
        Public Function Equals(objInfo As CResolutionCapability) As Boolean

            ' Order runs from 200/100 upward. For example, two objects that differ only in
            ' Resol600_600 pass four checks and return False at the last one. objInfo must not be
            ' Nothing.
            If Not Me.Resol200_100.Equals(objInfo.Resol200_100) Then
                Return (False)
            End If

            If Not Me.Resol200_200.Equals(objInfo.Resol200_200) Then
                Return (False)
            End If

            If Not Me.Resol300_300.Equals(objInfo.Resol300_300) Then
                Return (False)
            End If

            If Not Me.Resol400_400.Equals(objInfo.Resol400_400) Then
                Return (False)
            End If

            If Not Me.Resol600_600.Equals(objInfo.Resol600_600) Then
                Return (False)
            End If

            ' Reached only when all five items match.
            Return (True)
        End Function

    End Class

End Namespace
