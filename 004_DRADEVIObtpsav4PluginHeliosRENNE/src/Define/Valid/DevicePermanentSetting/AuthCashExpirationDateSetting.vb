' Validates the authentication-cash expiration settings of an auth-mode object, and does nothing
' unless cash authentication is on. Two values go through a required check, a numeric check and a
' range check, in that order: the cash expiration date and the server reconnect interval. Failures
' are written to the shared Validater state inherited through CommonCheck. The status and
' data-item fields are overwritten by each failure, so after several failures they describe the
' last one. The result is read from Validater.ErrorLists.
Imports DRADEVIO.bt.psa.v4
Imports DataObject = DRADEVIO.bt.psa.v4.DataObjectV719
Imports BaseDef = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports Objs = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting
Imports Chk = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DevicePermanentSetting
    Public Class AuthCashExpirationDateSetting
        Inherits Check.CommonCheck

#Region "Method"

        ''' <summary>
        ''' Returns True when ErrorLists is empty after the checks. With cash authentication off, no
        ''' check runs, so the list cleared below stays empty and the result is True.
        ''' </summary>
        Shared Function Valids(ByVal objCheckObject As DataObject.Device.UserAuth.Parameter.CAuthMode, _
                               ByVal objDefObject As Objs.CAuthCashExpirationDate) As Boolean

            ' Only ErrorLists is reset per call; ErrorStatus and ErrorItem_AUTHCASHDATA keep
            ' earlier values until a failure here overwrites them.
            Validater.ErrorLists.Clear()

            ' The limits are strings because they are handed straight to the Checker's
            ' IsMaxDecimal and IsMinDecimal. Both values share the lower bound of 1.
            Dim minValue As String = "1"
            Dim maxValue As String = "999"
            Dim maxIntervalTime As String = "1440"  '24 hours
            ' These flags go False when a value is blank, so the numeric and range checks below
            ' skip it and a blank value yields a single Necessary error.
            Dim chkExpirationDate As Boolean = True
            Dim chkInterval As Boolean = True

            If objCheckObject.IsAuthenticationCash Then
                ' The values are trimmed before this test, so whitespace-only input fails here.
                ' Because Trim is called, CashExpirationDate and IntervalTime must not be Nothing
                ' while cash authentication is on.
                If Not Chk.Checker.IsNecessary(objCheckObject.CashExpirationDate.Trim(), True) Then
                    Validater.ErrorStatus = BaseDef.ERR_STATUS.Necessary
                    Validater.ErrorItem_AUTHCASHDATA = BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate
                    setErrorItem(BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate)
                    chkExpirationDate = False
                End If

                If Not Chk.Checker.IsNecessary(objCheckObject.ServerReconnectSetting.IntervalTime.Trim(), True) Then
                    Validater.ErrorStatus = BaseDef.ERR_STATUS.Necessary
                    Validater.ErrorItem_AUTHCASHDATA = BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting
                    setErrorItem(BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting)
                    chkInterval = False
                End If

                If chkExpirationDate = True Then
                    ' A value that fails this numeric check still goes on to the range check
                    ' below, so one field can reach setErrorItem twice.
                    If Not Chk.Checker.IsNegativeNumber(objCheckObject.CashExpirationDate) Then
                        Validater.ErrorStatus = BaseDef.ERR_STATUS.Numeric
                        Validater.ErrorItem_AUTHCASHDATA = BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate
                        setErrorItem(BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate)
                    End If
                End If

                If chkInterval = True Then
                    If Not Chk.Checker.IsNegativeNumber(objCheckObject.ServerReconnectSetting.IntervalTime) Then
                        Validater.ErrorStatus = BaseDef.ERR_STATUS.Numeric
                        Validater.ErrorItem_AUTHCASHDATA = BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting
                        setErrorItem(BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting)
                    End If
                End If

                If chkExpirationDate = True Then
                    ' Max is tested before min, and ElseIf allows only one range error per value.
                    ' For example, "0" passes the 999 maximum, then fails the minimum of 1 and
                    ' sets MinValue.
                    If Not Chk.Checker.IsMaxDecimal(objCheckObject.CashExpirationDate, maxValue) Then
                        Validater.ErrorStatus = BaseDef.ERR_STATUS.MaxValue
                        Validater.ErrorItem_AUTHCASHDATA = BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate
                        setErrorItem(BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate)
                    ElseIf Not Chk.Checker.IsMinDecimal(objCheckObject.CashExpirationDate, minValue) Then
                        Validater.ErrorStatus = BaseDef.ERR_STATUS.MinValue
                        Validater.ErrorItem_AUTHCASHDATA = BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate
                        setErrorItem(BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate)
                    End If
                End If

                If chkInterval = True Then
                    ' The interval uses the 1440 ceiling instead of 999: "1500" sets MaxValue and
                    ' skips the minimum test, while "1440" passes both.
                    If Not Chk.Checker.IsMaxDecimal(objCheckObject.ServerReconnectSetting.IntervalTime, maxIntervalTime) Then
                        Validater.ErrorStatus = BaseDef.ERR_STATUS.MaxValue
                        Validater.ErrorItem_AUTHCASHDATA = BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting
                        setErrorItem(BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting)
                    ElseIf Not Chk.Checker.IsMinDecimal(objCheckObject.ServerReconnectSetting.IntervalTime, minValue) Then
                        Validater.ErrorStatus = BaseDef.ERR_STATUS.MinValue
                        Validater.ErrorItem_AUTHCASHDATA = BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting
                        setErrorItem(BaseDef.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting)
                    End If
                End If

            End If

            Return Validater.ErrorLists.Count = 0

        End Function

#End Region

    End Class

End Namespace
