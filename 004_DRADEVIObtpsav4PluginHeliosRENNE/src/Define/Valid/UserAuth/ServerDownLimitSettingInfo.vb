' Checks the server-down print, color, monochrome, box and collection limits, each only when its
' own enabled flag is set and only when the caller passes IsCheckServerDownLimitSettingInfo as
' True. Each limit string goes through four checks in order: not blank, accepted by
' Checker.IsNegativeNumber, at least 1, and at most its maximum; the first one that fails calls
' setErrorItem with that field's constant. The checks never return early, so one call can report
' an error for several fields. The Boolean result does not come from these checks directly: it is
' True whenever the shared Validater.ErrorLists has any entry, whoever added it.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.UserAuth
    Public Class ServerDownLimitSettingInfo
        Inherits CommonCheck

        Public Shared Function Valid(objCheckObject As DataObjectV719.Device.UserAuth.Parameter.CServerDownLimitSettingInfo, IsCheckServerDownLimitSettingInfo As Boolean) As Boolean
            ' Bounds are inclusive: 1 and 99999999 pass, while 0 and 100000000 fail. The box limit
            ' shares the minimum of 1 but has its own maximum of 1000.
            Dim PrintLimitMinimum As System.Decimal = 1
            Dim PrintLimitMaximum As System.Decimal = 99999999
            Dim BoxLimitMaximum As System.Decimal = 1000

            ' With this flag False no limit is examined, and the result depends only on what
            ' Validater.ErrorLists already holds.
            If IsCheckServerDownLimitSettingInfo Then
                If objCheckObject.isPrintLimit Then
                    ' 必須項目が設定されていません。
                    If objCheckObject.isPrintLimit AndAlso objCheckObject.PrintLimit.Trim = "" Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitNecessary)
                    ElseIf Not Checker.IsNegativeNumber(objCheckObject.PrintLimit) Then
                        '数値で入力してください。
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitNumeric)
                    ElseIf System.Convert.ToDecimal(objCheckObject.PrintLimit) < PrintLimitMinimum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitMinValue)
                    ElseIf System.Convert.ToDecimal(objCheckObject.PrintLimit) > PrintLimitMaximum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitMaxValue)
                    End If
                End If
                If objCheckObject.isPrintLimitColor Then
                    ' 必須項目が設定されていません。
                    If objCheckObject.isPrintLimitColor AndAlso objCheckObject.PrintLimitColor.Trim = "" Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitColorNecessary)
                    ElseIf Not Checker.IsNegativeNumber(objCheckObject.PrintLimitColor) Then
                        '数値で入力してください。
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitColorNumeric)
                    ElseIf System.Convert.ToDecimal(objCheckObject.PrintLimitColor) < PrintLimitMinimum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitColorMinValue)
                    ElseIf System.Convert.ToDecimal(objCheckObject.PrintLimitColor) > PrintLimitMaximum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitColorMaxValue)
                    End If
                End If
                If objCheckObject.isPrintLimitMonochrome Then
                    ' 必須項目が設定されていません。
                    If objCheckObject.isPrintLimitMonochrome AndAlso objCheckObject.PrintLimitMonochrome.Trim = "" Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitMonochromeNecessary)
                    ElseIf Not Checker.IsNegativeNumber(objCheckObject.PrintLimitMonochrome) Then
                        '数値で入力してください。
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitMonochromeNumeric)
                    ElseIf System.Convert.ToDecimal(objCheckObject.PrintLimitMonochrome) < PrintLimitMinimum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitMonochromeMinValue)
                    ElseIf System.Convert.ToDecimal(objCheckObject.PrintLimitMonochrome) > PrintLimitMaximum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.PrintLimitMonochromeMaxValue)
                    End If
                End If
                If objCheckObject.isBoxLimit Then
                    ' 必須項目が設定されていません。
                    If objCheckObject.isBoxLimit AndAlso objCheckObject.BoxLimit.Trim = "" Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.BoxLimitNecessary)
                    ElseIf Not Checker.IsNegativeNumber(objCheckObject.BoxLimit) Then
                        '数値で入力してください
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.BoxLimitNumeric)
                    ElseIf System.Convert.ToDecimal(objCheckObject.BoxLimit) < PrintLimitMinimum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.BoxLimitMinValue)
                    ElseIf System.Convert.ToDecimal(objCheckObject.BoxLimit) > BoxLimitMaximum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.BoxLimitMaxValue)
                    End If
                End If
                If objCheckObject.isCollectionLimit Then
                    ' 必須項目が設定されていません
                    If objCheckObject.isCollectionLimit AndAlso objCheckObject.CollectionLimit.Trim = "" Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.CollectionLimitNecessary)
                    ElseIf Not Checker.IsNegativeNumber(objCheckObject.CollectionLimit) Then
                        ' 数値で入力してください
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.CollectionLimitNumeric)
                    ElseIf System.Convert.ToDecimal(objCheckObject.CollectionLimit) < PrintLimitMinimum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.CollectionLimitMinValue)
                    ElseIf System.Convert.ToDecimal(objCheckObject.CollectionLimit) > PrintLimitMaximum Then
                        setErrorItem(Constant.Fixed.SERVERDOWNLIMIT.CollectionLimitMaxValue)
                    End If
                End If
            End If

            ' Here True signals that errors exist, the opposite sense of the other Valid methods
            ' in this folder, where True means the input passed.
            If Validater.ErrorLists.Count > 0 Then
                Return True
            End If

            Return False
        End Function
    End Class
End Namespace
