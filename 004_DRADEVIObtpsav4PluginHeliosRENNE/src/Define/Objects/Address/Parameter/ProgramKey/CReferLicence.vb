' Holds a program key's external-authentication settings: whether an external authority is used,
' its group number and the accepted authentication level. It offers a copy and a value comparison
' over these three items.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 外部認証に関する情報
    ''' </summary>
    Public Class CReferLicence

        ''' <summary>外部認証局を使用する設定の値を取得・設定します。</summary>
        Public Property UseReferLicence As New CDefineItem
        ''' <summary>外部認証局のグループ番号を取得・設定します。</summary>
        Public Property ReferGroupNo As New CDefineItem
        ''' <summary>外部認証時に許容する認証レベルを取得・設定します。</summary>
        Public Property ReferPossibleLevel As New CDefineItem

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピー情報</returns>
        Public Function Copy() As CReferLicence
            ' Only the property slots are new; the three items themselves are handed over as they
            ' are. Unless CDefineItem is a value type, the copy shares them with this instance.
            Return New CReferLicence With {.UseReferLicence = UseReferLicence, _
                                           .ReferGroupNo = ReferGroupNo, _
                                           .ReferPossibleLevel = ReferPossibleLevel}
        End Function

        ''' <summary>
        ''' 値が等しいか調べる
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>true：等しい    false：等しくない</returns>
        Public Function Equals(objInfo As CReferLicence) As Boolean

            ' Returns False on the first mismatching item. ReferGroupNo and ReferPossibleLevel are
            ' compared regardless of UseReferLicence, so leftover values there make two settings
            ' with the same UseReferLicence unequal. A Nothing argument throws on the first
            ' access.
            If Not Me.UseReferLicence.Equals(objInfo.UseReferLicence) Then
                Return (False)
            End If

            If Not Me.ReferGroupNo.Equals(objInfo.ReferGroupNo) Then
                Return (False)
            End If

            If Not Me.ReferPossibleLevel.Equals(objInfo.ReferPossibleLevel) Then
                Return (False)
            End If

            Return (True)
        End Function

    End Class

End Namespace
