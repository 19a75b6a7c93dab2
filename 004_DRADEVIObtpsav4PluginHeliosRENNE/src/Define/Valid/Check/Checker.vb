' Provides shared, protected validation checks that each test one string value against a
' constraint supplied as a string and return True when the value passes. The constraints cover
' required flags, length and numeric limits, regex patterns and enumerated values. An empty
' constraint string means no constraint and passes, and most checks catch an unparsable constraint
' or value and return False. Byte-length checks use cntStrLen, which weights each UTF-8 sequence
' through cntCharLen, and every regex check uses isPatternFormat, which anchors the pattern to the
' whole value. setPatternUnMatch is the only member with a side effect: it appends the characters
' that fail a pattern to the shared Validater.ErrorFormatPatternValue string.
Namespace Define.Valid.Check
    Public Class Checker

#Region "IsNecessary (必須チェック)"
        Protected Shared Function IsNecessary(ByVal strValue As String, ByVal blnWSDLNecessary As Boolean) As Boolean

            ' Only an empty value combined with the required flag fails, and a non-empty value
            ' passes either way. In Visual Basic, Nothing compares equal to "", so a Nothing value
            ' counts as empty.
            If strValue = "" Then
                If blnWSDLNecessary Then
                    Return False
                End If
            End If

            Return True

        End Function
#End Region

#Region "IsMinLength (最小長チェック)"
        Protected Shared Function IsMinLength(ByVal strValue As String, ByVal strWSDLMinLength As String) As Boolean

            Try
                If strWSDLMinLength = "" Then
                    Return True
                End If

                ' The limit is compared with the weighted count from cntStrLen, not the raw byte
                ' count, so "aあ" counts 3 (1 plus 2) although it is 4 bytes. A non-numeric limit
                ' makes Convert.ToInt64 throw, and the Catch turns that into False.
                If Convert.ToInt64(strWSDLMinLength) > cntStrLen(System.Text.Encoding.UTF8.GetBytes(strValue)) Then
                    Return False
                End If

                Return True

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsMaxLength (最大長チェック)"
        Protected Shared Function IsMaxLength(ByVal strValue As String, ByVal strWSDLMaxLength As String) As Boolean

            Try
                If strWSDLMaxLength = "" Then
                    Return True
                End If

                ' Uses the same weighted count as IsMinLength; a value exactly at the limit
                ' passes, and only a larger count fails.
                If Convert.ToInt64(strWSDLMaxLength) < cntStrLen(System.Text.Encoding.UTF8.GetBytes(strValue)) Then
                    Return False
                End If

                Return True

            Catch
                Return False
            End Try

        End Function
#End Region

        ''' <summary>
        ''' 最大長チェック(行数用)
        ''' </summary>
        ''' <param name="strValue"></param>
        ''' <param name="strWSDLMaxLength"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Protected Shared Function IsMaxLengthRow(ByVal strValue As String, ByVal strWSDLMaxLength As String) As Boolean

            Try
                If strWSDLMaxLength = "" Then
                    Return True
                End If

                ' Unlike IsMaxLength, this compares String.Length, which counts UTF-16 code units,
                ' so "あ" counts 1 here but 2 in cntStrLen. A Nothing value throws on .Length and
                ' the Catch returns False.
                If Convert.ToInt64(strWSDLMaxLength) < strValue.Length Then
                    Return False
                End If

                Return True

            Catch

                Return False

            End Try

        End Function

#Region "IsMinMaxDecimal (最小値・最大値チェック)"
        Protected Shared Function IsMinMaxDecimal(ByVal strValue As String, ByVal strWSDLMinValue As String, ByVal strWSDLMaxValue As String) As Boolean

            ' The minimum is checked first and stops the check on failure. Either bound may be
            ' empty to leave that side open, and a parse failure in either helper gives False.
            If IsMinDecimal(strValue, strWSDLMinValue) = False Then
                Return False
            End If

            Return IsMaxDecimal(strValue, strWSDLMaxValue)

        End Function
#End Region

#Region "IsMinDecimal (最小値チェック)"
        Protected Shared Function IsMinDecimal(ByVal strValue As String, ByVal strWSDLMinValue As String) As Boolean

            Try
                ' The empty-bound exit comes before the value is parsed, so a non-numeric value
                ' passes when no minimum is set.
                If strWSDLMinValue = "" Then
                    Return True
                End If

                ' The bound is parsed in the invariant culture with NumberStyles.Any, so it may
                ' carry a sign, white space, group separators or a currency symbol. The value
                ' itself is parsed by Convert.ToDecimal in the current culture.
                Dim decVal As Decimal = Decimal.Parse(strWSDLMinValue, System.Globalization.NumberStyles.Any, System.Globalization.NumberFormatInfo.InvariantInfo)

                If Convert.ToDecimal(strValue) < decVal Then
                    Return False
                End If

                Return True

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsMaxDecimal (最大値チェック)"
        Protected Shared Function IsMaxDecimal(ByVal strValue As String, ByVal strWSDLMaxValue As String) As Boolean

            Try
                If strWSDLMaxValue = "" Then
                    Return True
                End If

                Dim decVal As Decimal = Decimal.Parse(strWSDLMaxValue, System.Globalization.NumberStyles.Any, System.Globalization.NumberFormatInfo.InvariantInfo)

                ' A value equal to the bound passes; only a strictly larger value fails.
                If Convert.ToDecimal(strValue) > decVal Then
                    Return False
                End If

                Return True

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsNumber (数値チェック)"
        Protected Shared Function IsNumber(ByVal strValue As String) As Boolean

            ' The star allows zero digits, so an empty string passes, while a sign or decimal
            ' point fails.
            Return isPatternFormat(strValue, "[0-9]*")

        End Function
#End Region

#Region "IsNegativeNumber (マイナス数値チェック)"
        Protected Shared Function IsNegativeNumber(ByVal strValue As String) As Boolean

            ' Requires at least one digit after an optional single minus, so "-" and "" fail while
            ' "-0" and "007" pass.
            Return isPatternFormat(strValue, "[-]?[0-9]+[0-9]*")

        End Function
#End Region

#Region "IsType_Boolean (true, false)"
        Protected Shared Function IsType_Boolean(ByVal strValue As String) As Boolean

            ' ToUpper makes the comparison case-insensitive, so "True" passes, but " true" or "1"
            ' fail. A Nothing value throws because ToUpper is called on it.
            Select Case strValue.ToUpper

                Case "TRUE"
                    Return True
                Case "FALSE"
                    Return True
                Case Else
                    Return False

            End Select

        End Function
#End Region

#Region "IsType_Byte (最小-128,最大127)"
        Protected Shared Function IsType_Byte(ByVal strValue As String) As Boolean

            Try
                Dim decVal As Decimal

                ' The conversion only sends non-numeric input to the Catch; its result is
                ' discarded, and the range test parses strValue again.
                decVal = Convert.ToDecimal(strValue)

                ' Both bounds are inclusive, so -128 and 127 pass and 128 fails. A fraction such
                ' as 1.5 also passes, because only the range is tested.
                Return IsMinMaxDecimal(strValue, "-128", "127")

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsType_Short (最小-32768,最大32767)"
        Protected Shared Function IsType_Short(ByVal strValue As String) As Boolean

            Try
                Dim decVal As Decimal

                decVal = Convert.ToDecimal(strValue)

                ' Inclusive range -32768 to 32767; as in IsType_Byte, fractions inside the range
                ' pass.
                Return IsMinMaxDecimal(strValue, "-32768", "32767")

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsType_UnsignedShort (最小0,最大65535)"
        Protected Shared Function IsType_UnsignedShort(ByVal strValue As String) As Boolean

            Try
                Dim decVal As Decimal

                decVal = Convert.ToDecimal(strValue)

                ' Inclusive range 0 to 65535, so -1 fails and 0 passes.
                Return IsMinMaxDecimal(strValue, "0", "65535")

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsType_UnsignedInt (最小0,最大4294967295)"
        Protected Shared Function IsType_UnsignedInt(ByVal strValue As String) As Boolean

            Try
                Dim decVal As Decimal

                decVal = Convert.ToDecimal(strValue)

                Return IsMinMaxDecimal(strValue, "0", "4294967295")

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsType_Long (最小-9223372036854775808,最大9223372036854775807)"
        Protected Shared Function IsType_Long(ByVal strValue As String) As Boolean

            Try
                Dim decVal As Decimal

                decVal = Convert.ToDecimal(strValue)

                ' The trailing space in the minimum bound is accepted, because NumberStyles.Any
                ' allows trailing white space when the bound is parsed.
                Return IsMinMaxDecimal(strValue, "-9223372036854775808 ", "9223372036854775807")

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsType_UnsignedLong (最小0,最大18446744073709551615)"
        Protected Shared Function IsType_UnsignedLong(ByVal strValue As String) As Boolean

            Try
                Dim decVal As Decimal

                decVal = Convert.ToDecimal(strValue)

                ' 18446744073709551615 lies within Decimal's range, so this bound parses without
                ' overflow.
                Return IsMinMaxDecimal(strValue, "0", "18446744073709551615")

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsType_Float (小数)"
        Protected Shared Function IsType_Float(ByVal strValue As String) As Boolean

            Try
                Dim sngVal As Single

                ' Success depends only on whether Convert.ToSingle throws in the current culture;
                ' the converted value is not used.
                sngVal = Convert.ToSingle(strValue)

                Return True

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsType_Double (小数)"
        Protected Shared Function IsType_Double(ByVal strValue As String) As Boolean

            Try
                Dim dblVal As Double

                dblVal = Convert.ToDouble(strValue)

                Return True

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsType_Decimal (小数)"
        Protected Shared Function IsType_Decimal(ByVal strValue As String) As Boolean

            Try
                Dim decVal As Decimal

                ' Same approach, with Convert.ToDecimal; no range beyond Decimal's own is applied.
                decVal = Convert.ToDecimal(strValue)

                Return True

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsPatternMatch (入力値パターンマッチチェック)"
        Protected Shared Function IsPatternMatch(ByVal strValue As String, ByVal aryPattern As System.Collections.ArrayList) As Boolean

            ' A missing or empty pattern list places no restriction on the value.
            If aryPattern Is Nothing OrElse aryPattern.Count < 1 Then
                Return True
            End If

            'パターンがtrue,falseとなっている場合の処理
            If aryPattern.Count = 2 _
                AndAlso Convert.ToString(aryPattern.Item(0)) <> "" _
                AndAlso Convert.ToString(aryPattern.Item(1)) <> "" _
            Then

                '重複しないようにする
                If (Convert.ToString(aryPattern.Item(0)).ToUpper() = ("true").ToUpper() And Convert.ToString(aryPattern.Item(1)).ToUpper() = ("false").ToUpper()) _
                     Or (Convert.ToString(aryPattern.Item(1)).ToUpper() = ("true").ToUpper() And Convert.ToString(aryPattern.Item(0)).ToUpper() = ("false").ToUpper()) Then

                    ' When the list is exactly a true/false pair in either order, compared
                    ' case-insensitively, the value must itself be true or false and no regex is
                    ' applied. For example, {"TRUE","false"} accepts "True" and rejects "1".
                    If strValue.ToUpper() = ("true").ToUpper() Or strValue.ToUpper() = ("false").ToUpper() Then
                        Return True
                    Else
                        Return False
                    End If
                End If

            End If

            Dim intCount As Integer
            ' The remaining patterns are combined with AND: the value must fully match every
            ' non-empty entry, and true/false entries are skipped. So {"[0-9]*","true"} accepts
            ' "12" but rejects "true".
            For intCount = 0 To aryPattern.Count - 1 'パターンの数だけ実行する

                Dim strPattern As String = Convert.ToString(aryPattern.Item(intCount))

                If strPattern <> "" Then
                    If (strPattern.ToUpper() = ("true").ToUpper() Or strPattern.ToUpper() = ("false").ToUpper()) Then
                        'true,falseは別項目でチェックしているため、ここではチェックしない
                    ElseIf Not isPatternFormat(strValue, strPattern) Then
                        Return False
                    End If
                End If
            Next intCount

            Return True

        End Function

        ''' <summary>
        ''' パターンマッチしない場合に使用可能な文字一覧を渡す
        ''' </summary>
        ''' <param name="strValue">入力された値</param>
        ''' <param name="aryPattern">パターン(配列)</param>
        ''' <remarks></remarks>
        Protected Shared Sub setPatternUnMatch(ByVal strValue As String, ByVal aryPattern As System.Collections.ArrayList)

            ' No patterns means nothing is appended.
            If aryPattern Is Nothing OrElse aryPattern.Count < 1 Then
                Exit Sub
            End If

            '入力された文字のうちパターンに一致しない文字を集める
            Dim aryCheck As New System.Collections.ArrayList
            ' cntCheckOK counts the entries that equal one of the fixed patterns listed below. If
            ' every entry is one of them, the method exits before writing anything, even when
            ' characters failed.
            Dim cntCheckOK As Integer = 0
            For cntCheck As Integer = 0 To aryPattern.Count - 1

                Dim strPattern As String = Convert.ToString(aryPattern.Item(cntCheck))

                ' Matching is exact string equality, so a pattern that differs in any character
                ' from a listed one is treated as an ordinary pattern.
                Select Case strPattern
                    Case "(E-)?[0-9P*#-]*[T]?[0-9P*#-]*"                                              '電話
                        cntCheckOK += 1
                    Case "([a-zA-Z]|[a-zA-Z][0-9a-zA-Z\-]*)"                                         '大文字小文字
                        cntCheckOK += 1
                    Case "([0-9a-zA-Z]|[0-9a-zA-Z][0-9a-zA-Z\-]*[0-9a-zA-Z])"                        '数字,小文字大文字
                        cntCheckOK += 1
                    Case "([0-9a-zA-Z.]|[0-9a-zA-Z.][0-9a-zA-Z.\-]*[0-9a-zA-Z.])"                    'ドメイン
                        cntCheckOK += 1
                    Case "([0-9a-zA-Z]|[0-9a-zA-Z][0-9a-zA-Z.\-]*[0-9a-zA-Z])"                      'ホスト
                        cntCheckOK += 1
                    Case "(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])"   'ipv4
                        cntCheckOK += 1
                    Case "(((([0-9a-fA-F]{0,4}:){0,7})([0-9a-fA-F]{0,4}))|((\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5]))){1}" 'ipv6
                        cntCheckOK += 1
                    Case "((([0-9a-fA-F]{0,4}:){1,1}(([0-9a-fA-F]{0,4}:){0,6})([0-9a-fA-F]{0,4}))|((\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5]))){1}" 'ipv6(一部未入力)
                        cntCheckOK += 1
                    Case "(([0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4})|((\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5]))){1}" 'ipv6(xxx:xxx:xxx:xxx:xxx:xxx:xxx:xxx)形式
                        cntCheckOK += 1
                        'HeliosLink推奨項目以外はここより上に記載し件数を加算
                    Case "[0-9]*00"                                                                  'GW用
                        cntCheckOK += 1
                    Case "\Ahttp://[0-9a-zA-Z!$&'()*+,\-./:;=?@_~]*"                                 '株簡易インストールのURL用
                        cntCheckOK += 1
                    Case "([0-9a-zA-Z\-.:]{0,63}[.]{1}){0,3}([0-9a-zA-Z\-.:]{0,63})"                 'KM-Net Group Manager(コンピュータ名)
                        cntCheckOK += 1
                End Select

                'パターン(TRUE,FALSE以外が対象)がある場合に実行
                If strPattern <> "" AndAlso isCharCheckPattern(strPattern) Then
                    ' Each character is tested alone against the whole pattern. For example,
                    ' "[a-z]*" applied to "a b!" collects " " and "!".
                    For cntA As Integer = 0 To strValue.Length - 1

                        Dim strCheckStr As String = strValue.Substring(cntA, 1)
                        '文字がパターンに一致するか確認
                        If Not isPatternFormat(strCheckStr, strPattern) Then
                            ' Failing characters from all patterns go into one list, so a
                            ' character can appear more than once here; repeats are dropped when
                            ' the output is built.
                            aryCheck.Add(strCheckStr)
                        End If
                    Next cntA
                End If
            Next cntCheck

            ' If listed and other patterns are mixed, the method does not exit here. In that case
            ' the characters collected under the listed patterns are reported as well.
            If aryPattern.Count = cntCheckOK Then
                Exit Sub
            End If

            Dim flgSPC As Boolean = False
            Dim aryPatternOut As New System.Collections.ArrayList

            'パターンに一致しない文字を配列から取り出して格納する
            For cntPattern As Integer = 0 To aryCheck.Count - 1
                Dim strData As String = Convert.ToString(aryCheck.Item(cntPattern))
                '登録されたパターンと同じではないものを追加する
                If strData = " " Or strData = "　" Then
                    If flgSPC = False Then
                        ' Text is appended to whatever ErrorFormatPatternValue already holds, with
                        ' a separating space only when it is non-empty. Starting from empty, the
                        ' example above becomes "<SPC> !".
                        If Validater.ErrorFormatPatternValue <> "" Then
                            Validater.ErrorFormatPatternValue &= " "
                        End If
                        Validater.ErrorFormatPatternValue &= "<SPC>"
                        flgSPC = True
                    End If
                Else
                    Dim flgAdd As Boolean = False
                    ' aryPatternOut holds the characters already written in this call and gives a
                    ' linear duplicate check. It does not look at text written by earlier calls.
                    If aryPatternOut IsNot Nothing AndAlso aryPatternOut.Count >= 1 Then
                        For cntCheck As Integer = 0 To aryPatternOut.Count - 1
                            If strData = Convert.ToString(aryPatternOut.Item(cntCheck)) Then
                                flgAdd = True
                                Exit For
                            End If
                        Next cntCheck
                    End If
                    If flgAdd = False Then
                        aryPatternOut.Add(strData)
                        If Validater.ErrorFormatPatternValue <> "" Then
                            Validater.ErrorFormatPatternValue &= " "
                        End If
                        Validater.ErrorFormatPatternValue &= strData
                    End If
                End If
            Next cntPattern

        End Sub

        ''' <summary>
        ''' パターンがtrue,false以外であればtrue
        ''' </summary>
        ''' <param name="strPattern">判定するパターン</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function isCharCheckPattern(ByVal strPattern As String) As Boolean
            ' Case-insensitive, so "True" or "FALSE" return False and are left out of the
            ' per-character test.
            Select Case strPattern.ToUpper
                Case "TRUE", "FALSE"
                    Return False
                Case Else
                    Return True
            End Select
        End Function

#End Region

#Region "IsEnumMatch (列挙値リストマッチチェック)"
        Protected Shared Function IsEnumMatch(ByVal strValue As String, ByVal aryEnumValue As System.Collections.ArrayList) As Boolean

            ' A missing or empty list allows any value.
            If aryEnumValue Is Nothing OrElse aryEnumValue.Count < 1 Then
                Return True
            End If

            Dim intCount As Integer
            For intCount = 0 To aryEnumValue.Count - 1

                Dim strEnumValue As String = Convert.ToString(aryEnumValue.Item(intCount))

                ' Empty entries are ignored, so a list of only empty strings rejects every value.
                ' The case-insensitive comparison needs strValue to be non-Nothing once a
                ' non-empty entry is reached.
                If strEnumValue <> "" Then
                    If strValue.ToUpper = strEnumValue.ToUpper Then
                        Return True
                    End If
                End If

            Next intCount

            Return False

        End Function
#End Region

#Region "cntStrLen (バイト数のカウント)"
        Private Shared Function cntStrLen(ByVal byt() As Byte) As Integer

            Dim intCnt As Integer
            Dim intBytLen As Integer

            cntStrLen = 0

            ' If a sequence ran past the end of the array, cntCharLen would throw, and the empty
            ' Catch would return the count accumulated so far.
            Try

                cntStrLen = 0
                ' GetUpperBound(0) returns the last index, which is -1 for an empty array, so an
                ' empty string counts 0.
                intBytLen = byt.GetUpperBound(0)

                If intBytLen < 0 Then
                    Exit Function
                End If

                Dim chkByt As Byte
                intCnt = 0
                ' The lead byte sets the sequence length: 0-127 is one byte, 192-223 two, 224-239
                ' three and 240-247 four. One- to three-byte sequences are weighted by cntCharLen.
                ' For example, "aあ" encodes as 61 E3 81 82 and gives 1 + 2 = 3.
                Do

                    chkByt = byt(intCnt)
                    If CInt(byt(intCnt)) >= 0 AndAlso CInt(byt(intCnt)) <= 127 Then
                        '1バイト文字
                        cntStrLen += cntCharLen(1, intCnt, byt)
                        intCnt += 1
                    ElseIf CInt(byt(intCnt)) >= 192 AndAlso CInt(byt(intCnt)) <= 223 Then
                        '2バイト文字
                        cntStrLen += cntCharLen(2, intCnt, byt)
                        intCnt += 2
                    ElseIf CInt(byt(intCnt)) >= 224 AndAlso CInt(byt(intCnt)) <= 239 Then
                        '3バイト文字
                        cntStrLen += cntCharLen(3, intCnt, byt)
                        intCnt += 3
                    ElseIf CInt(byt(intCnt)) >= 240 AndAlso CInt(byt(intCnt)) <= 247 Then
                        ' Four-byte sequences add 2 without consulting cntCharLen.
                        cntStrLen += 2
                        intCnt += 4
                    Else
                        ' A byte from 128 to 191, or above 247, adds 1, and the scan resumes at
                        ' the next byte.
                        cntStrLen += 1
                        intCnt += 1
                    End If
                Loop Until (intCnt > intBytLen)

            Catch

            End Try

            Exit Function

        End Function

        Private Shared Function cntCharLen(ByVal iLen As Integer, ByVal iPos As Integer, ByVal byt() As Byte) As Integer

            Dim i As Integer
            Dim myByte As Byte
            Dim cntLen As Integer = 0
            Dim hexStr As String = Nothing
            Dim strHexKey As String = ""
            ' The sequence's bytes are joined into an upper-case hex key of two digits per byte.
            ' Prefixing "0" and keeping the last two characters pads single digits, so byte 5
            ' gives "05" and 0xC2 gives "C2".
            For i = 1 To iLen
                myByte = byt(iPos + i - 1)
                hexStr = "0" & myByte.ToString("X")
                strHexKey += hexStr.Substring(hexStr.Length - 2, 2)
            Next i
            ' The listed two-byte keys and the two three-byte ranges below weigh 1. Other
            ' three-byte sequences weigh 2, and other one- or two-byte sequences weigh 1.
            Select Case strHexKey
                Case "C2B4"		'「´」(アキュート・アクセント)
                    cntLen = 1
                Case "C2A8"		'「¨」(ダイエレシス)
                    cntLen = 1
                Case "C2B1"			'「±」(プラスマイナス記号)
                    cntLen = 1
                Case "C397"			'「×」(乗数記号)
                    cntLen = 1
                Case "C3B7"			'「÷」(除数記号)
                    cntLen = 1
                Case "C2B0"			'「°」(度記号) 
                    cntLen = 1
                Case "C2A7"			'「§」(節記号)
                    cntLen = 1
                Case "C2B6"			'「¶」(段落記号)
                    cntLen = 1
                Case Else
                    ' The key is read as hexadecimal and compared with inclusive bounds; a
                    ' three-byte key is at most FFFFFF and fits in Int32. For example, EFBDA5
                    ' falls in the first range and weighs 1, while E38182 falls in neither and
                    ' weighs 2.
                    If Convert.ToInt32("EFBDA1", 16) <= Convert.ToInt32(strHexKey, 16) AndAlso Convert.ToInt32(strHexKey, 16) <= Convert.ToInt32("EFBDBF", 16) Then
                        cntLen = 1
                    ElseIf Convert.ToInt32("EFBE80", 16) <= Convert.ToInt32(strHexKey, 16) AndAlso Convert.ToInt32(strHexKey, 16) <= Convert.ToInt32("EFBE9F", 16) Then
                        cntLen = 1
                    Else
                        'オーソドックス
                        Select Case iLen
                            Case 1
                                cntLen = 1
                            Case 2
                                cntLen = 1
                            Case 3
                                ' cntStrLen only passes iLen values of 1, 2 or 3, so one of these
                                ' cases always sets cntLen.
                                cntLen = 2
                        End Select
                    End If
            End Select
            Return cntLen
        End Function
#End Region

#Region "IsAscii (半角英数記号文字チェック)"
        Private Shared Function IsAscii(ByVal strCheckValue As String) As Boolean

            Dim bolRtn As Boolean = True
            Dim bytVal() As Byte
            Dim i As Integer

            bytVal = System.Text.Encoding.UTF8.GetBytes(strCheckValue)

            For i = 0 To bytVal.GetUpperBound(0)

                ' A Byte is never below 0, so only values above 127 fail. For an empty string the
                ' loop runs zero times and the result is True.
                If bytVal(i) < 0 Or bytVal(i) > 127 Then
                    bolRtn = False
                    Exit For
                End If

            Next i

            bytVal = Nothing

            Return bolRtn

        End Function
#End Region

        Private Shared Function isPatternFormat(ByVal strValue As String, ByVal strPattern As String) As Boolean
            ' The ^ and $ anchors force a match of the whole value, so a pattern with a top-level
            ' | must be parenthesised, or the anchors bind only to its first and last
            ' alternatives. In .NET, $ also matches before a final newline, so "12" followed by a
            ' newline passes "[0-9]*".
            Return System.Text.RegularExpressions.Regex.Match(strValue, "^" & strPattern & "$").Success
        End Function

#Region "IsMinLength (最小長チェック(文字単位))"
        Protected Shared Function IsMinLengthUTF8(ByVal strValue As String, ByVal strWSDLMinLength As String) As Boolean

            Try
                If strWSDLMinLength = "" Then
                    Return True
                End If
                '文字のバイト列を求める
                Dim tmpB As Byte() = System.Text.Encoding.GetEncoding("utf-8").GetBytes(strValue)
                ' Unlike IsMinLength, this compares the raw UTF-8 byte count, so "aあ" counts 4
                ' here instead of 3.
                If Convert.ToInt64(strWSDLMinLength) > tmpB.Length Then
                    Return False
                End If
                Return True

            Catch
                Return False
            End Try

        End Function
#End Region

#Region "IsMaxLength (最大長チェック(文字単位))"
        Protected Shared Function IsMaxLengthUTF8(ByVal strValue As String, ByVal strWSDLMaxLength As String) As Boolean

            Try
                If strWSDLMaxLength = "" Then
                    Return True
                End If
                '文字のバイト列を求める
                Dim tmpB As Byte() = System.Text.Encoding.GetEncoding("utf-8").GetBytes(strValue)
                ' A byte count equal to the limit passes; only a longer encoding fails, and a
                ' non-numeric limit returns False through the Catch.
                If Convert.ToInt64(strWSDLMaxLength) < tmpB.Length Then
                    Return False
                End If
                Return True

            Catch
                Return False
            End Try

        End Function
#End Region

    End Class
End Namespace
