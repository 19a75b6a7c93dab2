' Compares the general device information held in a check object against a definition object, item
' by item, using CommonCheck.chkDefineItem, and reports the outcome through the shared Validater
' members. Two entry points go through the contact, user contact and time items in the same order.
' Valids records every failing item through setErrorItem into Validater.ErrorLists and decides the
' result from how many entries that list holds. Valid stops at the first failing item and leaves
' that item's single key in Validater.ErrorItem_SYSTEM. Each key comes from Constant.Fixed.SYSTEM,
' so a caller learns which item failed but not why. Neither method writes the other's output, so a
' caller must read the Validater member that matches the method it called.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo

Namespace Define.Valid.DeviceInfoDetail

    ''' <summary>
    ''' The class keeps no state of its own. Both methods are Shared and take the checked object and
    ''' its definition as arguments, so everything they leave behind lives on Validater. Both inputs
    ''' must be non-Nothing, and so must their nested GeneralContact, UserContanct or UserContact,
    ''' Time and Time.TimeZone2 objects. Members are read through these objects with no test, so a
    ''' missing one raises a NullReferenceException partway through the walk.
    ''' </summary>
    Public Class SystemInfo : Inherits CommonCheck

        '''---------------------------------------------------------------------
        ''' <summary>
        ''' <para>Check valid of 116_DeviceInfo_System items, collecting every error</para>
        ''' </summary>
        '''---------------------------------------------------------------------
        Public Overloads Shared Function Valids(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo, _
                    ByVal objDefObject As HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CSystem) As Boolean

            ' The shared error list is emptied first so that entries left by an earlier validation
            ' are not counted here. Without this step, the count test at the end could return
            ' False even when every item below passes.
            Validater.ErrorLists.Clear()

            '116_DeviceInfo_System_GeneralContact_SiteName
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.SiteName, objDefObject.GeneralContact.SiteName) Then
                ' A failing item hands its key to setErrorItem, and the walk goes on to the next
                ' item instead of returning. One call can therefore flag several items, and the
                ' result is decided only by the count test at the end.
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_SiteName)
            End If
            '116_DeviceInfo_System_GeneralContact_Info
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.Info, objDefObject.GeneralContact.Info) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_Info)
            End If

            '116_DeviceInfo_System_GeneralContact_ProductHelpUrl
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.ProductHelpUrl, objDefObject.GeneralContact.ProductHelpUrl) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_ProductHelpUrl)
            End If
            '116_DeviceInfo_System_GeneralContact_CorpUrl
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.CorpUrl, objDefObject.GeneralContact.CorpUrl) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_CorpUrl)
            End If

            '116_DeviceInfo_System_GeneralContact_SupplyInfo
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.SupplyInfo, objDefObject.GeneralContact.SupplyInfo) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_SupplyInfo)
            End If
            '116_DeviceInfo_System_GeneralContact_PhoneNumber
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.PhoneNumber, objDefObject.GeneralContact.PhoneNumber) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_PhoneNumber)
            End If

            '116_DeviceInfo_System_GeneralContact_EmailAddress
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.EmailAddress, objDefObject.GeneralContact.EmailAddress) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_EmailAddress)
            End If
            '116_DeviceInfo_System_GeneralContact_UtilityLink
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.UtilityLink, objDefObject.GeneralContact.UtilityLink) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_UtilityLink)
            End If

            '116_DeviceInfo_System_GeneralContact_OnlineHelpUrl
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.OnlineHelpUrl, objDefObject.GeneralContact.OnlineHelpUrl) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_OnlineHelpUrl)
            End If

            '116_DeviceInfo_System_UserContact_Contact
            If Not CommonCheck.chkDefineItem(objCheckObject.UserContanct.Contact, objDefObject.UserContact.Contact) Then
                ' The check object exposes this group as UserContanct and the definition object as
                ' UserContact. These belong to two different types, so each name must match its
                ' own type when either side is edited.
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.UserContact_Contact)
            End If
            '116_DeviceInfo_System_UserContact_Name
            If Not CommonCheck.chkDefineItem(objCheckObject.UserContanct.Name, objDefObject.UserContact.Name) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.UserContact_Name)
            End If

            '116_DeviceInfo_System_UserContact_Location
            If Not CommonCheck.chkDefineItem(objCheckObject.UserContanct.Location, objDefObject.UserContact.Location) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.UserContact_Location)
            End If
            '116_DeviceInfo_System_UserContact_InternalNumber
            If Not CommonCheck.chkDefineItem(objCheckObject.UserContanct.InternalNumber, objDefObject.UserContact.InternalNumber) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.UserContact_InternalNumber)
            End If

            '116_DeviceInfo_System_Time_Year
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Year, objDefObject.Time.Year) Then
                ' The date and time parts are tested as separate fields, each against its own
                ' definition entry, and not as one combined value. A single wrong date can
                ' therefore flag several keys, for example both Time_Month and Time_Day.
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.Time_Year)
            End If
            '116_DeviceInfo_System_Time_Month
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Month, objDefObject.Time.Month) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.Time_Month)
            End If
            '116_DeviceInfo_System_Time_Day
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Day, objDefObject.Time.Day) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.Time_Day)
            End If
            '116_DeviceInfo_System_Time_Hour
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Hour, objDefObject.Time.Hour) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.Time_Hour)
            End If
            '116_DeviceInfo_System_Time_Minute
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Minute, objDefObject.Time.Minute) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.Time_Minute)
            End If
            '116_DeviceInfo_System_Time_Second
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Second, objDefObject.Time.Second) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.Time_Second)
            End If
            '116_DeviceInfo_System_Time_TimeZone2_GmtDirection
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.TimeZone2.GmtDirection, objDefObject.Time.TimeZone2.GmtDirection) Then
                ' The time zone offset is split into direction, hour and minute under TimeZone2 on
                ' both objects. Each part is tested on its own, so a wrong offset may flag one,
                ' two or all three of these keys.
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.Time_TimeZone2_GmtDirection)
            End If
            '116_DeviceInfo_System_Time_TimeZone2_Hour
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.TimeZone2.Hour, objDefObject.Time.TimeZone2.Hour) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.Time_TimeZone2_Hour)
            End If
            '116_DeviceInfo_System_Time_TimeZone2_Minute
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.TimeZone2.Minute, objDefObject.Time.TimeZone2.Minute) Then
                CommonCheck.setErrorItem(Constant.Fixed.SYSTEM.Time_TimeZone2_Minute)
            End If

            ' Zero entries gives True, and any entry gives False. For example, suppose only
            ' SiteName and Time_Year fail and setErrorItem adds one entry per call. The count is
            ' then 2, the method returns False, and both keys stay in Validater.ErrorLists for the
            ' caller.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function

        '''---------------------------------------------------------------------
        ''' <summary>
        ''' <para>Check valid of 116_DeviceInfo_System items, stopping at the first error</para>
        ''' </summary>
        '''---------------------------------------------------------------------
        Public Overloads Shared Function Valid(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo, _
                    ByVal objDefObject As HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CSystem) As Boolean

            '116_DeviceInfo_System_Seria
            If Not CommonCheck.chkDefineItem(objCheckObject.SerialNumber, objDefObject.SerialNumber) Then
                ' The failing item's key is stored in the shared ErrorItem_SYSTEM member and the
                ' method returns at once, so no later item is tested. The serial number is checked
                ' first, ahead of the contact and time items.
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.SerialNumber
                Return False
            End If

            '116_DeviceInfo_System_GeneralContact_SiteName
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.SiteName, objDefObject.GeneralContact.SiteName) Then
                ' Because the walk stops at the first failure, the order of these blocks decides
                ' which key is reported. If SiteName and Time_Year both fail, only
                ' GeneralContact_SiteName is stored. Reordering the blocks changes what the caller
                ' sees in that case.
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.GeneralContact_SiteName
                Return False
            End If
            '116_DeviceInfo_System_GeneralContact_Info
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.Info, objDefObject.GeneralContact.Info) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.GeneralContact_Info
                Return False
            End If

            '116_DeviceInfo_System_GeneralContact_ProductHelpUrl
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.ProductHelpUrl, objDefObject.GeneralContact.ProductHelpUrl) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.GeneralContact_ProductHelpUrl
                Return False
            End If
            '116_DeviceInfo_System_GeneralContact_CorpUrl
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.CorpUrl, objDefObject.GeneralContact.CorpUrl) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.GeneralContact_CorpUrl
                Return False
            End If

            '116_DeviceInfo_System_GeneralContact_SupplyInfo
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.SupplyInfo, objDefObject.GeneralContact.SupplyInfo) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.GeneralContact_SupplyInfo
                Return False
            End If
            '116_DeviceInfo_System_GeneralContact_PhoneNumber
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.PhoneNumber, objDefObject.GeneralContact.PhoneNumber) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.GeneralContact_PhoneNumber
                Return False
            End If

            '116_DeviceInfo_System_GeneralContact_EmailAddress
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.EmailAddress, objDefObject.GeneralContact.EmailAddress) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.GeneralContact_EmailAddress
                Return False
            End If
            '116_DeviceInfo_System_GeneralContact_UtilityLink
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.UtilityLink, objDefObject.GeneralContact.UtilityLink) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.GeneralContact_UtilityLink
                Return False
            End If

            '116_DeviceInfo_System_GeneralContact_OnlineHelpUrl
            If Not CommonCheck.chkDefineItem(objCheckObject.GeneralContact.OnlineHelpUrl, objDefObject.GeneralContact.OnlineHelpUrl) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.GeneralContact_OnlineHelpUrl
                Return False
            End If

            '116_DeviceInfo_System_UserContact_Contact
            If Not CommonCheck.chkDefineItem(objCheckObject.UserContanct.Contact, objDefObject.UserContact.Contact) Then
                ' The user contact items come from UserContanct on the check side and UserContact
                ' on the definition side. Each failure here overwrites ErrorItem_SYSTEM with its
                ' own key before returning.
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.UserContact_Contact
                Return False
            End If
            '116_DeviceInfo_System_UserContact_Name
            If Not CommonCheck.chkDefineItem(objCheckObject.UserContanct.Name, objDefObject.UserContact.Name) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.UserContact_Name
                Return False
            End If

            '116_DeviceInfo_System_UserContact_Location
            If Not CommonCheck.chkDefineItem(objCheckObject.UserContanct.Location, objDefObject.UserContact.Location) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.UserContact_Location
                Return False
            End If
            '116_DeviceInfo_System_UserContact_InternalNumber
            If Not CommonCheck.chkDefineItem(objCheckObject.UserContanct.InternalNumber, objDefObject.UserContact.InternalNumber) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.UserContact_InternalNumber
                Return False
            End If

            '116_DeviceInfo_System_Time_Year
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Year, objDefObject.Time.Year) Then
                ' Year through second are compared as separate fields. If the contact items all
                ' pass but both Time_Year and Time_Day differ, the stored key is Time_Year,
                ' because it is reached first.
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.Time_Year
                Return False
            End If
            '116_DeviceInfo_System_Time_Month
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Month, objDefObject.Time.Month) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.Time_Month
                Return False
            End If
            '116_DeviceInfo_System_Time_Day
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Day, objDefObject.Time.Day) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.Time_Day
                Return False
            End If
            '116_DeviceInfo_System_Time_Hour
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Hour, objDefObject.Time.Hour) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.Time_Hour
                Return False
            End If
            '116_DeviceInfo_System_Time_Minute
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Minute, objDefObject.Time.Minute) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.Time_Minute
                Return False
            End If
            '116_DeviceInfo_System_Time_Second
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.Second, objDefObject.Time.Second) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.Time_Second
                Return False
            End If
            '116_DeviceInfo_System_Time_TimeZone2_GmtDirection
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.TimeZone2.GmtDirection, objDefObject.Time.TimeZone2.GmtDirection) Then
                ' The direction of the offset is tested before its hour and minute. If the
                ' direction and the hour both differ, Time_TimeZone2_GmtDirection is the key
                ' reported.
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.Time_TimeZone2_GmtDirection
                Return False
            End If
            '116_DeviceInfo_System_Time_TimeZone2_Hour
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.TimeZone2.Hour, objDefObject.Time.TimeZone2.Hour) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.Time_TimeZone2_Hour
                Return False
            End If
            '116_DeviceInfo_System_Time_TimeZone2_Minute
            If Not CommonCheck.chkDefineItem(objCheckObject.Time.TimeZone2.Minute, objDefObject.Time.TimeZone2.Minute) Then
                Validater.ErrorItem_SYSTEM = Constant.Fixed.SYSTEM.Time_TimeZone2_Minute
                Return False
            End If

            ' This line is reached only when every item, serial number included, has passed.
            ' ErrorItem_SYSTEM is not written on this path, so it keeps whatever an earlier call
            ' left there, and callers should trust the Boolean rather than that member alone. This
            ' method never reads or clears Validater.ErrorLists.
            Return True
        End Function

    End Class

End Namespace
