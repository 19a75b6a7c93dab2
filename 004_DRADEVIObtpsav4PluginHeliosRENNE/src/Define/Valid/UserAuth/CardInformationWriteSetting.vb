' Validates the card-information write setting of a user-authentication data search. When the
' setting is enabled, only its user name is checked, against the definition's
' CardInformationWriteSetting entry; a failure records the field in ErrorItem_AUTH_SETTING and
' returns False.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

Namespace Define.Valid.UserAuth

    Public Class CardInformationWriteSetting
        Inherits CommonCheck

        Public Shared Function Valid(ByVal objCheckObject As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting, _
                                     ByVal objConditionCheck As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthDataSearch, _
                                     ByVal objDefObject As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CAuthDataSearch _
                                     ) As Boolean

            ' A disabled setting is accepted outright, so none of its values are checked.
            If objCheckObject.IsEnable = False Then Return True

            'カード情報書き込み設定:ユーザー名
            If chkDefineItem(objCheckObject.UserName, objDefObject.CardInformationWriteSetting.UserName) = False Then
                ' The failure is reported through the AUTH_SETTING item, under the auth-mode
                ' data-search path, rather than through AUTH_USER_SETTING.
                ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthDataSearch_CardInformationWriteSetting_UserName
                Return False
            End If

            Return True

        End Function

    End Class

End Namespace
