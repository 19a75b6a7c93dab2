' Shared helpers for the track list of a device's user-authentication settings: they validate
' tracks, count free slots, build list columns, move tracks between collections and prepare pasted
' tracks. AllValidator and ImportDataValidator walk a collection. For each item they first zero
' unused limits with InitLimitValue and then call Validator. Validator runs the shared Validater
' checks, then the password policy through SecurityValidator and PasswordAgreementOk, then
' IsDuplicate, and records failures on the item's EditFlag and on Validater's error item.
' DataCount, GetMaxCount and GetEmptyCount derive capacity from the authentication settings. The
' paste helpers filter clipboard tracks against the target device with IsDuplicate before copying
' them.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
#Disable Warning BC42105 ' 関数はすべてのコード パスで値を返しません。
#Disable Warning BC42105 ' 関数はすべてのコード パスで値を返しません。

Namespace Utility
    ''' <summary>
    ''' Every member except the empty constructor is Shared, so callers use the class name and no
    ''' instance state exists.
    ''' </summary>
    Public Class CTrack


#Region " 定数 "

        ''' <summary>
        ''' Column identifiers passed as the first argument of each CListColumn in
        ''' CreateListColumns; each column keeps its fixed number even when other columns are left
        ''' out for password mode or monochrome devices.
        ''' </summary>
        Public Const SUBITEM_EDIT_MODE As Integer = 0
        Public Const SUBITEM_NAME As Integer = 1
        Public Const SUBITEM_PRINT_ENABLED As Integer = 2
        Public Const SUBITEM_ENABLED_COPY As Integer = 3
        Public Const SUBITEM_ENABLED_SCAN As Integer = 4
        Public Const SUBITEM_ENABLED_FAX As Integer = 5
        Public Const SUBITEM_ENABLED_PRINT As Integer = 6
        Public Const SUBITEM_ENABLED_PRINT_SEND As Integer = 7
        Public Const SUBITEM_TOTAL_LIMIT As Integer = 8
        Public Const SUBITEM_COLOR_LIMIT_MANAGE As Integer = 9
        Public Const SUBITEM_BW_LIMIT_MANAGE As Integer = 10
        Public Const SUBITEM_PASSWORD As Integer = 11
        Public Const SUBITEM_BOX_OWNERNUMBER As Integer = 12
        Public Const SUBITEM_BOX_LIMIT_MANAGE As Integer = 13
        Public Const SUBITEM_ACCOUNT_STOP As Integer = 14
#End Region

#Region " バリデート関連の処理 "

        ''' <summary>
        ''' トラックのバリデート処理
        ''' </summary>
        ''' <param name="objAuthSetting">認証設定情報</param>
        ''' <param name="objSecurity">セキュリティ設定情報</param>
        ''' <param name="objTrackInfo">トラック情報</param>
        ''' <param name="intListIndex">リストインデックス</param>
        ''' <param name="objTrackCollection">バリデート操作対象コレクション</param>
        ''' <param name="strErrorResource">エラーメッセージ格納リソース文字列</param>
        ''' <returns>True:成功、False:失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, ByVal objSecurity As CSecurity, _
                                        ByRef objTrackInfo As CTrackInfo, ByVal intListIndex As Integer, _
                                        ByVal objTrackCollection As CTrackInfoCollection, ByRef strErrorResource As String) As Boolean

            ' Cleared first so that a True return leaves an empty resource key; callers only find
            ' a key after a failure.
            strErrorResource = ""

            '共通のバリデート処理を通す
            If (Not Validater.Execute(objAuthSetting, objTrackInfo.TrackSetting)) Then

                '編集フラグ設定：更新エラー
                objTrackInfo.EditFlag = CEnumDefine.EEditFlag.Update_Error

                ' EditFlag is already Update_Error here; the resource key comes from whatever
                ' status and format pattern Validater left after Execute.
                strErrorResource = CValidateError.ToResource( _
                    Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
                ' Returning here skips the password and duplicate checks, so each call reports
                ' only the first failing check.
                Return False
            End If

            '機器に設定されているパスワードポリシーのチェック
            If (Not SecurityValidator(objTrackInfo, objSecurity)) Then
                '入力エラー(パスワード):パスワードポリシー違反
                Validater.ErrorItem_TRACK_SETTING = TRACK_SETTING.TrackPassword
                ' A password-policy failure is also an update error, but the resource key is fixed
                ' instead of coming from CValidateError.
                objTrackInfo.EditFlag = CEnumDefine.EEditFlag.Update_Error
                strErrorResource = "Error_PasswordAgreement_Variable"
                Return False
            End If

            '重複チェックバリデーション
            If (Not IsDuplicate(objTrackInfo, intListIndex, objTrackCollection, objAuthSetting.TrackMode.TrackType)) Then
                '一致する情報がない場合はTRUE
                'バリデートOK
                Return True
            End If

            '一致する情報がある場合はFalse
            '編集フラグ設定：重複エラー
            objTrackInfo.EditFlag = CEnumDefine.EEditFlag.Duplicate_Error

            ' The same TrackType string decides what IsDuplicate compared: "Password" compares
            ' passwords, and any other value compares track names, so the error item and message
            ' point at the compared field.
            If objAuthSetting.TrackMode.TrackType = "Password" Then
                Validater.ErrorItem_TRACK_SETTING = TRACK_SETTING.TrackPassword
                strErrorResource = "ValidateError_PasswordDuplicated"
            Else
                Validater.ErrorItem_TRACK_SETTING = TRACK_SETTING.TrackName
                strErrorResource = "ValidateError_TrackNameDuplicated"
            End If
            ' Both the name case and the password case end here with EditFlag Duplicate_Error and
            ' a False result.
            Return False

        End Function

        ''' <summary>
        ''' インポート時のコレクション全体のバリデート処理
        ''' </summary>
        ''' <param name="objAuthSetting">認証設定情報</param>
        ''' <param name="objSecurity">セキュリティ設定情報</param>
        ''' <param name="objTrackCollection">バリデート操作対象コレクション</param>
        ''' <param name="IsMonochrome">モノクロ機かどうか</param>
        ''' <remarks></remarks>
        Public Shared Sub ImportDataValidator(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, _
         ByVal objSecurity As CSecurity, ByVal objTrackCollection As CTrackInfoCollection, _
         ByVal IsMonochrome As Boolean)

            ' The resource key filled by Validator is never read here; results reach the caller
            ' only through each item's EditFlag.
            Dim strErrorResource As String = ""

            'インポート時に識別される機器の情報は常に一つ
            Dim intListIndex As Integer = 0

            ' Items are reached by position because the position is also the index that
            ' IsDuplicate must skip.
            Dim objTrackInfo As CTrackInfo
            ' Items whose flag is not Add are not validated, but they stay in the collection and
            ' are still compared against in duplicate checks.
            Dim intListItemIndex As Integer = 0
            ' 個々のアイテムに対するループ
            While intListItemIndex < objTrackCollection.Count

                ' The item is fetched by index on each pass, so this loop works by position over
                ' the collection.
                objTrackInfo = objTrackCollection(intListItemIndex)

                ' 個々のアイテムに対してバリエートを行う
                If objTrackInfo.EditFlag = CEnumDefine.EEditFlag.Add Then

                    If objTrackInfo IsNot Nothing Then
                        ' Limits whose IsLimitOn is False are zeroed, and colour/BW limits are
                        ' switched off on monochrome devices, before the item is validated.
                        InitLimitValue(objTrackInfo.TrackSetting, IsMonochrome)
                    End If

                    ' The Boolean result is ignored; on failure Validator has already set
                    ' Update_Error or Duplicate_Error on the item.
                    Validator(objAuthSetting, objSecurity, objTrackInfo, intListIndex, objTrackCollection, strErrorResource)
                End If

                ' intListIndex rises with intListItemIndex and so always equals the item's
                ' position; for item 2, IsDuplicate compares against every other item but index 2.
                intListIndex += 1

                intListItemIndex += 1
            End While

        End Sub

        ''' <summary>
        ''' すべてのアイテムに対してバリデーションを行う
        ''' </summary>
        ''' <param name="objAuthSetting">認証設定情報</param>
        ''' <param name="objSecurity">セキュリティ設定情報</param>
        ''' <param name="objTrackCollection">バリデート操作対象コレクション</param>
        ''' <param name="objOriginalTrackCollection">初期コレクション</param>
        ''' <remarks></remarks>
        Public Shared Sub AllValidator(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, _
           ByVal objSecurity As CSecurity, _
           ByVal objTrackCollection As CTrackInfoCollection, _
           ByVal objOriginalTrackCollection As CTrackInfoCollection, _
           ByVal IsMonochrome As Boolean)

            ' The result of each Validator call re-derives the item's flag. A pass sets Add when
            ' the index is beyond the original collection, NoChange when Equals matches the
            ' original item at the same index, and Update otherwise. A failure keeps Update_Error
            ' or Duplicate_Error from Validator. Example: with 3 original items and 4 current
            ' ones, a passing item at index 3 becomes Add. This relies on current items keeping
            ' the same positions as the original collection.
            Dim strErrorResource As String = ""

            'すべてのアイテムに対するループ
            For intListItemIndex As Integer = 0 To objTrackCollection.Count - 1

                'バリデーション用にリミットを初期化する
                If objTrackCollection(intListItemIndex) IsNot Nothing Then
                    ' Limits are normalised before the Delete check, so deleted items also get
                    ' unused limits zeroed even though they are not validated.
                    InitLimitValue(objTrackCollection(intListItemIndex).TrackSetting, IsMonochrome)
                End If

                'デリートフラグがセットされている項目(削除項目)はバリデートを行わない
                If objTrackCollection(intListItemIndex).EditFlag <> CEnumDefine.EEditFlag.Delete Then

                    'エラーが出ていなければバリデートを行う
                    If Validator(objAuthSetting, objSecurity, _
                        objTrackCollection(intListItemIndex), _
                        intListItemIndex, objTrackCollection, strErrorResource) Then

                        '初期コレクションにアイテムがあるかどうか調べる
                        If (intListItemIndex > objOriginalTrackCollection.Count - 1) Then
                            '無ければインポート項目
                            objTrackCollection(intListItemIndex).EditFlag = CEnumDefine.EEditFlag.Add
                        Else
                            '初期コレクションと同じデータ(変更されていない)かどうか調べる
                            If objTrackCollection(intListItemIndex).Equals(objOriginalTrackCollection(intListItemIndex)) Then
                                '同じであれば、変更されていない項目
                                objTrackCollection(intListItemIndex).EditFlag = CEnumDefine.EEditFlag.NoChange
                            Else
                                '異なる場合、変更された項目
                                objTrackCollection(intListItemIndex).EditFlag = CEnumDefine.EEditFlag.Update
                            End If
                        End If
                    End If
                End If

            Next

        End Sub

        ''' <summary>
        ''' 重複チェックバリデーション
        ''' </summary>
        ''' <param name="objTrackInfo">対象トラック情報</param>
        ''' <param name="intListIndex">リストインデックス</param>
        ''' <param name="objTrackDataCollection">対象トラックコレクション</param>
        ''' <param name="strTrackType">認証方式</param>
        ''' <returns>True:重複 False:重複なし</returns>
        ''' <remarks></remarks>
        Public Shared Function IsDuplicate( _
       ByVal objTrackInfo As CTrackInfo, _
       ByVal intListIndex As Integer, _
       ByVal objTrackDataCollection As CTrackInfoCollection, _
       ByVal strTrackType As String) As Boolean

            '制約の確認
            '手順
            '　対象以外のコレクションから対象のフィールドの値を取得し、それを比較する。
            '　一致するデータが存在する場合はTrueとする。
            Dim blnDuplicate As Boolean = False
            ' intListIndex names the item's own position so it is not compared with itself;
            ' GetPasteEnableData passes -1, which skips no entry.
            For intCount As Integer = 0 To objTrackDataCollection.Count - 1
                ' Only the entry at intListIndex is skipped; an equal object at another index is
                ' compared.
                If intCount <> intListIndex Then
                    ' Deleted entries take no part, so a name or password from a deleted row can
                    ' be used again.
                    If Not objTrackDataCollection(intCount).IsDeleted Then
                        ' Any TrackType other than "Password" falls through to the track-name
                        ' comparison.
                        If strTrackType = "Password" Then
                            'パスワードトラック名
                            If objTrackDataCollection(intCount).TrackSetting.TrackPassword <> "" Then
                                ' Only non-empty stored passwords are compared, so an empty
                                ' candidate password is never reported as a duplicate; a match
                                ' ends the loop at once.
                                If objTrackDataCollection(intCount).TrackSetting.TrackPassword = objTrackInfo.TrackSetting.TrackPassword Then
                                    blnDuplicate = True
                                    Exit For ' 一致データが存在する場合にループを抜ける
                                End If
                            End If
                        Else
                            'ユーザー名トラック名
                            If objTrackDataCollection(intCount).TrackSetting.TrackName <> "" Then
                                ' As with passwords, blank stored names are skipped, so a track
                                ' with an empty name never collides here.
                                If objTrackDataCollection(intCount).TrackSetting.TrackName = objTrackInfo.TrackSetting.TrackName Then
                                    blnDuplicate = True
                                    Exit For ' 一致データが存在する場合にループを抜ける
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            '関数値（一致データが存在した場合 True:重複）
            Return blnDuplicate
        End Function

        ''' <summary>
        ''' データ数のカウント
        ''' </summary>
        ''' <param name="objAuthentication">認証情報</param>
        ''' <param name="intMaxCount">最大件数</param>
        ''' <param name="intEntryCount">登録件数</param>
        ''' <param name="intEmptyCount">未登録件数</param>
        ''' <param name="intErrorCount">エラー項目件数</param>
        ''' <remarks></remarks>
        Public Shared Sub DataCount(ByVal objAuthentication As CAuthentication, _
            ByRef intMaxCount As Integer, ByRef intEntryCount As Integer, _
            ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)

            '最大登録件数の取得
            intMaxCount = GetMaxCount(objAuthentication)

            '登録件数カウントの初期化
            intEntryCount = 0

            '未登録件数カウントの初期化
            intEmptyCount = 0

            'エラー項目件数カウントの初期化
            intErrorCount = 0

            'トラック情報のカウント処理
            For Each objTrackInfo As CTrackInfo In objAuthentication.TrackCollection

                '登録件数のカウント
                If (objTrackInfo.IsEntry) Then
                    ' Entries and errors are counted independently, so an item for which both
                    ' IsEntry and IsError are true is counted in both totals.
                    intEntryCount += 1
                End If

                'エラー件数のカウント
                If objTrackInfo.IsError Then
                    ' The empty count is max minus entries minus errors, with no lower bound.
                    ' Example: max 100, 40 entries and 5 errors give 55. More counted items than
                    ' the maximum give a negative value.
                    intErrorCount += 1
                End If

            Next

            '「Max値」－「Entry数」－「Error数」＝未登録数
            intEmptyCount = intMaxCount - (intEntryCount + intErrorCount)

        End Sub

        ''' <summary>
        ''' 最大件数を取得する
        ''' </summary>
        ''' <param name="objAuthentication">認証アイテム</param>
        ''' <returns>最大件数</returns>
        ''' <remarks></remarks>
        Public Shared Function GetMaxCount(ByVal objAuthentication As CAuthentication) As Integer

            '最大件数取得
            Dim intMaxCount As Integer = 0

            '初期設定
            '認証無しかつトラックモード無し
            If objAuthentication.AuthSetting.AuthMode.AuthType = "None" _
                AndAlso objAuthentication.AuthSetting.TrackMode.TrackType = "None" Then
                'ローカル認証を含まない場合、何も登録できない
                intMaxCount = 0

            ElseIf objAuthentication.AuthSetting.AuthMode.AuthType = "None" Then
                '認証が無いとき
                '本体の限界件数とする
                intMaxCount = Convert.ToInt32(objAuthentication.AuthCapability.MaxEntry)
            ElseIf objAuthentication.AuthSetting.TrackMode.TrackType = "None" Then
                'ローカル認証じゃない場合、無意味
                intMaxCount = 0
            Else
                'ローカル認証否のトラック時
                '本体の限界件数-ローカル認証ユーザの件数
                Dim intLocalAuthCount As Integer = _
                       Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)

                ' With both AuthType and TrackType "None" the maximum is 0. With AuthType "None"
                ' only, it is MaxEntry. With TrackType "None" only, it is 0. Otherwise it is
                ' MaxEntry minus AssignedAuthUser. The DeviceAndExtServer adjustment below then
                ' applies after any branch. Example: MaxEntry 1000 and AssignedAuthUser 200 give
                ' 800, and with DeviceAndExtServer and ExtServerAllocation 100 the result is 700.
                intMaxCount = Convert.ToInt32(objAuthentication.AuthCapability.MaxEntry) - intLocalAuthCount

            End If

            '【DeviceAndExtServer】
            If objAuthentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") Then
                'DeviceAndExtServerならばExtServerの個数分を除外する
                intMaxCount = intMaxCount - Convert.ToInt32(objAuthentication.AuthSetting.AuthMode.ExtServerAllocation)
            End If

            '関数値（最大件数）
            Return intMaxCount

        End Function

#End Region

#Region " 編集済みエラーの判定 "

        ''' <summary>
        ''' 編集済みであるかを返す
        ''' </summary>
        ''' <param name="objTrackCollection">トラックコレクション</param>
        ''' <returns>編集済みの場合True</returns>
        ''' <remarks></remarks>
        Public Shared Function IsEdited(ByVal objTrackCollection As CTrackInfoCollection) As Boolean
            ' Delegates entirely to the collection's own IsEdited.
            Return objTrackCollection.IsEdited()
        End Function

        ''' <summary>
        ''' エラー存在有無の判定
        ''' </summary>
        ''' <returns>True エラー有り False エラー無し</returns>
        ''' <remarks></remarks>
        Public Shared Function IsError(ByVal objTrackCollection As CTrackInfoCollection) As Boolean
            ' Delegates entirely to the collection's IsError property.
            Return objTrackCollection.IsError
        End Function

#End Region

        ''' <summary>
        ''' エラー解除処理（認証情報用）
        ''' </summary>
        ''' <param name="objFromData">エラーを解除したい元のアイテム</param>
        ''' <param name="objToData">エラーを解除した後の先アイテム</param>
        ''' <param name="blnDoEnableInit">設定可否関連初期化</param>
        ''' <returns>処理数</returns>
        ''' <remarks></remarks>
        Public Shared Function AuthTrack(ByVal objFromData As PSA.v2.DataObject.Device.UserAuth.CTrackInfoCollection, _
         ByVal objToData As CTrackInfoCollection, _
          ByVal blnDoEnableInit As Boolean) As Integer

            '処理数
            Dim intProcessCount As Integer = 0

            ' Converts each item of an older-format collection into a new V719 track; the source
            ' collection itself is not changed.
            For Index As Integer = 0 To objFromData.Count - 1

                ' A fresh CTrackInfo per source item, so the target never shares objects with the
                ' source. Its counter is left as constructed; only settings are converted.
                Dim objTrack As New CTrackInfo()

                '追加
                objTrack.EditFlag = CEnumDefine.EEditFlag.Add

                '設定値コピー
                PSA.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CTrack.ConvertTrackSetting(objFromData(Index).TrackSetting, objTrack.TrackSetting)

                ' When requested, BW and colour printing and colour sending are permitted after
                ' conversion, whatever the source allowed.
                If (blnDoEnableInit) Then
                    '設定可否初期化
                    objTrack.TrackSetting.BwPrint.IsPrint = True
                    ' Set together with the BW permission so that both print types and colour
                    ' sending start out allowed.
                    objTrack.TrackSetting.ColorPrint.IsPrint = True
                    ' Colour sending completes the three permissions that are reset in this
                    ' branch.
                    objTrack.TrackSetting.ColorSend.IsSend = True
                End If

                '対象トラックへ追加
                objToData.Add(objTrack)

                ' The count always ends at objFromData.Count because every source item is added.
                intProcessCount += 1
            Next

            ' Returns how many tracks were appended to objToData.
            Return intProcessCount

        End Function

        ''' <summary>
        ''' エラー解除処理（認証情報用）
        ''' </summary>
        ''' <param name="objFromData">エラーを解除したい元のアイテム</param>
        ''' <param name="objToData">エラーを解除した後の先アイテム</param>
        ''' <param name="blnDoEnableInit">設定可否関連初期化</param>
        ''' <returns>処理数</returns>
        ''' <remarks></remarks>
        Public Shared Function AuthTrack(ByVal objFromData As CTrackInfoCollection, _
         ByVal objToData As CTrackInfoCollection, _
          ByVal blnDoEnableInit As Boolean) As Integer

            '処理数
            Dim intProcessCount As Integer = 0

            ' Unlike the older-format overload, the source items themselves are re-flagged as Add
            ' and added to objToData, so both collections hold the same objects.
            For Index As Integer = 0 To objFromData.Count - 1

                '追加
                objFromData(Index).EditFlag = CEnumDefine.EEditFlag.Add

                ' When true, permissions are opened and custom patterns are turned off while
                ' counters are kept. When false, settings are kept and every counter in the five
                ' counter lists is set to "0".
                If (blnDoEnableInit) Then

                    '設定可否初期化
                    objFromData(Index).TrackSetting.BwPrint.IsPrint = True
                    ' Colour print permission is reset alongside BW print so that both print types
                    ' start out allowed.
                    objFromData(Index).TrackSetting.ColorPrint.IsPrint = True
                    ' Colour sending is the third permission reset in this branch.
                    objFromData(Index).TrackSetting.ColorSend.IsSend = True

                    '利用可能な機能
                    objFromData(Index).TrackSetting.FunctionLimit.EnablePrint2 = "All"
                    ' Every function-limit field is set to the string "All".
                    objFromData(Index).TrackSetting.FunctionLimit.EnablePrintSend2 = "All"
                    objFromData(Index).TrackSetting.FunctionLimit.EnableScan2 = "All"
                    objFromData(Index).TrackSetting.FunctionLimit.EnableCopy2 = "All"
                    ' Fax send is the last of the five function limits set to "All" in this
                    ' branch.
                    objFromData(Index).TrackSetting.FunctionLimit.EnableFaxSend2 = "All"

                    '指定枚数使用
                    objFromData(Index).TrackSetting.CopyCustomPattern.IsEnable = False
                    ' Custom patterns for both copy and scan are disabled together.
                    objFromData(Index).TrackSetting.ScanCustomPattern.IsEnable = False

                Else
                    'カウンタ初期化（仕様修正）
                    '全てのコピー用紙サイズを初期化する
                    For Each objCopyCounter As Parameter.CTypeCounter In objFromData(Index).TrackCounter.CopyCounterList
                        ' Counts are strings, so they are reset with the text "0", not a number.
                        objCopyCounter.Count = "0"
                    Next

                    '全てのプリント用紙サイズを初期化する
                    For Each objPrintCounter As Parameter.CTypeCounter In objFromData(Index).TrackCounter.PrintCounterList
                        ' Print counters are cleared in the same way, one per entry in the list.
                        objPrintCounter.Count = "0"
                    Next

                    '全てのスキャン用紙サイズを初期化する
                    For Each objScanCounter As Parameter.CTypeCounter In objFromData(Index).TrackCounter.ScanFaxCounterList
                        ' The scan and fax counters share a single list and are cleared together.
                        objScanCounter.Count = "0"
                    Next

                    '全てのトータル枚数（サイズ関係なし）を初期化する
                    For Each objTotalCounter As Parameter.CTypeCounter In objFromData(Index).TrackCounter.TotalCounterList
                        ' The totals that do not depend on paper size are cleared here.
                        objTotalCounter.Count = "0"
                    Next

                    '全てのトータル枚数（サイズと部数掛け算）を初期化する
                    For Each objTotalSizeCounter As Parameter.CTypeCounter In objFromData(Index).TrackCounter.TotalSizeCounterList
                        ' The size-weighted totals are cleared last.
                        objTotalSizeCounter.Count = "0"
                    Next

                End If

                '対象トラックへ追加
                objToData.Add(objFromData(Index))

                ' The count always reaches objFromData.Count, one for each moved item.
                intProcessCount += 1
            Next

            ' Returns how many tracks were appended to objToData.
            Return intProcessCount
        End Function


        ''' <summary>
        ''' 残件数を返す
        ''' </summary>
        ''' <param name="objAuthentication">認証情報</param>
        ''' <returns>未登録件数</returns>
        ''' <remarks></remarks>
        Public Shared Function GetEmptyCount(ByVal objAuthentication As CAuthentication) As Integer

            '各カウントの初期化
            Dim intMaxCount As Integer = 0
            ' These variables only receive DataCount's ByRef outputs; only the empty count is
            ' returned, so it can be negative as in DataCount.
            Dim intEntryCount As Integer = 0
            Dim intEmptyCount As Integer = 0
            Dim intErrorCount As Integer = 0
            '各カウントの取得(未登録件数のみ)
            DataCount(objAuthentication, intMaxCount, intEntryCount, intEmptyCount, intErrorCount)

            '関数値（未登録件数）
            Return intEmptyCount
        End Function


#Region " ListView制御情報生成 "

        ''' <summary>
        ''' ListView制御情報生成
        ''' </summary>
        ''' <returns>リストビュー制御情報コレクション</returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns(ByVal isTrackTypePassword As Boolean, ByVal IsMonochrom As Boolean) _
         As MainControl.CListView.CListColumnCollection

            ' Columns are added in display order: status, then password (password mode only), then
            ' name, then the function-limit group. Five per-function columns, total limit, and
            ' colour and BW limits (colour devices only) follow. Box number, box limit and account
            ' stop come last. That gives 15 columns at most and 12 for a monochrome device in name
            ' mode.
            Dim objIusColumns As New MainControl.CListView.CListColumnCollection

            ' The status column is the only one with width 65; the other fixed-width columns use
            ' 90.
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))

            ' In password mode the password column comes before the name column, and the name
            ' column uses the TrackInfo header instead of TrackName.
            If (isTrackTypePassword = True) Then
                ' The password column uses identifier SUBITEM_PASSWORD (11) even though it is
                ' shown second.
                objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_PASSWORD, CResource.GetResource("ListColumn_TrackPassword", "", ""), 90, HorizontalAlignment.Left, True))
                ' The name column keeps identifier SUBITEM_NAME in both modes; only its header
                ' resource differs.
                objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_NAME, CResource.GetResource("ListColumn_TrackInfo", "", ""), 90, HorizontalAlignment.Left, True))
            Else
                ' In name mode there is no password column, so name directly follows status.
                objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_NAME, CResource.GetResource("ListColumn_TrackName", "", ""), 90, HorizontalAlignment.Left, True))
            End If

            ' This column's width is -2, unlike the fixed widths of the others.
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_PRINT_ENABLED, CResource.GetResource("ListColumn_FunctionLimit", "", ""), -2, HorizontalAlignment.Left, True))

            ' The five per-function columns are centred and pass False as the last argument,
            ' unlike the text columns around them.
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_ENABLED_COPY, CResource.GetResource("EnableCopy", "", ""), 90, HorizontalAlignment.Center, False))
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_ENABLED_SCAN, CResource.GetResource("EnableScan", "", ""), 90, HorizontalAlignment.Center, False))
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_ENABLED_FAX, CResource.GetResource("EnableFaxSend", "", ""), 90, HorizontalAlignment.Center, False))
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_ENABLED_PRINT, CResource.GetResource("EnablePrint", "", ""), 90, HorizontalAlignment.Center, False))
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_ENABLED_PRINT_SEND, CResource.GetResource("EnablePrintSend", "", ""), 90, HorizontalAlignment.Center, False))

            ' The numeric limit columns are right-aligned.
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_TOTAL_LIMIT, CResource.GetResource("ListColumn_TotalLimit", "", ""), 90, HorizontalAlignment.Right, True))
            ' On a monochrome device the colour and BW limit columns are left out, matching
            ' InitLimitValue, which switches both limits off there.
            If Not IsMonochrom Then
                objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_COLOR_LIMIT_MANAGE, CResource.GetResource("ListColumn_ColorLimit", "", ""), 90, HorizontalAlignment.Right, True))
                objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_BW_LIMIT_MANAGE, CResource.GetResource("ListColumn_BwLimit", "", ""), 90, HorizontalAlignment.Right, True))
            End If

            ' Box owner number and box limit are left-aligned, like the text columns.
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_BOX_OWNERNUMBER, CResource.GetResource("ListColumn_BoxNumber", "", ""), 90, HorizontalAlignment.Left, True))
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_BOX_LIMIT_MANAGE, CResource.GetResource("ListColumn_BoxLimit", "", ""), 90, HorizontalAlignment.Left, True))
            ' Account stop is centred and passes False as the last argument, like the per-function
            ' columns.
            objIusColumns.Add(New MainControl.CListView.CListColumn(CTrack.SUBITEM_ACCOUNT_STOP, CResource.GetResource("AccountStop", "", ""), 90, HorizontalAlignment.Center, False))

            ' Returns a new collection on each call; nothing is cached between calls.
            Return objIusColumns
        End Function

#End Region

        ''' <summary>
        ''' Rebuilds a ListView's columns from a collection such as the one CreateListColumns
        ''' returns.
        ''' </summary>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, _
            ByVal lstView As ListView)

            ' ListView.Clear removes all items as well as all columns, so rows must be filled
            ' again after this call.
            lstView.Clear()
            ' The header collection is captured once and then handed to each column.
            Dim objColumns As ListView.ColumnHeaderCollection = lstView.Columns

            ' Each CListColumn adds itself, so on-screen order is the collection order.
            For Each objListColumn As MainControl.CListView.CListColumn In objListColumnCollection
                ' AddColumn receives the ListView's own header collection, so the header is added
                ' directly to the control.
                objListColumn.AddColumn(objColumns)
            Next

        End Sub

#Region " セキュリティ関連の操作 "

        ''' <summary>
        ''' トラック設定情報のセキュリティ関連のバリデートを行う
        ''' </summary>
        ''' <param name="objTrackInfo"></param>
        ''' <param name="objSecurity"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function SecurityValidator(ByVal objTrackInfo As CTrackInfo, ByVal objSecurity As CSecurity) As Boolean

            ' The password policy applies only at high security level or when password agreement
            ' is on; otherwise any password, including an empty one, passes.
            If (objSecurity.IsSerurityLevelHigh OrElse objSecurity.IsPasswordAgreement) Then
                ' The device's minimum length arrives as a string and is parsed in
                ' PasswordAgreementOk.
                Return PasswordAgreementOk(objTrackInfo.TrackSetting.TrackPassword, objSecurity.MinPasswordLength)
            End If

            ' エラー無し
            Return True

        End Function

        ''' <summary>
        ''' パスワードポリシーのチェックを行う
        ''' </summary>
        ''' <param name="_Password">パスワード文字列</param>
        ''' <param name="sMinPasswordLength">最低文字数</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function PasswordAgreementOk(ByVal _Password As String _
                , ByVal sMinPasswordLength As String) As Boolean

            '＜仕様＞
            'これらの条件を満たさない場合にMFP/複合機からエラーが返却されるため
            'ＰＳＡでは画面上でのチェックのみとし返却処理はしない

            '機器に設定されているパスワードスライドバーに設定した値の最低文字数が入力されていない場合、
            'または、同じ文字のみで構成されている場合にバリデートエラー

            Dim intMinPasswordLength As Integer
            ' If the text doesn't parse, TryParse leaves 0, so only the empty and single-character
            ' checks remain.
            Integer.TryParse(sMinPasswordLength, intMinPasswordLength)     '機器に設定されているパスワードスライドバーに設定した値

            ' Null or empty always fails once the policy applies, even with a minimum length of 0.
            If String.IsNullOrEmpty(_Password) Then
                Return False
            End If

            ' Example: with a minimum of "5", "abcd" (length 4) fails and "abcde" passes the
            ' length check.
            If (_Password.Length < intMinPasswordLength) Then
                Return False
            End If

            ' The first character is used to build a string of that one character repeated to the
            ' same length.
            Dim cLowerChar As Char = _Password.Chars(0)

            ' A password of only one repeated character fails: "aaaa" equals New String("a"c, 4).
            ' The comparison is ordinal and case-sensitive, so "aaab" and "aA" pass.
            If (_Password.Equals(New String(cLowerChar, _Password.Length))) Then
                Return False
            End If

            ' Reached only when the password is non-empty, long enough and has at least two
            ' different characters.
            Return True

        End Function

#End Region

        ''' <summary>
        ''' アイテムの貼り付け可能可否の判定
        ''' </summary>
        ''' <param name="objClipDeviceManagementInfo">クリップボード状態の認証の機器管理情報</param>
        ''' <param name="objClipTrackCollection">クリップボード状態のトラック情報</param>
        ''' <param name="objMyDeviceInfo">対象デバイス</param>
        ''' <param name="objMyDeviceManagementInfo">対象の機器管理情報</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetPasteEnableData( _
            ByVal objClipDeviceManagementInfo As PSA.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
            ByVal objClipTrackCollection As CTrackInfoCollection, _
            ByVal objMyDeviceInfo As CDevice, _
            ByVal objMyDeviceManagementInfo As PSA.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo) As CTrackInfoCollection


            '■対象データをクリップボードから取得する
            ' 取得用リスト生成
            Dim objPasteCollection As New CTrackInfoCollection

            '■選択されたアイテム群より1つずつトラックを取ってきて
            'IDの重複を確認し、重複していない場合はクリップボードへセットする
            For Each objClipboardTrackInfo As CTrackInfo In objClipTrackCollection

                '貼り付け可能情報の場合
                'リスト対象外
                If IsDuplicate(objClipboardTrackInfo, -1, _
                    objMyDeviceInfo.DeviceData.Authentication.TrackCollection, objMyDeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.TrackType) = False Then

                    ' Each clipboard track is checked with index -1 against the target device's
                    ' whole current track collection, using that device's TrackType. A duplicate
                    ' is dropped without notice. Clipboard items are not compared with each other,
                    ' so two equal clipboard tracks can both be returned.
                    Dim objTrackInfo As CTrackInfo
                    ' A new CTrackInfo is built, so the clipboard object is not added to the
                    ' result.
                    objTrackInfo = PasteItem(objClipboardTrackInfo)
                    ' Limits are normalised for the target device, so on a monochrome target the
                    ' colour and BW limits are switched off.
                    InitLimitValue(objTrackInfo.TrackSetting, objMyDeviceInfo.IsMonoMachine)
                    If Not objTrackInfo Is Nothing Then
                        objPasteCollection.Add(objTrackInfo)
                    End If
                End If
            Next

            ' May be empty when every clipboard track duplicates one on the device.
            Return objPasteCollection

        End Function

        ''' <summary>
        ''' アイテムの貼り付け可能可否の判定
        ''' </summary>
        ''' <param name="objClipDeviceManagementInfo">クリップボード状態の認証の機器管理情報</param>
        ''' <param name="objClipTrackCollection">クリップボード状態のトラック情報</param>
        ''' <param name="objMyDeviceInfo">対象デバイス</param>
        ''' <param name="objMyDeviceManagementInfo">対象の機器管理情報</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetPasteEnableDataVLAN( _
            ByVal objClipDeviceManagementInfo As PSA.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
            ByVal objClipTrackCollection As CTrackInfoCollection, _
            ByVal objMyDeviceInfo As CDevice, _
            ByVal objMyDeviceManagementInfo As PSA.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo) As CTrackInfoCollection


            '■対象データをクリップボードから取得する
            ' 取得用リスト生成
            Dim objPasteCollection As New CTrackInfoCollection

            '■選択されたアイテム群より1つずつトラックを取ってきて
            'IDの重複を確認し、重複していない場合はクリップボードへセットする
            For Each objClipboardTrackInfo As CTrackInfo In objClipTrackCollection

                '貼り付け可能情報の場合
                'リスト対象外
                If IsDuplicate(objClipboardTrackInfo, -1, _
                    objMyDeviceInfo.DeviceDataVLAN.Authentication.TrackCollection, objMyDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.TrackMode.TrackType) = False Then

                    ' Same filtering as GetPasteEnableData, but against the collection and
                    ' TrackType in the device's VLAN data.
                    Dim objTrackInfo As CTrackInfo
                    ' A new CTrackInfo is built, so the clipboard object is not added to the
                    ' result.
                    objTrackInfo = PasteItem(objClipboardTrackInfo)
                    ' Limits are normalised for the target device's monochrome flag before the
                    ' track is added.
                    InitLimitValue(objTrackInfo.TrackSetting, objMyDeviceInfo.IsMonoMachine)
                    If Not objTrackInfo Is Nothing Then
                        objPasteCollection.Add(objTrackInfo)
                    End If
                End If
            Next

            ' May be empty when every clipboard track duplicates one in the VLAN data.
            Return objPasteCollection

        End Function

        ''' <summary>
        ''' クリップボードから Item へコピーする
        ''' </summary>
        ''' <param name="objClipTrackInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function PasteItem(ByVal objClipTrackInfo As CTrackInfo) As CTrackInfo

            ' Builds a new CTrackInfo from a clipboard track, taking only part of its counter
            ' data.
            Dim objTrackInfo As CTrackInfo

            ' The new item starts from the default constructor, so counter lists stay as
            ' constructed.
            objTrackInfo = New CTrackInfo()
            ' Settings come through TrackSetting.Copy rather than by sharing the clipboard item's
            ' settings object.
            objTrackInfo.TrackSetting = objClipTrackInfo.TrackSetting.Copy()
            ' Only TrackID and TrackType are taken from the counter; counts are not carried over.
            objTrackInfo.TrackCounter.TrackID = objClipTrackInfo.TrackCounter.TrackID
            objTrackInfo.TrackCounter.TrackType = objClipTrackInfo.TrackCounter.TrackType
            ' EditFlag and ExecuteCounterClear are carried over unchanged from the clipboard item.
            objTrackInfo.EditFlag = objClipTrackInfo.EditFlag
            objTrackInfo.ExecuteCounterClear = objClipTrackInfo.ExecuteCounterClear

            ' Always returns a newly created item.
            Return objTrackInfo
        End Function

        ''' <summary>
        ''' リミットの制約に使用されるリミットのみを初期化する
        ''' </summary>
        ''' <param name="objTrackSetting"></param>
        ''' <remarks></remarks>
        Private Shared Sub InitLimitValue( _
                ByRef objTrackSetting As Parameter.CTrackSetting, _
                ByVal IsMonochrome As Boolean)

            '(但し、許可制御していないリミットは＝デフォルト＝0)

            'トータル
            If objTrackSetting.TotalPrint.IsLimitOn = False Then
                ' A limit that is not switched on is stored as "0", so later checks compare
                ' against zero and not a stale value.
                objTrackSetting.TotalPrint.Limit = "0"
            End If

            'カラー
            If objTrackSetting.ColorPrint.IsLimitOn = False Then
                ' Colour limit follows the same rule when switched off.
                objTrackSetting.ColorPrint.Limit = "0"
            Else
                ' 単色機の場合は、有効なリミットのみ
                If IsMonochrome = True Then
                    ' On a monochrome device an active colour limit is switched off and zeroed. On
                    ' a colour device an active limit keeps its value.
                    objTrackSetting.ColorPrint.IsLimitOn = False
                    ' Zeroed together with the flag so no value stays behind the off switch.
                    objTrackSetting.ColorPrint.Limit = "0"
                End If
            End If

            'ブラック
            If objTrackSetting.BwPrint.IsLimitOn = False Then
                ' BW limit follows the same rule when switched off.
                objTrackSetting.BwPrint.Limit = "0"
            Else
                ' 単色機の場合は、有効なリミットのみ
                If IsMonochrome = True Then
                    ' On a monochrome device the BW limit is switched off too. Example: IsLimitOn
                    ' True with Limit "50" becomes IsLimitOn False with Limit "0".
                    objTrackSetting.BwPrint.IsLimitOn = False
                    ' Zeroed together with the flag, as for the colour limit.
                    objTrackSetting.BwPrint.Limit = "0"
                End If
            End If

            'ボックストラック用ボックス数
            If objTrackSetting.BoxNumberLimit.IsLimitOn = False Then
                ' The box-count limit is zeroed only when it is off; the device's colour type
                ' doesn't affect it, nor the total limit.
                objTrackSetting.BoxNumberLimit.Limit = "0"
            End If

        End Sub


        ''' <summary>
        ''' Trackのコレクションのデフォルトの設定を行います
        ''' </summary>
        ''' <param name="objTruck">objTruckコレクション</param>
        ''' <remarks></remarks>
        Public Shared Sub SettingDefaultCollection(ByVal objTruck As CTrackInfoCollection)

            ' Replaces non-numeric limits with "0" so later numeric handling always has a
            ' parseable value.
            For Each objTrackInfo As CTrackInfo In objTruck
                ' A Nothing entry ends the whole method, so entries after it are left unchanged.
                If objTrackInfo Is Nothing Then
                    ' Exit Sub leaves the loop and the method at the first Nothing entry.
                    Exit Sub
                End If
                'リミット(Total)
                If IsNumeric(objTrackInfo.TrackSetting.TotalPrint.Limit) = False Then
                    ' Numeric text is kept as is, including negative or decimal values such as
                    ' "1.5"; empty or other non-numeric text becomes "0".
                    objTrackInfo.TrackSetting.TotalPrint.Limit = "0"
                End If
                'リミット(Color)
                If IsNumeric(objTrackInfo.TrackSetting.ColorPrint.Limit) = False Then
                    ' The colour limit follows the same numeric rule.
                    objTrackInfo.TrackSetting.ColorPrint.Limit = "0"
                End If
                'リミット(Black)
                If IsNumeric(objTrackInfo.TrackSetting.BwPrint.Limit) = False Then
                    ' The BW limit follows the same numeric rule.
                    objTrackInfo.TrackSetting.BwPrint.Limit = "0"
                End If
                'ボックス数
                If IsNumeric(objTrackInfo.TrackSetting.BoxNumberLimit.Limit) = False Then
                    ' The box-count limit follows the same numeric rule.
                    objTrackInfo.TrackSetting.BoxNumberLimit.Limit = "0"
                End If
            Next

        End Sub

        ''' <summary>
        ''' Counts the boxes in the list that have one of the three group attributes and belong to
        ''' the given track ID.
        ''' </summary>
        Public Shared Function GetTrackBoxCount(ByVal strTrackID As String, ByVal objUserBoxList As CUserBoxList) As Integer

            '戻り値用初期化
            Dim intCount As Integer = 0

            ' Each box is examined once; the attribute test comes before the track ID test.
            For Each objBoxInfo As CBoxInfo In objUserBoxList
                '属性がグルに属するボックスで、指定されたトラックIDを所有している場合にカウント
                If objBoxInfo.ComInf.BoxAttribute.Attribute = "Group" Or _
                            objBoxInfo.ComInf.BoxAttribute.Attribute = "GroupAndPrivate" Or _
                            objBoxInfo.ComInf.BoxAttribute.Attribute = "GroupAndPublic" Then
                    ' A box with another attribute is never counted, even when its TrackID
                    ' matches.
                    If objBoxInfo.TrackID = strTrackID Then
                        ' Each matching box adds one, so the result ranges from 0 to the number of
                        ' boxes in the list.
                        intCount += 1
                    End If
                End If
            Next

            ' 0 when the list has no matching group box.
            Return intCount

        End Function

        ''' <summary>
        ''' This private IsNumeric takes precedence over Visual Basic's built-in function inside
        ''' this class. It accepts exactly what Double.TryParse accepts with the current culture, so
        ''' null or empty text gives False.
        ''' </summary>
        Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
            ' 数値に変換できるかを確認する
            Dim check As Double = 0.0
            ' The parsed value is discarded; only whether parsing succeeded matters.
            Return Double.TryParse(sCheck, check)
        End Function

        ''' <summary>
        ''' An empty public constructor; creating an instance adds nothing, because all behaviour is
        ''' in Shared members.
        ''' </summary>
        Public Sub New()

        End Sub
    End Class
End Namespace
