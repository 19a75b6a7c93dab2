' Checks the settings of a device's web service, print service, scan service and distributed scan
' against a fixed reference definition, and collects every failure rather than stopping at the
' first one. Each Valids overload takes one service object and reads only the matching section of
' CWebServiceSetting. Every value is passed to chkDefineItem with its definition entry, and each
' failure is reported through setErrorItem with a WEBSERVICE key naming the field. Each overload
' first clears Validater.ErrorLists, then runs its checks, and returns False when ErrorLists holds
' any entry.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' Every check method here is Shared and uses the list and status members inherited from
    ''' CommonCheck, so only one validation should run at a time. Starting a second call clears the
    ''' errors of the first.
    ''' </summary>
    Public Class WebService
        Inherits HeliosRENNEVOPh21MRPlugin.Define.Valid.Check.CommonCheck

        ''' <summary>
        ''' [機能]
        '''    Detailsチェック処理
        ''' </summary>
        ''' <param name="objCheckObject">WEBサービス</param>
        ''' <param name="objDefObject">固定参照テーブル</param>
        ''' <returns>True:検証OK, False:検証NG</returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(ByVal objCheckObject As CWebService, _
                                      ByVal objDefObject As Define.Objects.DeviceInfoDetail.CWebServiceSetting) As Boolean
            '全項目チェック
            Validater.ErrorLists.Clear()
            '有効/無効
            If chkDefineItem(objCheckObject.EnableSsl, objDefObject.WebService.EnableSsl) = False Then
                ' A failure here does not stop the method: every later field is still checked, so
                ' one call can report several keys.
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.WebService_EnableSsl)
            End If
            'フレンドリー名
            If chkDefineItem(objCheckObject.FriendlyName, objDefObject.WebService.FriendlyName) = False Then
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.WebService_FriendlyName)
            End If
            'サービス公開設定
            If chkDefineItem(objCheckObject.PublicationService, objDefObject.WebService.PublicationService) = False Then
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.WebService_PublicationService)
            End If
            'パスワード有効日数
            If chkDefineItem(objCheckObject.VerificationStrength.ExpirationDate, objDefObject.WebService.VerificationStrength.ExpirationDate) = False Then
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.WebService_ExpirationDate)
            End If
            'キーを用いた装置への接続
            If chkDefineItem(objCheckObject.VerificationStrength.KeyDirections, objDefObject.WebService.VerificationStrength.KeyDirections) = False Then
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.WebService_KeyDirections)
            End If
            'チェーン
            If chkDefineItem(objCheckObject.VerificationStrength.Chain, objDefObject.WebService.VerificationStrength.Chain) = False Then
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.WebService_Chain)
            End If
            '失効確認
            If chkDefineItem(objCheckObject.VerificationStrength.LapseConfirmation, objDefObject.WebService.VerificationStrength.LapseConfirmation) = False Then
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.WebService_LapseConfirmation)
            End If

            'フレンドリー名 必須チェック 
            If objCheckObject.FriendlyName.Trim() = "" Then
                ' The required check runs after the definition check for the same field, so an
                ' invalid blank name can add the FriendlyName key twice. FriendlyName must not be
                ' Nothing, because Trim is called on it. A value of only spaces, such as "   ",
                ' trims to "" and fails.
                ErrorStatus = HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.Necessary
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.WebService_FriendlyName)
            End If

            ' The result depends only on whether anything was recorded. Seven definition failures
            ' and one required failure all give the same False.
            If ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' [機能]
        '''    Detailsチェック処理
        ''' </summary>
        ''' <param name="objCheckObject">印刷サービス</param>
        ''' <param name="objDefObject">固定参照テーブル</param>
        ''' <returns>True:検証OK, False:検証NG</returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(ByVal objCheckObject As CPrintService, _
                                      ByVal objDefObject As Define.Objects.DeviceInfoDetail.CWebServiceSetting) As Boolean

            ' The print service is checked on its own, with a fresh error list, not combined with
            ' the web service result.
            Validater.ErrorLists.Clear()

            '有効/無効
            If chkDefineItem(objCheckObject.Enable, objDefObject.PrintService.Enable) = False Then
                ' Enable is checked even when the service is off. Only the fields below depend on
                ' IsEnable.
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.PrintService_Enable)
            End If

            'メニューが有効な時
            If objCheckObject.IsEnable = True Then

                'プリンタ名
                If chkDefineItem(objCheckObject.PrinterName, objDefObject.PrintService.PrinterName) = False Then
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.PrintService_PrinterName)
                End If

                ' This check runs only while the print service is enabled. With IsEnable False and
                ' PrinterName set to "", no error is added here, and the method returns True if
                ' the Enable check passed.
                If objCheckObject.PrinterName.Trim() = "" Then
                    'プリンタ名 必須チェック
                    ErrorStatus = HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.Necessary
                    ' ErrorStatus is assigned first, so it is already Necessary when setErrorItem
                    ' runs. This method never resets it, so the value stays after the call.
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.PrintService_PrinterName)
                End If

                '設置場所
                If chkDefineItem(objCheckObject.PlaceName, objDefObject.PrintService.PlaceName) = False Then
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.PrintService_PlaceName)
                End If

                '機器情報
                If chkDefineItem(objCheckObject.PrinterInfo, objDefObject.PrintService.PrinterInfo) = False Then
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.PrintService_PrinterInfo)
                End If

                'WSD印刷
                If chkDefineItem(objCheckObject.WsdPrint, objDefObject.PrintService.WsdPrint) = False Then
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.PrintService_WsdPrint)
                End If
            End If

            ' Unlike PrinterName, PlaceName and PrinterInfo have no required check, so blank
            ' values reach this point without an error from them.
            If ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' [機能]
        '''    Detailsチェック処理
        ''' </summary>
        ''' <param name="objCheckObject">スキャンサービス</param>
        ''' <param name="objDefObject">固定参照テーブル</param>
        ''' <returns>True:検証OK, False:検証NG</returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(ByVal objCheckObject As CScanService, _
                                      ByVal objDefObject As Define.Objects.DeviceInfoDetail.CWebServiceSetting) As Boolean

            ' Scan validation follows the print pattern, but it requires more fields.
            Validater.ErrorLists.Clear()
            '有効/無効
            If chkDefineItem(objCheckObject.Enable, objDefObject.ScanService.Enable) = False Then
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.ScanService_Enable)
            End If

            'メニューが有効な時
            If objCheckObject.IsEnable = True Then

                'スキャナー名
                If chkDefineItem(objCheckObject.ScannerName, objDefObject.ScanService.ScannerName) = False Then
                    ' ScannerName, PlaceName and ScannerInfo each get a definition check followed
                    ' by a required check. One blank field can therefore add its key twice.
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.ScanService_ScannerName)
                End If

                'スキャナー名 必須チェック
                If objCheckObject.ScannerName.Trim() = "" Then
                    ' ScannerName must not be Nothing while the service is enabled, since Trim is
                    ' called on it.
                    ErrorStatus = HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.Necessary
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.ScanService_ScannerName)
                End If

                '設置場所
                If chkDefineItem(objCheckObject.PlaceName, objDefObject.ScanService.PlaceName) = False Then
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.ScanService_PlaceName)
                End If

                '設置場所 必須チェック
                If objCheckObject.PlaceName.Trim() = "" Then
                    ' Each required failure sets ErrorStatus to Necessary again. Nothing here sets
                    ' it back between checks.
                    ErrorStatus = HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.Necessary
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.ScanService_PlaceName)
                End If

                '機器情報
                If chkDefineItem(objCheckObject.ScannerInfo, objDefObject.ScanService.ScannerInfo) = False Then
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.ScanService_ScannerInfo)
                End If

                '機器情報 必須チェック
                If objCheckObject.ScannerInfo.Trim() = "" Then
                    ' ScannerInfo is required only for scanning. In the print overload the
                    ' matching PrinterInfo may be blank.
                    ErrorStatus = HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.Necessary
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.ScanService_ScannerInfo)
                End If

                'タイムアウト
                If chkDefineItem(objCheckObject.TimeOut, objDefObject.ScanService.TimeOut) = False Then
                    ' TimeOut gets only the definition check and no required check, since it is
                    ' not a string trimmed here.
                    setErrorItem(Define.Constant.Fixed.WEBSERVICE.ScanService_TimeOut)
                End If
            End If

            ' If IsEnable is False, only the Enable result can make this count non-zero.
            If ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' [機能]
        '''    Detailsチェック処理
        ''' </summary>
        ''' <param name="objCheckObject">DistributedScanSetting</param>
        ''' <param name="objDefObject">固定参照テーブル</param>
        ''' <returns>True:検証OK, False:検証NG</returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(ByVal objCheckObject As CDistributedScanSetting, _
                                      ByVal objDefObject As Define.Objects.DeviceInfoDetail.CWebServiceSetting) As Boolean
            '全項目チェック
            Validater.ErrorLists.Clear()
            '有効/無効
            If chkDefineItem(objCheckObject.Enable, objDefObject.DistributedScanSetting.Enable) = False Then
                ' Distributed scan has just one field, so the method returns False exactly when
                ' this Enable check fails.
                setErrorItem(Define.Constant.Fixed.WEBSERVICE.DistributedScanSetting_Enable)
            End If

            ' The count test is kept in the same form as in the other overloads, even though only
            ' one key can be added above.
            If ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function
    End Class
End Namespace
