' Validates a device's S/MIME settings against a definition object field by field, records each
' mismatch under its code from Constant.Fixed.SMIME and returns False when any was recorded. The
' shared Validater.ErrorLists is cleared first, so only this call's failures count. Every check
' runs regardless of earlier failures, so all mismatches are collected in one pass. The settings
' hold no array, so no ErrorArrayPoint is set.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail

Namespace Define.Valid.DeviceInfoDetail
''' <summary>
'''プロトコル(SMime)チェッククラス
''' </summary>
''' <remarks></remarks>
Public Class SMime
    Inherits Check.CommonCheck
    ''' <summary>
    ''' 妥当性チェック
    ''' </summary>
    ''' <param name="objCheckObject">チェック対象</param>
    ''' <param name="objDefObject">定義情報</param>
    ''' <returns>True:OK　False:NG</returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function Valids(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Network.CSmimeSetting, ByVal objDefObject As CSMime) As Boolean

        'エラーコードリスト初期化
        Validater.ErrorLists.Clear()

        'プロトコル(SMime)
        'Condition
        If chkDefineItem(objCheckObject.Condition, objDefObject.Condition) = False Then
            ' Each top-level item is compared with the definition's item of the same name via
            ' chkDefineItem; a failure only records an item and does not stop the remaining
            ' checks.
            setErrorItem(Constant.Fixed.SMIME.Condition)
        End If
        'Enable
        If chkDefineItem(objCheckObject.Enable, objDefObject.Enable) = False Then
            setErrorItem(Constant.Fixed.SMIME.Enable)
        End If
        'Signature
        If chkDefineItem(objCheckObject.Signature, objDefObject.Signature) = False Then
            setErrorItem(Constant.Fixed.SMIME.Signature)
        End If
        'Encryption
        If chkDefineItem(objCheckObject.Encryption, objDefObject.Encryption) = False Then
            setErrorItem(Constant.Fixed.SMIME.Encryption)
        End If
        'UntrustedMail
        If chkDefineItem(objCheckObject.UntrustedMail, objDefObject.UntrustedMail) = False Then
            setErrorItem(Constant.Fixed.SMIME.UntrustedMail)
        End If
        'AutomaticObtain
        If chkDefineItem(objCheckObject.AutomaticObtain, objDefObject.AutomaticObtain) = False Then
            setErrorItem(Constant.Fixed.SMIME.AutomaticObtain)
        End If
        'PrintInfomation
        If chkDefineItem(objCheckObject.PrintInfomation, objDefObject.PrintInfomation) = False Then
            setErrorItem(Constant.Fixed.SMIME.PrintInfomation)
        End If
        'VerificationStrength
        'ExpirationDate
        If chkDefineItem(objCheckObject.VerificationStrength.ExpirationDate, objDefObject.VerificationStrength.ExpirationDate) = False Then
            ' The four verification-strength items are read from the nested VerificationStrength
            ' objects on both sides and reported under their own SMIME codes.
            setErrorItem(Constant.Fixed.SMIME.ExpirationDate)
        End If
        'KeyDirections
        If chkDefineItem(objCheckObject.VerificationStrength.KeyDirections, objDefObject.VerificationStrength.KeyDirections) = False Then
            setErrorItem(Constant.Fixed.SMIME.KeyDirections)
        End If
        'Chain
        If chkDefineItem(objCheckObject.VerificationStrength.Chain, objDefObject.VerificationStrength.Chain) = False Then
            setErrorItem(Constant.Fixed.SMIME.Chain)
        End If
        'LapseConfirmation
        If chkDefineItem(objCheckObject.VerificationStrength.LapseConfirmation, objDefObject.VerificationStrength.LapseConfirmation) = False Then
            setErrorItem(Constant.Fixed.SMIME.LapseConfirmation)
        End If

        ' The result depends only on the error list filled in this call: e.g. a single Chain
        ' mismatch leaves one item and returns False, while no mismatches return True.
        If Validater.ErrorLists.Count > 0 Then
            '１つ以上項目があればNG
            Return False
        End If
        Return True
    End Function

End Class
End Namespace
