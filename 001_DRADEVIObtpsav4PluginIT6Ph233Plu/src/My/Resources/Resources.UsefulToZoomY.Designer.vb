Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_FaxNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_FaxNumber", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_IpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_IpAddress", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_OnlyNumeric() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_OnlyNumeric", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_OnlyNumericJustDigit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_OnlyNumericJustDigit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_OverTimeEnablePassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_OverTimeEnablePassword", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_Password() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_Password", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_PortNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_PortNumber", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_ValueArea() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_ValueArea", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_Yomigana() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Useful_Yomigana", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_0", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UserReferLevel_5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UseUserAuthentication_Off() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UseUserAuthentication_Off", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UseUserAuthentication_On() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_UseUserAuthentication_On", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_AuthSystemSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_AuthSystemSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Bool() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Bool", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_CannotBeUsed() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_CannotBeUsed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Duplicate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Duplicate", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_ErrorInput() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_ErrorInput", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Format() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Format", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_HexFormat() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_HexFormat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_InputArea() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_InputArea", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_InputNumeric() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_InputNumeric", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Neccesary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Neccesary", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NotAlphabet() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NotAlphabet", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NotAscii() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NotAscii", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NotIpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NotIpAddress", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NotYenZero() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NotYenZero", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NumericArea() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_NumericArea", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_OutofEnum() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_OutofEnum", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_OutSide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_OutSide", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_OverLength() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_OverLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_PasswordAgreement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_PasswordAgreement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_PasswordDuplicated() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_PasswordDuplicated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_PasswordNotMatch() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_PasswordNotMatch", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Policy() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Policy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_ServerNameDuplicated() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_ServerNameDuplicated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_TimeFormat() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_TimeFormat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Tone() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Tone", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_TrackNameDuplicated() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_TrackNameDuplicated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_TrackNameNoEntry() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_TrackNameNoEntry", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_TrackNameWord() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_TrackNameWord", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Unavailable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Unavailable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Unavailable_Used() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_Unavailable_Used", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UnselectBool() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UnselectBool", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UnselectEnum() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UnselectEnum", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UnselectNumeric() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UnselectNumeric", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UserNameDuplicated() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UserNameDuplicated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UserNameWord() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ValidateError_UserNameWord", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WebDavServerSetting_SSL_Both() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WebDavServerSetting_SSL_Both", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WebDavServerSetting_SSL_None() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WebDavServerSetting_SSL_None", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WebDavServerSetting_SSL_Only() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WebDavServerSetting_SSL_Only", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Fri() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Fri", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Mon() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Mon", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Sat() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Sat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Sun() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Sun", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Thr() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Thr", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Tue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Tue", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Wed() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WeekDay_Wed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WellUseON() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WellUseON", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WinsNodeType_B() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WinsNodeType_B", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WinsNodeType_H() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WinsNodeType_H", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WinsNodeType_M() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WinsNodeType_M", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WinsNodeType_P() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WinsNodeType_P", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WriteUserSecurityLevel_AuthPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WriteUserSecurityLevel_AuthPassword", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WriteUserSecurityLevel_AuthPrivPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WriteUserSecurityLevel_AuthPrivPassword", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WriteUserSecurityLevel_None() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_WriteUserSecurityLevel_None", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ZoomX() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ZoomX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ZoomY() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ZoomY", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_MnvZsPh10Plugin_ColumnName_SendOperatorLog() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_MnvZsPh10Plugin_ColumnName_SendOperatorLog", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_ColumnName_HeaderFooterStamp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_ColumnName_HeaderFooterStamp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppId() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey1_grpApplication_lblAppId", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppId() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey2_grpApplication_lblAppId", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppId() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_GUI_MdiChild_AdminSetting_MfpAppKeySetting_pnlDetail_grpSetting_ctlAppKey3_grpApplication_lblAppId", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_TreeItem_AppName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_MnvZsPh20Plugin_TreeItem_AppName", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
