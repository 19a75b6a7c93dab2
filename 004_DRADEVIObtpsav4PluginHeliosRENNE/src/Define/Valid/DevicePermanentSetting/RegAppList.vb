' Validates the application registration entry of a panel setting, looking only at the first
' element of OpenapiAppList, which must therefore exist. It stops at the first failure, so at most
' one error item is recorded per call.
Imports DRADEVIO.bt.psa.v4
Imports DataObject = DRADEVIO.bt.psa.v4.DataObjectV719
Imports BaseDef = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports Chk = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DevicePermanentSetting
    Public Class RegAppList
        Inherits Chk.CommonCheck

        Public Shared Function Valids(ByVal objCheckObject As DataObject.Device.AdminSetting.Permanent.CPanel) As Boolean
            Validater.ErrorLists.Clear()
            Dim maxDispFontParamList As String = "16"

            ' The name is required and limited to 16 characters. Either failure sets the status,
            ' records ApplicationRegistrationName and returns False at once, so the icon is never
            ' examined.
            If Not Chk.Checker.IsNecessary(objCheckObject.OpenapiAppSetting.OpenapiAppList(0).AppListName, True) Then
                Validater.ErrorStatus = BaseDef.ERR_STATUS.Necessary
                setErrorItem(BaseDef.REGAPPLIST.ApplicationRegistrationName)
                Return False
            End If
            If Not Chk.Checker.IsMaxLength(objCheckObject.OpenapiAppSetting.OpenapiAppList(0).AppListName, maxDispFontParamList) Then
                Validater.ErrorStatus = BaseDef.ERR_STATUS.MaxLength
                setErrorItem(BaseDef.REGAPPLIST.ApplicationRegistrationName)
                Return False
            End If

            If objCheckObject.OpenapiAppSetting.OpenapiAppList(0).IsIconRegistration Then
                ' IconData must be present only when icon registration is switched on; Nothing,
                ' empty or whitespace-only data all count as missing.
                If objCheckObject.OpenapiAppSetting.OpenapiAppList(0).IconData Is Nothing OrElse objCheckObject.OpenapiAppSetting.OpenapiAppList(0).IconData.Trim.Length = 0 Then
                    Validater.ErrorStatus = BaseDef.ERR_STATUS.Necessary
                    setErrorItem(BaseDef.REGAPPLIST.ApplicationRegistrationIcon)
                    Return False
                End If
            End If
            '*******************************************************************************************
            If 0 < Validater.ErrorLists.Count Then
                Return False
            Else
                ' Each failing check above returns early, so reaching here means all of them
                ' passed.
                Return True
            End If
        End Function
    End Class
End Namespace
