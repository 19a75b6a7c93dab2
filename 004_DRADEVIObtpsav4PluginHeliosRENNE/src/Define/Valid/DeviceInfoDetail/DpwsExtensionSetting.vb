' Checks a proxy list against the limits held in a definition object and reports whether any check
' failed. Valids clears the Validater error list, runs each item through the inherited
' chkDefineItem, and records each failure with setErrorItem. The result is True only when that
' list is still empty afterwards. Entry checks set Validater.ErrorArrayPoint first so the recorded
' error carries the list position of the failing entry.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed

Namespace Define.Valid.DeviceInfoDetail
   Public Class DpwsExtensionSetting
      Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check.CommonCheck

#Region "Valids"

      Public Overloads Shared Function Valids(ByVal objCheckObject As CDpwsExtensionSetting, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CWebServiceSetting) As Boolean
         ' Clearing here means a later call wipes the errors of an earlier one, so callers must
         ' read Validater.ErrorLists before validating again.
         Validater.ErrorLists.Clear()

#Region "ProxySettingList"

         ' A missing list is checked as a count of "0", so a definition that requires entries
         ' still flags the array size.
         If objCheckObject.ProxySettingList Is Nothing Then
            If Not chkDefineItem("0", objDefObject.DpwsExtensionSetting.ProxySettingList.ArraySize) Then
               Call setErrorItem(PROXYSETTING.ProxySettingList_ArraySize)
            End If
         Else
            ' Per-entry checks run only when the count passes, so a list of the wrong size reports
            ' just the size error and none for its entries.
            If Not chkDefineItem(objCheckObject.ProxySettingList.Count.ToString, objDefObject.DpwsExtensionSetting.ProxySettingList.ArraySize) Then
               Call setErrorItem(PROXYSETTING.ProxySettingList_ArraySize)
            Else
               For i As Integer = 0 To objCheckObject.ProxySettingList.Count - 1
                  If Not chkDefineItem(objCheckObject.ProxySettingList(i).Index, objDefObject.DpwsExtensionSetting.ProxySettingList.ProxySetting.Index) Then
                     Validater.ErrorArrayPoint = i
                     Call setErrorItem(PROXYSETTING.ProxySettingList_ProxySetting_Index)
                  End If
                  If Not chkDefineItem(objCheckObject.ProxySettingList(i).Address, objDefObject.DpwsExtensionSetting.ProxySettingList.ProxySetting.Address) Then
                     Validater.ErrorArrayPoint = i
                     Call setErrorItem(PROXYSETTING.ProxySettingList_ProxySetting_Address)
                  ElseIf Not String.IsNullOrEmpty(objCheckObject.ProxySettingList(i).Address) Then
                     If Not checkHostName(objCheckObject.ProxySettingList(i).Address, EnumCheckOption.None) Then
                        Validater.ErrorArrayPoint = i 'Index
                        ' The status is set before setErrorItem so this failure is recorded with
                        ' the format status.
                        Validater.ErrorStatus = ERR_STATUS.FormatPattern
                        Call setErrorItem(PROXYSETTING.ProxySettingList_ProxySetting_Address)
                     End If
                  End If
                  If Not chkDefineItem(objCheckObject.ProxySettingList(i).Ssl, objDefObject.DpwsExtensionSetting.ProxySettingList.ProxySetting.SslOn) Then
                     Validater.ErrorArrayPoint = i
                     Call setErrorItem(PROXYSETTING.ProxySettingList_ProxySetting_SslOn)
                  End If
                  If Not chkDefineItem(objCheckObject.ProxySettingList(i).PortNo, objDefObject.DpwsExtensionSetting.ProxySettingList.ProxySetting.PortNo) Then
                     Validater.ErrorArrayPoint = i
                     Call setErrorItem(PROXYSETTING.ProxySettingList_ProxySetting_PortNo)
                  End If
                  If Not chkDefineItem(objCheckObject.ProxySettingList(i).Directory, objDefObject.DpwsExtensionSetting.ProxySettingList.ProxySetting.Directory) Then
                     Validater.ErrorArrayPoint = i
                     Call setErrorItem(PROXYSETTING.ProxySettingList_ProxySetting_Directory)
                  End If
               Next
            End If
         End If

#End Region

         ' The count covers every failure from this call alone, since the list was cleared at the
         ' start.
         If Validater.ErrorLists.Count > 0 Then
            Return False
         Else
            Return True
         End If
      End Function
#End Region


   End Class

End Namespace
