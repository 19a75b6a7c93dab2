' Turns validation error statuses into resource key names and checks the box and FTP-port parts of
' an address setting. Each check that fails writes the error status and the item abbreviation into
' the shared Define.Validater state. It also passes the resource key back by reference and returns
' False. Passing checks leave the shared state untouched, so values from an earlier failure remain
' there. ToResource can also rewrite the caller's format-pattern text.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Resources
Namespace Utility
    ''' <summary>
    ''' Validate Setting/MFPData value
    ''' </summary>
    Public Class CValidateError
        ''' <summary>
        ''' Type of Object will validate
        ''' </summary>
        Public Enum ObjectType
            Abbr = 0
            ProgramKey
        End Enum
        ''' -- Function --
        ''' --------------------------------------------------------------------------------
        ''' <summary> 
        ''' Function convert from ErrorStatus to error text in resource (EN/DE/FR..) file
        ''' </summary>
        '''--------------------------------------------------------------------------------
        Public Shared Function ToResource(ByVal enmErrorStatus As Fixed.ERR_STATUS, ByRef strFormatPatternValue As String) As String
            ' Any status without a Case here returns an empty key.
            Dim strResource As String = ""
            Select Case enmErrorStatus
                Case Fixed.ERR_STATUS.Necessary
                    strResource = "ValidateError_Neccesary"
                Case Fixed.ERR_STATUS.MinLength
                    ' MinLength, MinValue, MaxValue and Type all share the InputArea key, so the
                    ' message alone does not say which bound failed.
                    strResource = "ValidateError_InputArea"
                Case Fixed.ERR_STATUS.MaxLength
                    strResource = "ValidateError_OverLength"
                Case Fixed.ERR_STATUS.MinValue
                    strResource = "ValidateError_InputArea"
                Case Fixed.ERR_STATUS.MaxValue
                    strResource = "ValidateError_InputArea"
                Case Fixed.ERR_STATUS.Type
                    strResource = "ValidateError_InputArea"
                Case Fixed.ERR_STATUS.Numeric
                    strResource = "ValidateError_InputNumeric"
                Case Fixed.ERR_STATUS.EnumValue
                    strResource = "ValidateError_OutofEnum"
                Case Fixed.ERR_STATUS.FormatPattern
                    ' An empty pattern selects the generic format message. Any pattern text
                    ' selects the unavailable-or-used message and is left in place for the caller
                    ' to insert.
                    If strFormatPatternValue = "" Then
                        strResource = "ValidateError_Format"
                    Else
                        strResource = "ValidateError_Unavailable_Used"
                    End If

                Case Fixed.ERR_STATUS.System
                    strResource = "ValidateError_ErrorInput"
                Case Fixed.ERR_STATUS.TRACK_NAME_WORD
                    strResource = "ValidateError_TrackNameWord"
                    ' This overwrites the caller's pattern through ByRef with the reserved words,
                    ' so the message can list them. The user-name case below does the same.
                    strFormatPatternValue = "Public, BoxAdmin, Admin"
                Case Fixed.ERR_STATUS.USER_NAME_WORD
                    strResource = "ValidateError_UserNameWord"
                    strFormatPatternValue = "Public, BoxAdmin, Admin"
                Case Fixed.ERR_STATUS.Duplicat
                    strResource = "ValidateError_Duplicate"
                Case Fixed.ERR_STATUS.CheckPassword
                    strResource = "ValidateError_PasswordNotMatch"
                Case Fixed.ERR_STATUS.PasswordAgreement
                    strResource = "ValidateError_PasswordAgreement"
                Case Fixed.ERR_STATUS.TimeFormat
                    strResource = "ValidateError_TimeFormat"
                Case Fixed.ERR_STATUS.AuthSystemSetting
                    strResource = "ValidateError_AuthSystemSetting"
                Case Fixed.ERR_STATUS.StrFixLength
                    strResource = "ValidateError_StrFixLength"
                Case Fixed.ERR_STATUS.EmpowermentAuthorityCombinationUnmatch
                    strResource = "ValidateError_EmpowermentAuthorityCombinationUnmatch"
            End Select
            Return strResource
        End Function
        ''' <summary>
        '''  [3.1.31.WebPageSetup] [管理対象デバイス＞プロパティ＞[IT6 Ph2 User Deployment][ITC_DEP]]
        ''' </summary>
        ''' <param name="objAddressInfo"></param>
        ''' <param name="strErrorResource"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CheckNeccesaryBox(ByVal objAddressInfo As CAddressInfo, ByRef strErrorResource As String, ByVal blnUseBoxID As Boolean) As Boolean
            ' With box IDs, the ID must be non-blank and not "0" after trimming, so " 0 " fails as
            ' Necessary. Without box IDs, the name must be non-blank. A Nothing ID or name throws
            ' on Trim.
            If blnUseBoxID Then
                If objAddressInfo.BoxMode.BoxID.Trim = "" OrElse _
                      "0".Equals(objAddressInfo.BoxMode.BoxID.Trim) Then
                    Define.Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_BoxID
                    Define.Validater.ErrorStatus = Fixed.ERR_STATUS.Necessary
                    strErrorResource = "ValidateError_Neccesary"
                    Return False
                End If
            Else
                If objAddressInfo.BoxMode.Name.Trim = "" Then
                    Define.Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_Name
                    Define.Validater.ErrorStatus = Fixed.ERR_STATUS.Necessary
                    strErrorResource = "ValidateError_Neccesary"
                    Return False
                End If
                ' A password is required only when both automatic format conversion and SMB
                ' encryption are on. A password of only spaces counts as missing.
                If objAddressInfo.BoxMode.IsGenFormatAutoCnv AndAlso objAddressInfo.BoxMode.IsSmbEncryption Then
                    If String.Empty.Equals(objAddressInfo.BoxMode.Password.Trim) Or "".Equals(objAddressInfo.BoxMode.Password.Trim) Then
                        Define.Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_Password
                        Define.Validater.ErrorStatus = Fixed.ERR_STATUS.Necessary
                        strErrorResource = "ValidateError_Neccesary"
                        Return False
                    End If
                End If
            End If
            ' Success changes neither the ByRef resource key nor the shared Validater state.
            Return True
        End Function
        ''' <summary>
        ''' Validate value of PortNumber Ftp
        ''' [3.1.31.9.11]
        ''' </summary>
        ''' <param name="objAddressInfo"></param>
        ''' <param name="strErrorResource"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function CheckPortNumberFtp(ByVal objAddressInfo As CAddressInfo, ByRef strErrorResource As String, ByVal objDefineItem As CDefineItem) As Boolean
            ' A value that parses as an Int32 is compared with the item's Min and then its Max,
            ' all converted to Int32. Example: with Min 1 and Max 65535, "0" fails MinValue and
            ' "70000" fails MaxValue.
            If IsNumeric(objAddressInfo.FtpServerMode.PortNo) Then
                'Min Value validate
                If Convert.ToInt32(objAddressInfo.FtpServerMode.PortNo) < Convert.ToInt32(objDefineItem.Min) Then
                    ' The ErrorStatus is set before ErrorItem_ABBR here, the reverse of the box
                    ' checks; both are set before returning.
                    Define.Validater.ErrorStatus = Fixed.ERR_STATUS.MinValue
                    Define.Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                    strErrorResource = "ValidateError_InputArea"
                    Return False
                End If
                'Max Value validate
                If Convert.ToInt32(objAddressInfo.FtpServerMode.PortNo) > Convert.ToInt32(objDefineItem.Max) Then
                    Define.Validater.ErrorStatus = Fixed.ERR_STATUS.MaxValue
                    Define.Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                    strErrorResource = "ValidateError_InputArea"
                    Return False
                End If
            Else
                ' A blank value sets the Necessary error and fails only when the item is required;
                ' otherwise it passes. Any other text is reported as a Type error with
                ' ValidateError_ErrorInput.
                If objAddressInfo.FtpServerMode.PortNo.Trim = "" Then
                    ' A Nothing PortNo fails the numeric test and then throws on Trim.
                    If objDefineItem.Necessary Then
                        Define.Validater.ErrorStatus = Fixed.ERR_STATUS.Necessary
                        Define.Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                        strErrorResource = "ValidateError_Neccesary"
                    Else
                        Return True
                    End If
                Else
                    ' Non-integer text lands here. For example, "21a", "21.0" and "99999999999"
                    ' (too large for Int32) are reported as a Type error rather than a range
                    ' error.
                    Define.Validater.ErrorStatus = Fixed.ERR_STATUS.Type
                    Define.Validater.ErrorItem_ABBR = Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                    strErrorResource = "ValidateError_ErrorInput"
                End If
                ' Both the required-but-blank case and the Type case fall through to this single
                ' False.
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' Check Number
        ''' </summary>
        ''' <param name="sCheck"></param>
        ''' <returns>True if Number - False if Other</returns>
        ''' <remarks></remarks>
        Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
            ' Integer.TryParse follows the current culture. The parsed number is discarded and only
            ' the success flag is used.
            Dim strResult As Integer = 0
            ' Unqualified IsNumeric calls in this class resolve to this private method, not the
            ' Visual Basic runtime function. The default integer style accepts surrounding spaces
            ' and a leading sign, so " -5 " counts as numeric and then fails MinValue when Min is
            ' above -5. Decimals, thousands separators and values outside the Int32 range are
            ' rejected.
            Return Integer.TryParse(sCheck, strResult)
        End Function

    End Class
End Namespace
