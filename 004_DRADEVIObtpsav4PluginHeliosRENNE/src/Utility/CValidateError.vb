' Maps validation error statuses to message resource keys and checks address box and FTP port
' settings. The check functions report a failure in three ways: they set the shared
' Define.Validater.ErrorStatus and ErrorItem_ABBR, set strErrorResource, and return False. The
' order of the checks decides which single error is reported when several apply, because each
' check returns at its first failure.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant

Namespace Utility
Public Class CValidateError

    Public Enum ObjectType
        Abbr
        ProgramKey
    End Enum

    ''' <summary>
    ''' IHeliosRENNEVOPh21MRXmlParserの返却値の変換
    ''' </summary>
    Public Shared Function ToResource(ByVal enmErrorStatus As Fixed.ERR_STATUS,
                                      ByRef strFormatPatternValue As String) As String
        ' A status with no matching Case returns an empty string. strFormatPatternValue is only
        ' read for FormatPattern and only overwritten for the two reserved-word statuses; every
        ' other status leaves it untouched.
        Dim strResource As String = ""
        Select Case enmErrorStatus
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.Necessary
                strResource = "ValidateError_Neccesary"
            ' Length-minimum, value-range and type errors all share one "input area" key, while a
            ' MaxLength error gets its own over-length key.
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.MinLength, Fixed.ERR_STATUS.MinValue, Fixed.ERR_STATUS.MaxValue, Fixed.ERR_STATUS.Type
                strResource = "ValidateError_InputArea"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.MaxLength
                strResource = "ValidateError_OverLength"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.Numeric
                strResource = "ValidateError_InputNumeric"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.EnumValue
                strResource = "ValidateError_OutofEnum"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.FormatPattern
                ' An empty pattern value selects the generic format key, and any non-empty text
                ' selects the "unavailable, used" key. In VB a Nothing string also compares equal
                ' to "" here.
                If strFormatPatternValue = "" Then
                    strResource = "ValidateError_Format"
                Else
                    strResource = "ValidateError_Unavailable_Used"
                End If
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.System
                strResource = "ValidateError_ErrorInput"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.TRACK_NAME_WORD
                strResource = "ValidateError_TrackNameWord"
                ' The reserved-word list is returned through the ByRef argument, so callers such
                ' as Validator can store it for formatting the message.
                strFormatPatternValue = "Public, BoxAdmin, Admin"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.USER_NAME_WORD
                strResource = "ValidateError_UserNameWord"
                strFormatPatternValue = "Public, BoxAdmin, Admin"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.Duplicat
                strResource = "ValidateError_Duplicate"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.CheckPassword
                strResource = "ValidateError_PasswordNotMatch"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.PasswordAgreement
                strResource = "ValidateError_PasswordAgreement"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.TimeFormat
                strResource = "ValidateError_TimeFormat"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.AuthSystemSetting
                strResource = "ValidateError_AuthSystemSetting"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.StrFixLength
                strResource = "ValidateError_StrFixLength"
            Case DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.ERR_STATUS.EmpowermentAuthorityCombinationUnmatch
                strResource = "ValidateError_EmpowermentAuthorityCombinationUnmatch"
        End Select
        Return strResource
    End Function

    ''' <summary>
    ''' ボックス番号と管理名称のエラーチェックを行う。
    ''' </summary>
    ''' <param name="objAddressInfo">データ情報</param>
    ''' <param name="strErrorResource">エラーリソース</param>
    ''' <returns>True:成功 / False:失敗</returns>
    Public Shared Function CheckNeccesaryBox(ByVal objAddressInfo As DataObjectV719.Device.Address.Parameter.CAddressInfo, ByRef strErrorResource As String, ByVal blnUseBoxID As Boolean) As Boolean

        ' With blnUseBoxID True, only the box ID is checked. It fails when blank or exactly "0"
        ' after trimming, so " 0 " fails while "00" passes because the test is a string
        ' comparison. With blnUseBoxID False, the name is checked first, then the password, and
        ' the password only when automatic format conversion and SMB encryption are both on.
        ' BoxID, Name and Password must be non-Nothing, since Trim is called on them.
        Select Case blnUseBoxID
            Case True
                If objAddressInfo.BoxMode.BoxID.Trim = "" OrElse "0".Equals(objAddressInfo.BoxMode.BoxID.Trim()) Then
                    Define.Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_BoxID
                    Define.Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Necessary
                    strErrorResource = "ValidateError_Neccesary"
                    Return False
                End If
            Case False
                If objAddressInfo.BoxMode.Name.Trim = "" Then
                    Define.Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_Name
                    Define.Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Necessary
                    strErrorResource = "ValidateError_Neccesary"
                    Return False
                End If

                If objAddressInfo.BoxMode.IsGenFormatAutoCnv Then
                    If objAddressInfo.BoxMode.IsSmbEncryption Then
                        ' Both operands compare against the empty string, so this is a single
                        ' blank-password test.
                        If String.Empty.Equals(objAddressInfo.BoxMode.Password.Trim()) Or "".Equals(objAddressInfo.BoxMode.Password.Trim()) Then
                            Define.Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_Password
                            Define.Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Necessary
                            strErrorResource = "ValidateError_Neccesary"
                            Return False
                        End If
                    End If
                End If
        End Select

        Return True
    End Function

    ''' <summary>
    ''' Ftpのポート番号のエラーチェックを行う。
    ''' </summary>
    ''' <param name="objAddressInfo">データ情報</param>
    ''' <param name="strErrorResource">エラーリソース</param>
    ''' <returns>True:成功 / False:失敗</returns>
    Public Shared Function CheckPortNumberFtp(ByVal objAddressInfo As DataObjectV719.Device.Address.Parameter.CAddressInfo, ByRef strErrorResource As String, ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem) As Boolean
        'ポート番号 
        Dim intPortNo As Integer
        ' An integer is range-checked against the define item's Min and Max, which are converted
        ' with Convert.ToInt32. For example, with Min 1 and Max 100, "0" fails with MinValue,
        ' "101" fails with MaxValue and "21" passes. TryParse also accepts surrounding spaces, so
        ' " 21 " passes too.
        If Integer.TryParse(objAddressInfo.FtpServerMode.PortNo, intPortNo) Then
            If intPortNo < Convert.ToInt32(objDefineItem.Min) Then
                'MINチェック
                Define.Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.MinValue
                Define.Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                strErrorResource = "ValidateError_InputArea"
                Return False
            End If
            If intPortNo > Convert.ToInt32(objDefineItem.Max) Then
                'MAXチェック
                Define.Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.MaxValue
                Define.Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                strErrorResource = "ValidateError_InputArea"
                Return False
            End If
        Else
            '数値ではない場合。
            If objAddressInfo.FtpServerMode.PortNo.Trim = "" Then
                ' A blank port sets error details and fails only when the item is marked necessary.
                ' Otherwise it passes.
                If objDefineItem.Necessary Then
                    Define.Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Necessary
                    Define.Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                    strErrorResource = "ValidateError_Neccesary"
                Else
                    Return True
                End If
            Else
                ' Non-blank text that is not an Integer lands here, such as "21.5" or a number too
                ' large for Integer. That text is reported as a type error, not as MaxValue.
                Define.Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Type
                Define.Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                strErrorResource = "ValidateError_ErrorInput"
            End If
            ' Reached both for a blank port that is marked necessary and for non-numeric text;
            ' both leave their details on the shared validator before failing.
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Accepts any text that Double.TryParse reads, including decimals and exponents, which makes
    ''' it broader than the Integer parse used for the port check.
    ''' </summary>
    Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
        Dim dNum As Double = 0
        Return Double.TryParse(sCheck, dNum)
    End Function
End Class
End Namespace
