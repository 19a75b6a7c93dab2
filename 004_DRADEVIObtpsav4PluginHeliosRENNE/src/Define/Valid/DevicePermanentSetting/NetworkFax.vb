' Validates a device's permanent admin settings against definition objects for three areas:
' network fax, power, and reference licences. Each Valids method follows the same path: clear
' Validater.ErrorLists, compare each checked value with its definition entry through the inherited
' chkDefineItem, record each mismatch with setErrorItem under a Fixed key, and return False if the
' list is non-empty. Each call clears the list first, so a caller must read one call's errors
' before starting the next call.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting

Namespace Define.Valid.DevicePermanentSetting
    Public Class NetworkFax : Inherits Check.CommonCheck

#Region " Valid用関数群 "
        ''' <summary>
        ''' Every comparison runs even after an earlier one fails, so the list ends up holding all
        ''' mismatches for this object, not just the first.
        ''' </summary>
        Public Overloads Shared Function Valids(ByVal objCheckObject As AdminSetting.Permanent.CNetworkFaxPermanentInf, ByVal objDefObject As Objects.DevicePermanentSetting.CNetworkFax) As Boolean
            ' Clearing first keeps errors left over from an earlier validation from making this
            ' call return False.
            Validater.ErrorLists.Clear()

            'NetworkFax Report
            If Not chkDefineItem(objCheckObject.Report.NetworkFaxError, objDefObject.Report.NetworkFaxError) Then
                setErrorItem(Fixed.NETWORK_FAX.Report_NetworkFaxError)
            End If

            'NetworkFax Setting
            'Type
            If Not chkDefineItem(objCheckObject.NetworkFaxSetting.TypeInfo, objDefObject.NetworkFaxSetting.Type) Then
                setErrorItem(Fixed.NETWORK_FAX.NetworkFaxSetting_Type)
            End If
            'Sip Server IP Address
            If Not chkDefineItem(objCheckObject.NetworkFaxSetting.SipFax.AdapterIPAddress, objDefObject.NetworkFaxSetting.SipFax.IpAddress) Then
                setErrorItem(Fixed.NETWORK_FAX.NetworkFaxSetting_SipFax_IpAddress)
            End If
            'Sip Server PortNo
            If Not chkDefineItem(objCheckObject.NetworkFaxSetting.SipFax.AdapterPortNo, objDefObject.NetworkFaxSetting.SipFax.PortNo) Then
                setErrorItem(Fixed.NETWORK_FAX.NetworkFaxSetting_SipFax_PortNo)
            End If
            'CompressMono
            If Not chkDefineItem(objCheckObject.NetworkFaxSetting.CompressMono, objDefObject.NetworkFaxSetting.CompressMono) Then
                setErrorItem(Fixed.NETWORK_FAX.NetworkFaxSetting_CompressMono)
            End If

            ' The result comes from the shared error list rather than a local flag, so any
            ' setErrorItem call made during this method decides the outcome.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function
#End Region

    End Class


    Public Class Power : Inherits Check.CommonCheck

#Region " Valid用関数群 "
        ''' <summary>
        ''' The two Boolean arguments control only the manual staple checks; every other power
        ''' setting is always compared.
        ''' </summary>
        Public Overloads Shared Function Valids(ByVal objCheckObject As AdminSetting.Permanent.CPower, ByVal objDefObject As CPower, ByVal IsManualStapleFunction As Boolean, ByVal IsChineseDevice As Boolean) As Boolean
            Validater.ErrorLists.Clear()

            'Low Power
            If Not chkDefineItem(objCheckObject.LowPower.Value, objDefObject.LowPower.Value) Then
                setErrorItem(Fixed.POWER.LowPower_Value)
            End If
            'Sleep Mode Level
            Dim obj As CSleepMode = objCheckObject.SleepMode
            If Not chkDefineItem(obj.Enable, objDefObject.SleepMode.Enable) Then
                setErrorItem(Fixed.POWER.SleepMode_Enable)
            End If

            If Not chkDefineItem(obj.Value, objDefObject.SleepMode.Value) Then
                setErrorItem(Fixed.POWER.SleepMode_Value)
            End If

            'SavePowerKey
            If Not chkDefineItem(objCheckObject.SavePowerKey, objDefObject.SavePowerKey) Then
                setErrorItem(Fixed.POWER.SavePowerKey)
            End If

            'DeepSleep
            If Not chkDefineItem(objCheckObject.DeepSleep.ExtendedEnable, objDefObject.DeepSleep) Then
                setErrorItem(Fixed.POWER.DeepSleep)
            End If

            'Fax Power Save
            If Not chkDefineItem(objCheckObject.FaxPowerSave, objDefObject.FaxPowerSave) Then
                setErrorItem(Fixed.POWER.FaxPowerSave)
            End If

            'Auto Power Offの確認を行う
            Dim objAutoPowerOff As CAutoPowerOff = objCheckObject.AutoPowerOff
            '自動電源オフ(Enableをチェック)
            If Not chkDefineItem(objAutoPowerOff.Enable, objDefObject.AutoPowerOff.Enable) Then
                setErrorItem(Fixed.POWER.AutoPowerOff_Enable)
            End If

            ' Hour and minute are compared one by one, so a wrong hour and a wrong minute give two
            ' separate error keys.
            Dim objTime As CTimeValue = objAutoPowerOff.Time
            '自動電源オフ設定(Hour)
            If Not chkDefineItem(objTime.Hour, objDefObject.AutoPowerOff.Time.Hour) Then
                setErrorItem(Fixed.POWER.AutoPowerOff_Time_Hour)
            End If
            '自動電源オフ設定(Minute)
            If Not chkDefineItem(objTime.Minute, objDefObject.AutoPowerOff.Time.Minute) Then
                setErrorItem(Fixed.POWER.AutoPowerOff_Time_Minute)
            End If

            'FaxScanPowerSave
            If Not chkDefineItem(objCheckObject.FaxScanPowerSave, objDefObject.FaxScanPowerSave) Then
                setErrorItem(Fixed.POWER.FaxScanPowerSave)
            End If

            'ManualStapleSetting
            If IsManualStapleFunction AndAlso Not IsChineseDevice Then
                Dim objManualStapleSetting As AdminSetting.Permanent.Parameter.CManualStapleSetting = objCheckObject.ManualStapleSetting
                If Not chkDefineItem(objManualStapleSetting.ManualStaplePriority, objDefObject.ManualStapleSetting.ManualStaplePriority) Then
                    ' Priority and start time both report under the same ManualStapleSetting key,
                    ' so the recorded error does not say which of the two failed.
                    setErrorItem(Fixed.POWER.ManualStapleSetting)
                End If
                If Not chkDefineItem(objManualStapleSetting.StapleStartTime, objDefObject.ManualStapleSetting.StapleStartTime) Then
                    setErrorItem(Fixed.POWER.ManualStapleSetting)
                End If
            End If

            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function
#End Region
    End Class

    Public Class ReferLicence : Inherits Check.CommonCheck

#Region " Valid用関数群 "
        ''' <summary>
        ''' Checks the group count first and checks individual groups only when that count agrees
        ''' with the definition's ArraySize.
        ''' </summary>
        Public Overloads Shared Function Valids(ByVal objCheckObject As AdminSetting.Permanent.CReferLicenceSetting, ByVal objDefObject As CReferLicence) As Boolean
            Validater.ErrorLists.Clear()

            '比較対象がNothingの時、ArraySize = 0 でなければNG。
            'それ以外の時、比較対象の配列数と、ArraySizeが一致しない時、NG。
            If objCheckObject.ReferLicenceGroupList Is Nothing Then
                ' A missing list counts as zero groups. The count is passed as the string "0", so
                ' the comparison is textual: ArraySize "0" passes and "2" records a size error.
                If Not chkDefineItem("0", objDefObject.ReferLicenceGroupList.ArraySize) Then
                    setErrorItem(Fixed.REFER_LICENCE.ReferLicenceGroupList_ArraySize)
                End If
            Else
                ' The actual count is turned into text before comparing. With three groups and
                ' ArraySize "3", the loop checks indices 0 to 2. With ArraySize "2", only the size
                ' error is recorded and no element is inspected.
                If Not chkDefineItem(objCheckObject.ReferLicenceGroupList.Count.ToString, objDefObject.ReferLicenceGroupList.ArraySize) Then
                    setErrorItem(Fixed.REFER_LICENCE.ReferLicenceGroupList_ArraySize)
                Else
                    '比較対象の配列数分、Valid処理を行う
                    For intCount As Integer = 0 To objCheckObject.ReferLicenceGroupList.Count - 1
                        'ReferGroupNo
                        If Not chkDefineItem(objCheckObject.ReferLicenceGroupList(intCount).ReferGroupNo, objDefObject.ReferLicenceGroupList.ReferLicenceGroup.ReferGroupNo) Then
                            ' ErrorArrayPoint is set before setErrorItem so the error can be tied
                            ' to this element's index; swapping the two lines would pair the error
                            ' with the previous index.
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Fixed.REFER_LICENCE.ReferLicenceGroupList_ReferLicenceGroup_ReferGroupNo)
                        End If
                        'ReferGroupName
                        If Not chkDefineItem(objCheckObject.ReferLicenceGroupList(intCount).ReferGroupName, objDefObject.ReferLicenceGroupList.ReferLicenceGroup.ReferGroupName) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Fixed.REFER_LICENCE.ReferLicenceGroupList_ReferLicenceGroup_ReferGroupName)
                        End If
                        'ReferPossibleLevel
                        If Not chkDefineItem(objCheckObject.ReferLicenceGroupList(intCount).ReferPossibleLevel, objDefObject.ReferLicenceGroupList.ReferLicenceGroup.ReferPossibleLevel) Then
                            Validater.ErrorArrayPoint = intCount
                            setErrorItem(Fixed.REFER_LICENCE.ReferLicenceGroupList_ReferLicenceGroup_ReferPossibleLevel)
                        End If
                    Next intCount
                End If
            End If

            ' The size errors and the per-element errors go into one list, so any single mismatch
            ' makes the whole licence setting fail.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True

        End Function
#End Region

    End Class

End Namespace
