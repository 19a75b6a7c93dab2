Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Valid.Check
    ''' <summary>
    ''' Base of the area checks (Define/Valid/**) and of Validater. It holds the shared result of
    ''' the last check (ErrorLists, ErrorStatus, ErrorArrayPoint, ErrorFormatPatternValue, the
    ''' ErrorItem_* of the areas that report a single item) and checks one value against its
    ''' definition item.
    ''' </summary>
    Public Class CommonCheck
        Inherits Checker

        ''' <summary>ErrorListItem entries recorded by setErrorItem.</summary>
        Public Shared ErrorLists As New ArrayList
        ''' <summary>Why the last check failed.</summary>
        Public Shared ErrorStatus As Fixed.ERR_STATUS
        ''' <summary>Row of a list the failing item belongs to.</summary>
        Public Shared ErrorArrayPoint As Integer
        ''' <summary>Characters of the value that the pattern did not allow (filled by setPatternUnMatch).</summary>
        Public Shared ErrorFormatPatternValue As String = ""
        ''' <summary>The definition item the last chkDefineItem found broken (Nothing when it passed); setErrorItem hands it on.</summary>
        Public Shared FailedDefineItem As CDefineItem

        Public Shared ErrorItem_ABBR As Fixed.ABBR
        Public Shared ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING As Fixed.ADDRESSRANGE
        Public Shared ErrorItem_AUTHCASHDATA As Fixed.AUTH_CASHDATA_LIST
        Public Shared ErrorItem_AUTH_COUNTER As Fixed.AUTH_COUNTER
        Public Shared ErrorItem_AUTH_SETTING As Fixed.AUTH_SETTING
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO As Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO As Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO As Fixed.AUTH_SETTING_SERVER_GROUP_INFO
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO As Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO As Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO
        Public Shared ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO As Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO
        Public Shared ErrorItem_AUTH_USER_SETTING As Fixed.AUTH_USER_SETTING
        Public Shared ErrorItem_FAX As Fixed.FAX
        Public Shared ErrorItem_MAIL_RECEIVE_SMTP As Fixed.MAIL_RECEIVE_SMTP
        Public Shared ErrorItem_SCAN As Fixed.SCAN
        Public Shared ErrorItem_SYSTEM As Fixed.SYSTEM
        Public Shared ErrorItem_TCPIP_GENERAL_IPSEC As Fixed.TCPIP_GENERAL_IPSEC
        Public Shared ErrorItem_TRACK_COUNTER As Fixed.TRACK_COUNTER
        Public Shared ErrorItem_TRACK_SETTING As Fixed.TRACK_SETTING
        Public Shared ErrorItem_WEBDAVSERVER As Fixed.WEBDAVSERVER

        ''' <summary>
        ''' Checks one value against its definition item. Returns False and sets ErrorStatus (and
        ''' ErrorFormatPatternValue for a pattern) when the value breaks a rule; an item with
        ''' ItemCheck off passes, and an empty value that is not required passes the other rules.
        ''' </summary>
        Public Shared Function chkDefineItem(ByVal strValue As String, ByVal objDefineItem As CDefineItem) As Boolean
            Dim blnResult As Boolean = chkItemRules(strValue, objDefineItem)
            FailedDefineItem = If(blnResult, Nothing, objDefineItem)
            Return blnResult
        End Function

        Private Shared Function chkItemRules(ByVal strValue As String, ByVal objDefineItem As CDefineItem) As Boolean
            ErrorFormatPatternValue = ""
            If objDefineItem Is Nothing OrElse objDefineItem.ItemCheck = False Then
                Return True
            End If
            If strValue Is Nothing Then strValue = ""

            If Not IsNecessary(strValue, objDefineItem.Necessary) Then
                ErrorStatus = Fixed.ERR_STATUS.Necessary
                Return False
            End If
            If strValue = "" Then
                Return True
            End If

            If Not chkType(strValue, objDefineItem.TypeName) Then
                Return False
            End If

            Dim blnLength As Boolean
            If objDefineItem.TypeName = "utf83" Then
                blnLength = IsMinLengthUTF8(strValue, objDefineItem.MinLength)
            Else
                blnLength = IsMinLength(strValue, objDefineItem.MinLength)
            End If
            If Not blnLength Then
                ErrorStatus = Fixed.ERR_STATUS.MinLength
                Return False
            End If
            If objDefineItem.TypeName = "utf83" Then
                blnLength = IsMaxLengthUTF8(strValue, objDefineItem.MaxLength)
            Else
                blnLength = IsMaxLength(strValue, objDefineItem.MaxLength)
            End If
            If Not blnLength Then
                ErrorStatus = Fixed.ERR_STATUS.MaxLength
                Return False
            End If

            If objDefineItem.Min <> "" OrElse objDefineItem.Max <> "" Then
                If Not IsType_Decimal(strValue) Then
                    ErrorStatus = Fixed.ERR_STATUS.Numeric
                    Return False
                End If
                If Not IsMinDecimal(strValue, objDefineItem.Min) Then
                    ErrorStatus = Fixed.ERR_STATUS.MinValue
                    Return False
                End If
                If Not IsMaxDecimal(strValue, objDefineItem.Max) Then
                    ErrorStatus = Fixed.ERR_STATUS.MaxValue
                    Return False
                End If
            End If

            If Not IsEnumMatch(strValue, objDefineItem.EnumValue) Then
                ErrorStatus = Fixed.ERR_STATUS.EnumValue
                Return False
            End If

            If Not IsPatternMatch(strValue, objDefineItem.FormatPattern) Then
                ErrorStatus = Fixed.ERR_STATUS.FormatPattern
                setPatternUnMatch(strValue, objDefineItem.FormatPattern)
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' Checks the value against the schema type of the item: a number that does not parse is
        ''' Numeric, one outside the type's range is Type; an unknown type name passes.
        ''' </summary>
        Private Shared Function chkType(ByVal strValue As String, ByVal strTypeName As String) As Boolean
            Dim blnNumber As Boolean = True
            Dim blnRange As Boolean = True
            Select Case strTypeName
                Case "boolean"
                    If Not IsType_Boolean(strValue) Then
                        ErrorStatus = Fixed.ERR_STATUS.Type
                        Return False
                    End If
                    Return True
                Case "byte"
                    blnNumber = IsNegativeNumber(strValue) : blnRange = IsType_Byte(strValue)
                Case "short"
                    blnNumber = IsNegativeNumber(strValue) : blnRange = IsType_Short(strValue)
                Case "int", "integer", "long"
                    blnNumber = IsNegativeNumber(strValue) : blnRange = IsType_Long(strValue)
                Case "unsignedShort"
                    blnNumber = IsNegativeNumber(strValue) : blnRange = IsType_UnsignedShort(strValue)
                Case "unsignedInt"
                    blnNumber = IsNegativeNumber(strValue) : blnRange = IsType_UnsignedInt(strValue)
                Case "unsignedLong", "nonNegativeInteger"
                    blnNumber = IsNegativeNumber(strValue) : blnRange = IsType_UnsignedLong(strValue)
                Case "float"
                    blnNumber = IsType_Float(strValue)
                Case "double"
                    blnNumber = IsType_Double(strValue)
                Case "decimal"
                    blnNumber = IsType_Decimal(strValue)
            End Select
            If Not blnNumber Then
                ErrorStatus = Fixed.ERR_STATUS.Numeric
                Return False
            End If
            If Not blnRange Then
                ErrorStatus = Fixed.ERR_STATUS.Type
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Records the failing item in ErrorLists with the current ErrorStatus, ErrorArrayPoint and
        ''' ErrorFormatPatternValue, under the area the item's enum names, and keeps it in the
        ''' area's ErrorItem_* field.
        ''' </summary>
        Protected Shared Sub setErrorItem(ByVal objItem As [Enum])
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorStatus = ErrorStatus
            objErrorListItem.ErrorArrayPoint = ErrorArrayPoint
            objErrorListItem.ErrorFormatPatternValue = ErrorFormatPatternValue
            objErrorListItem.DefineItem = FailedDefineItem
            FailedDefineItem = Nothing
            Dim strArea As String = objItem.GetType().Name
            If [Enum].IsDefined(GetType(Fixed.CATEGORY), strArea) Then
                objErrorListItem.ErrorCatecory = CType([Enum].Parse(GetType(Fixed.CATEGORY), strArea), Fixed.CATEGORY)
            End If
            For Each objProperty As System.Reflection.PropertyInfo In GetType(ErrorListItem).GetProperties()
                If objProperty.PropertyType Is objItem.GetType() Then objProperty.SetValue(objErrorListItem, objItem, Nothing)
            Next
            For Each objField As System.Reflection.FieldInfo In GetType(CommonCheck).GetFields(System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static)
                If objField.FieldType Is objItem.GetType() Then objField.SetValue(Nothing, objItem)
            Next
            ErrorLists.Add(objErrorListItem)
        End Sub

        ''' <summary>Records an item whose error carries its own message text (shown in place of the pattern value).</summary>
        Protected Shared Sub setErrorItem(ByVal objItem As [Enum], ByVal strMessage As String)
            ErrorFormatPatternValue = strMessage
            setErrorItem(objItem)
        End Sub

        ''' <summary>Records an item that is valid by its definition but not allowed in the device's state (a system error when True).</summary>
        Protected Shared Sub setErrorItem(ByVal objItem As [Enum], ByVal blnSystemError As Boolean)
            If blnSystemError Then ErrorStatus = Fixed.ERR_STATUS.System
            setErrorItem(objItem)
        End Sub

        ''' <summary>Characters the checks look for in values and error texts.</summary>
        Public Class CommonStringLiteral
            Public Const SPACE As String = " "
            Public Const LOWBAR As String = "_"
            Public Const CARET As String = "^"
            Public Const DOLLAR As String = "$"
        End Class

        ''' <summary>What checkHostName accepts besides a host name or IP address.</summary>
        Public Enum EnumCheckOption
            ''' <summary>Nothing else.</summary>
            None
        End Enum

        ''' <summary>
        ''' Checks a server address: empty, an IPv4/IPv6 address, or a host name whose dot-separated
        ''' labels hold letters, digits, "-" and "_" and neither start nor end with "-" or "_".
        ''' </summary>
        Protected Shared Function checkHostName(ByVal strHostName As String, ByVal enmOption As EnumCheckOption) As Boolean
            If String.IsNullOrEmpty(strHostName) Then Return True
            Dim objAddress As System.Net.IPAddress = Nothing
            If strHostName.Contains(":") Then Return System.Net.IPAddress.TryParse(strHostName, objAddress)
            For Each strLabel As String In strHostName.Split("."c)
                If strLabel.Length = 0 OrElse strLabel.Length > 63 Then Return False
                If Not System.Text.RegularExpressions.Regex.IsMatch(strLabel, "^[0-9A-Za-z]([0-9A-Za-z_\-]*[0-9A-Za-z])?$") Then Return False
            Next
            Return True
        End Function

        ''' <summary>Records that IPsec is on with no policy entered (a required item left empty).</summary>
        Protected Shared Sub setErrorItemIpSeceEnable(ByVal objItem As [Enum])
            ErrorStatus = Fixed.ERR_STATUS.Necessary
            ErrorFormatPatternValue = ""
            setErrorItem(objItem)
        End Sub

        ''' <summary>
        ''' Records a manual IPsec key whose length does not fit its algorithm: the required length
        ''' goes to ErrorFormatPatternValue, the SA's index to ErrorArrayPoint.
        ''' </summary>
        Protected Shared Sub setErrorItemKeyLength(ByVal objItem As [Enum], ByVal intLength As Integer, ByVal strIndex As String)
            ErrorStatus = Fixed.ERR_STATUS.StrFixLength
            ErrorFormatPatternValue = intLength.ToString()
            Dim intIndex As Integer
            If Integer.TryParse(strIndex, intIndex) Then ErrorArrayPoint = intIndex
            setErrorItem(objItem)
        End Sub

    End Class
End Namespace
