' Compares a scan permanent-setting object received as DataObjectV719 data against a definition
' object of the same settings, and reports mismatches through shared Validater fields instead of a
' return value alone. Valids clears Validater.ErrorLists, runs every check, records each mismatch
' through setErrorItem and returns False if any were recorded. Valid stops at the first mismatch:
' it writes the failing constant to ErrorItem_SCAN and, for a list element, its index to
' ErrorArrayPoint. Valid also enforces UTF-8 byte limits on content and subject titles through
' chkUTF8MaxLength. Both methods check the content, subject, prefix and suffix lists first (count,
' then each element's fields against one per-element definition) and then the scalar fields.
' Because results live in shared Validater state, callers must read them right after the call,
' before another call overwrites them.
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace Define.Valid.DevicePermanentSetting
    ''' <summary>
    ''' All members are Shared, so the class holds no state of its own; chkDefineItem and
    ''' setErrorItem come from Check.CommonCheck, and every result is written to Validater.
    ''' </summary>
    Public Class Scan
        Inherits Check.CommonCheck
#Region " チェック処理 "

        ''' <summary>
        ''' デバイス設定値のチェック（Medauthより送信された設定値と一致しているかを返す）
        ''' </summary>
        ''' <param name="objCheckObject">チェック対象</param>
        ''' <param name="objDefObject">デバイス初期設定デフォルトクラス</param>
        ''' <returns>設定値一致, 設定値不一致</returns>
        ''' <remarks>Medauthより送信された設定値と一致しているかを返す</remarks>
        Public Overloads Shared Function Valids( _
                 ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Permanent.CScan, _
                 ByVal objDefObject As Objects.DevicePermanentSetting.CScan) As Boolean

            ' Clearing first makes the list hold only this call's mismatches, so the Count test at
            ' the end judges this object alone. Valid never clears it.
            Validater.ErrorLists.Clear()


#Region " コンテンツ設定１～N(MAX=20) "

            ' A missing list is treated as an empty one: "0" is checked against the defined array
            ' size, so a definition that allows zero entries accepts Nothing. The element loop is
            ' skipped because there is nothing to walk.
            If objCheckObject.ContentSettingList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.ContentInfoList.ArraySize) Then
                    setErrorItem(Constant.Fixed.SCAN.ContentInfoList_ArraySize)
                End If
            Else
                ' The count goes through ToString because chkDefineItem is given a string here, so
                ' 20 entries are passed as "20". Elements are walked only when the count passes,
                ' so a wrong count yields a single ArraySize error and no per-element errors.
                If Not chkDefineItem(objCheckObject.ContentSettingList.Count.ToString, objDefObject.ContentInfoList.ArraySize) Then
                    setErrorItem(Constant.Fixed.SCAN.ContentInfoList_ArraySize)
                Else
                    ' Every element is checked against the same ContentInfo definition, so one
                    ' rule covers indices 0 to Count-1. All failing fields of an element are
                    ' recorded, not just the first one.
                    For intCount As Integer = 0 To objCheckObject.ContentSettingList.Count - 1
                        'インデックス
                        If Not chkDefineItem(objCheckObject.ContentSettingList.Item(intCount).ContentNo, objDefObject.ContentInfoList.ContentInfo.ContentNo) Then
                            ' ErrorArrayPoint is assigned before setErrorItem, so it holds this
                            ' element's zero-based index when the error is recorded. The scalar
                            ' checks further down never assign it.
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.ContentInfoList_ContentInfo_ContentNo)
                        End If
                        'Entry
                        If Not chkDefineItem(objCheckObject.ContentSettingList.Item(intCount).Entry, objDefObject.ContentInfoList.ContentInfo.Entry) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.ContentInfoList_ContentInfo_Entry)
                        End If
                        'コンテンツタイトル
                        If Not chkDefineItem(objCheckObject.ContentSettingList.Item(intCount).Content, objDefObject.ContentInfoList.ContentInfo.Content) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.ContentInfoList_ContentInfo_Content)
                        End If
                    Next
                End If
            End If

#End Region

#Region " サブジェクト設定 "

            ' Same pattern as the content list: Nothing is checked as "0", and a count mismatch
            ' skips the element loop.
            If objCheckObject.SubjectSettingList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.SubjectInfoList.ArraySize) Then
                    setErrorItem(Constant.Fixed.SCAN.SubjectInfoList_ArraySize)
                End If
            Else
                If Not chkDefineItem(objCheckObject.SubjectSettingList.Count.ToString, objDefObject.SubjectInfoList.ArraySize) Then
                    setErrorItem(Constant.Fixed.SCAN.SubjectInfoList_ArraySize)
                Else
                    For intCount As Integer = 0 To objCheckObject.SubjectSettingList.Count - 1

                        ' SubjectNo, Entry and SubjectTitle are checked independently, so one
                        ' element can add up to three errors, each tagged with the same intCount.
                        If Not chkDefineItem(objCheckObject.SubjectSettingList.Item(intCount).SubjectNo, objDefObject.SubjectInfoList.SubjectInfo.SubjectNo) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.SubjectInfoList_SubjectInfo_SubjectNo)
                        End If

                        If Not chkDefineItem(objCheckObject.SubjectSettingList.Item(intCount).Entry, objDefObject.SubjectInfoList.SubjectInfo.Entry) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.SubjectInfoList_SubjectInfo_Entry)
                        End If

                        If Not chkDefineItem(objCheckObject.SubjectSettingList.Item(intCount).SubjectTitle, objDefObject.SubjectInfoList.SubjectInfo.SubjectTitle) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.SubjectInfoList_SubjectInfo_SubjectTitle)
                        End If

                    Next
                End If
            End If

#End Region

#Region " プレフィックス設定 "
            ' Each prefix element is compared on two fields, Index and Prefix, against the single
            ' PrefixInfo definition; Nothing is again checked as a count of "0".
            If objCheckObject.PrefixSettingList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.PrefixInfoList.ArraySize) Then
                    setErrorItem(Constant.Fixed.SCAN.PrefixInfoList_ArraySize)
                End If
            Else
                If Not chkDefineItem(objCheckObject.PrefixSettingList.Count.ToString, objDefObject.PrefixInfoList.ArraySize) Then
                    setErrorItem(Constant.Fixed.SCAN.PrefixInfoList_ArraySize)
                Else
                    For intCount As Integer = 0 To objCheckObject.PrefixSettingList.Count - 1
                        If Not chkDefineItem(objCheckObject.PrefixSettingList.Item(intCount).Index, objDefObject.PrefixInfoList.PrefixInfo.Index) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.PrefixInfoList_PrefixInfo_Index)
                        End If
                        If Not chkDefineItem(objCheckObject.PrefixSettingList.Item(intCount).Prefix, objDefObject.PrefixInfoList.PrefixInfo.Prefix) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.PrefixInfoList_PrefixInfo_Prefix)
                        End If
                    Next
                End If
            End If
#End Region

#Region " サフィックス設定 "

            ' Mirrors the prefix block with SuffixInfo: Nothing is checked as "0", and a count
            ' mismatch stops the per-element walk.
            If objCheckObject.SuffixSettingList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.SuffixInfoList.ArraySize) Then
                    setErrorItem(Constant.Fixed.SCAN.SuffixInfoList_ArraySize)
                End If
            Else
                If Not chkDefineItem(objCheckObject.SuffixSettingList.Count.ToString, objDefObject.SuffixInfoList.ArraySize) Then
                    setErrorItem(Constant.Fixed.SCAN.SuffixInfoList_ArraySize)
                Else
                    For intCount As Integer = 0 To objCheckObject.SuffixSettingList.Count - 1
                        If Not chkDefineItem(objCheckObject.SuffixSettingList.Item(intCount).Index, objDefObject.SuffixInfoList.SuffixInfo.Index) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.SuffixInfoList_SuffixInfo_Index)
                        End If
                        If Not chkDefineItem(objCheckObject.SuffixSettingList.Item(intCount).Suffix, objDefObject.SuffixInfoList.SuffixInfo.Suffix) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Constant.Fixed.SCAN.SuffixInfoList_SuffixInfo_Suffix)
                        End If
                    Next
                End If
            End If

#End Region

#Region " 機能設定 "

            ' From here on only scalar fields are checked. Only the four lists are guarded against
            ' Nothing; nested objects such as ScanFunction.RealTwainDefault are dereferenced
            ' directly, so a Nothing there raises NullReferenceException rather than a recorded
            ' error. The checked side reads ScanFunction, while the definition side reads
            ' FunctionInfo.
            If Not chkDefineItem(objCheckObject.ScanFunction.RealTwainDefault.PanelLockTimeOut, _
                                 objDefObject.FunctionInfo.RealTwainDefault.PanelLockTimeOut) Then
                setErrorItem(Constant.Fixed.SCAN.Function_RealTwainDefault_PanelLockTimeOut)
            End If
#End Region

#Region " 画像フォーマット設定初期設定機能 "
            ' The e-mail default subject and content numbers are compared only with their own
            ' definitions. Nothing here tests them against the subject or content lists checked
            ' above.
            If Not chkDefineItem(objCheckObject.ScanDefault.SendDetailMode.Email.SubjectNo, _
                                 objDefObject.ScanDefault.SendDetailMode.Email.SubjectNo) Then
                setErrorItem(Constant.Fixed.SCAN.ScanDefault_SendDetailMode_Email_SubjectNo)
            End If

            If Not chkDefineItem(objCheckObject.ScanDefault.SendDetailMode.Email.ContentNo, _
                                 objDefObject.ScanDefault.SendDetailMode.Email.ContentNo) Then
                setErrorItem(Constant.Fixed.SCAN.ScanDefault_SendDetailMode_Email_ContentNo)
            End If
#End Region

#Region " 画像圧縮設定 "
            ' The compression settings are checked one by one, each with its own constant, so both
            ' can be recorded in one call.
            If Not chkDefineItem(objCheckObject.CompressMono, _
                                 objDefObject.CompressMono) Then
                setErrorItem(Constant.Fixed.SCAN.CompressMono)
            End If

            If Not chkDefineItem(objCheckObject.CompressJpeg, _
                                 objDefObject.CompressJpeg) Then
                setErrorItem(Constant.Fixed.SCAN.CompressJpeg)
            End If
#End Region

            ' CompactPdfQuality through the file-name settings are checked only by Valids; Valid
            ' ends after CompressJpeg.
            If Not chkDefineItem(objCheckObject.CompactPdfQuality, _
                                 objDefObject.CompactPdfQuality) Then
                setErrorItem(Constant.Fixed.SCAN.CompactPdfQuality)
            End If

            If Not chkDefineItem(objCheckObject.PrefixSuffixDefaultNo, _
                                 objDefObject.PrefixSuffixDefaultNo) Then
                setErrorItem(Constant.Fixed.SCAN.PrefixSuffixDefaultNo)
            End If

            If Not chkDefineItem(objCheckObject.CompactPDFOperationSetting, _
                                 objDefObject.CompactPDFOperationSetting) Then
                setErrorItem(Constant.Fixed.SCAN.CompactPDFOperationSetting)
            End If

            If Not chkDefineItem(objCheckObject.ADFSkewSetting, _
                                 objDefObject.ADFSkewSetting) Then
                setErrorItem(Constant.Fixed.SCAN.ADFSkewSetting)
            End If

            If Not chkDefineItem(objCheckObject.ScanToUsb.Enable, _
                                 objDefObject.ScanToUsb.Enable) Then
                setErrorItem(Constant.Fixed.SCAN.ScanToUsb)
            End If

            ' The three file-name fields all report under the same ScanFileNameSetting constant,
            ' so an error entry does not say which of them differed. If all three differ,
            ' setErrorItem is called three times with that constant.
            If Not chkDefineItem(objCheckObject.ScanFileNameSetting.FunctionInitial, _
                                 objDefObject.ScanFileNameSetting.FunctionInitial) Then
                setErrorItem(Constant.Fixed.SCAN.ScanFileNameSetting)
            End If

            If Not chkDefineItem(objCheckObject.ScanFileNameSetting.AddString, _
                                 objDefObject.ScanFileNameSetting.AddString) Then
                setErrorItem(Constant.Fixed.SCAN.ScanFileNameSetting)
            End If

            If Not chkDefineItem(objCheckObject.ScanFileNameSetting.AnyString, _
                                 objDefObject.ScanFileNameSetting.AnyString) Then
                setErrorItem(Constant.Fixed.SCAN.ScanFileNameSetting)
            End If

            ' The result depends only on how many errors were recorded since the Clear above. For
            ' example, if only CompressJpeg differs, the list holds one entry and the method
            ' returns False.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' First-failure variant. It neither clears ErrorLists nor calls setErrorItem. The failing
        ''' constant goes into ErrorItem_SCAN, and the function returns at once, so at most one
        ''' problem is reported per call.
        ''' </summary>
        Public Overloads Shared Function Valid( _
             ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Permanent.CScan, _
             ByVal objDefObject As Objects.DevicePermanentSetting.CScan) As Boolean

#Region " コンテンツ設定１～N(MAX=20) "

            ' Nothing is handled as in Valids. A size mismatch returns immediately with the
            ' ArraySize constant, and ErrorArrayPoint is not set on this path.
            If objCheckObject.ContentSettingList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.ContentInfoList.ArraySize) Then
                    Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.ContentInfoList_ArraySize
                    Return False
                End If
            Else
                If Not chkDefineItem(objCheckObject.ContentSettingList.Count.ToString, objDefObject.ContentInfoList.ArraySize) Then
                    Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.ContentInfoList_ArraySize
                    Return False
                Else
                    For intCount As Integer = 0 To objCheckObject.ContentSettingList.Count - 1
                        'インデックス
                        If Not chkDefineItem(objCheckObject.ContentSettingList.Item(intCount).ContentNo, objDefObject.ContentInfoList.ContentInfo.ContentNo) Then
                            ' Checks run in the order ContentNo, Entry, Content, byte length. If
                            ' an element fails both Entry and Content, only Entry is reported,
                            ' with this element's index.
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.ContentInfoList_ContentInfo_ContentNo
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If
                        'Entry
                        If Not chkDefineItem(objCheckObject.ContentSettingList.Item(intCount).Entry, objDefObject.ContentInfoList.ContentInfo.Entry) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.ContentInfoList_ContentInfo_Entry
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If

                        'コンテンツタイトル
                        If Not chkDefineItem(objCheckObject.ContentSettingList.Item(intCount).Content, objDefObject.ContentInfoList.ContentInfo.Content) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.ContentInfoList_ContentInfo_Content
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If
                        ' The byte-length check runs only after Content matched its definition.
                        ' The limit is 384 UTF-8 bytes: 128 three-byte Japanese characters make
                        ' 384 bytes and pass, while 129 make 387 and fail. A failure reports the
                        ' same Content constant; the MaxLength value that chkUTF8MaxLength puts in
                        ' ErrorStatus is what tells it apart from a definition mismatch.
                        If Not chkUTF8MaxLength(objCheckObject.ContentSettingList.Item(intCount).Content, 384) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.ContentInfoList_ContentInfo_Content
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If
                    Next
                End If
            End If

#End Region

#Region " サブジェクト設定 "

            If objCheckObject.SubjectSettingList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.SubjectInfoList.ArraySize) Then
                    Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SubjectInfoList_ArraySize
                    Return False
                End If
            Else
                If Not chkDefineItem(objCheckObject.SubjectSettingList.Count.ToString, objDefObject.SubjectInfoList.ArraySize) Then
                    Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SubjectInfoList_ArraySize
                    Return False
                Else
                    For intCount As Integer = 0 To objCheckObject.SubjectSettingList.Count - 1

                        If Not chkDefineItem(objCheckObject.SubjectSettingList.Item(intCount).SubjectNo, objDefObject.SubjectInfoList.SubjectInfo.SubjectNo) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SubjectInfoList_SubjectInfo_SubjectNo
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If

                        If Not chkDefineItem(objCheckObject.SubjectSettingList.Item(intCount).Entry, objDefObject.SubjectInfoList.SubjectInfo.Entry) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SubjectInfoList_SubjectInfo_Entry
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If

                        If Not chkDefineItem(objCheckObject.SubjectSettingList.Item(intCount).SubjectTitle, objDefObject.SubjectInfoList.SubjectInfo.SubjectTitle) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SubjectInfoList_SubjectInfo_SubjectTitle
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If
                        ' The subject title limit is 96 UTF-8 bytes. For example, 96 ASCII letters
                        ' pass, 32 three-byte characters (96 bytes) pass, and 33 of them (99
                        ' bytes) fail.
                        If Not chkUTF8MaxLength(objCheckObject.SubjectSettingList.Item(intCount).SubjectTitle, 96) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SubjectInfoList_SubjectInfo_SubjectTitle
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If

                    Next
                End If
            End If

#End Region

#Region " プレフィックス設定 "
            ' Prefix and suffix elements get only definition checks here, with no byte-length
            ' limit, in the order Index then Prefix.
            If objCheckObject.PrefixSettingList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.PrefixInfoList.ArraySize) Then
                    Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.PrefixInfoList_ArraySize
                    Return False
                End If
            Else
                If Not chkDefineItem(objCheckObject.PrefixSettingList.Count.ToString, objDefObject.PrefixInfoList.ArraySize) Then
                    Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.PrefixInfoList_ArraySize
                    Return False
                Else
                    For intCount As Integer = 0 To objCheckObject.PrefixSettingList.Count - 1
                        If Not chkDefineItem(objCheckObject.PrefixSettingList.Item(intCount).Index, objDefObject.PrefixInfoList.PrefixInfo.Index) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.PrefixInfoList_PrefixInfo_Index
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If
                        If Not chkDefineItem(objCheckObject.PrefixSettingList.Item(intCount).Prefix, objDefObject.PrefixInfoList.PrefixInfo.Prefix) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.PrefixInfoList_PrefixInfo_Prefix
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If
                    Next
                End If
            End If
#End Region

#Region " サフィックス設定 "

            If objCheckObject.SuffixSettingList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.SuffixInfoList.ArraySize) Then
                    Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SuffixInfoList_ArraySize
                    Return False
                End If
            Else
                If Not chkDefineItem(objCheckObject.SuffixSettingList.Count.ToString, objDefObject.SuffixInfoList.ArraySize) Then
                    Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SuffixInfoList_ArraySize
                    Return False
                Else
                    For intCount As Integer = 0 To objCheckObject.SuffixSettingList.Count - 1
                        If Not chkDefineItem(objCheckObject.SuffixSettingList.Item(intCount).Index, objDefObject.SuffixInfoList.SuffixInfo.Index) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SuffixInfoList_SuffixInfo_Index
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If
                        If Not chkDefineItem(objCheckObject.SuffixSettingList.Item(intCount).Suffix, objDefObject.SuffixInfoList.SuffixInfo.Suffix) Then
                            Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.SuffixInfoList_SuffixInfo_Suffix
                            Validater.ErrorArrayPoint = intCount
                            Return False
                        End If
                    Next
                End If
            End If

#End Region

#Region " 機能設定 "

            ' In Valid the scalar section covers only PanelLockTimeOut, the e-mail SubjectNo and
            ' ContentNo, CompressMono and CompressJpeg, checked in that order.
            If Not chkDefineItem(objCheckObject.ScanFunction.RealTwainDefault.PanelLockTimeOut, _
                                 objDefObject.FunctionInfo.RealTwainDefault.PanelLockTimeOut) Then
                Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.Function_RealTwainDefault_PanelLockTimeOut
                Return False
            End If
#End Region

#Region " 画像フォーマット設定初期設定機能 "
            If Not chkDefineItem(objCheckObject.ScanDefault.SendDetailMode.Email.SubjectNo, _
                                 objDefObject.ScanDefault.SendDetailMode.Email.SubjectNo) Then
                Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.ScanDefault_SendDetailMode_Email_SubjectNo
                Return False
            End If

            If Not chkDefineItem(objCheckObject.ScanDefault.SendDetailMode.Email.ContentNo, _
                                 objDefObject.ScanDefault.SendDetailMode.Email.ContentNo) Then
                Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.ScanDefault_SendDetailMode_Email_ContentNo
                Return False
            End If
#End Region

#Region " 画像圧縮設定 "
            If Not chkDefineItem(objCheckObject.CompressMono, _
                                 objDefObject.CompressMono) Then
                Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.CompressMono
                Return False
            End If

            If Not chkDefineItem(objCheckObject.CompressJpeg, _
                                 objDefObject.CompressJpeg) Then
                Validater.ErrorItem_SCAN = Constant.Fixed.SCAN.CompressJpeg
                Return False
            End If
#End Region

            ' True only when every check passed. ErrorItem_SCAN and ErrorArrayPoint are not reset
            ' on success, so they describe this call only after a False result.
            Return True
        End Function

        ''' <summary>
        ''' Nothing and an empty string return True without encoding. Otherwise the byte count, not
        ''' the character count, is compared with intCapacity, and a length equal to the capacity is
        ''' allowed. A failure also sets Validater.ErrorStatus to MaxLength; this is the only place
        ''' in the class that writes ErrorStatus.
        ''' </summary>
        Private Shared Function chkUTF8MaxLength(ByVal strValue As String, ByVal intCapacity As Integer) As Boolean
            If Not strValue Is Nothing AndAlso strValue.Length > 0 Then
                ' UTF-8 encodes ASCII in one byte, most Japanese characters in three and
                ' characters outside the basic plane in four, so the same character count can pass
                ' or fail depending on the script.
                Dim strByte() As Byte = System.Text.Encoding.GetEncoding("utf-8").GetBytes(strValue)
                If Not strByte Is Nothing AndAlso strByte.Length > intCapacity Then
                    Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.MaxLength
                    Return False
                End If
            End If

            Return True
        End Function

#End Region
    End Class

End Namespace
