' Builds the option lists for settings drop-downs and normalizes SMB network data before it is
' kept. Each list method creates a fresh ArrayList on every call, fills it with CComboBoxListItem
' entries that pair a fixed code string with a second string, and returns it. The order of the Add
' calls is the order the entries appear in. Most display strings come from CResource.GetResource
' by key, while the auto adjustment list uses its codes as display text. The methods are shared,
' hold no state and need no calling order, and UpdateSmbData changes the passed object in place
' instead of returning anything.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CardSettings
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Kms
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Preference
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Preference.List
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Preference.Button
Imports DRADEVIO.bt.psa.v4.DataObjectV719.ExtendedDevice.AdminSetting.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Edit.GetPrinterInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV71.Common.SystemUse
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace Utility
    Partial Public Class CAdmin

        '----- 2017.07.10 1508_MFPLDAP用検索フィールド選択ドロップダウン項目取得追加 START >>
        ''' <summary>
        ''' ドロップダウン項目を取得する
        ''' </summary>
        ''' <returns>ドロップダウン選択項目</returns>
        ''' <remarks></remarks>
        Public Shared Function GetLdapSearchItemList() As ArrayList
            ' A new list is built per call, so a caller that edits or binds the result cannot
            ' affect the list another caller received.
            Dim items As New ArrayList
            ' The first argument is a literal code that is never localized; only the second is
            ' looked up by resource key, so the code stays the same whatever language the shown
            ' text is in.
            items.Add(New v2.Library.Combo.CComboBoxListItem("Uid", _
                                                        CResource.GetResource("LdapSearch_Uid", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("DisplayName", _
                                                        CResource.GetResource("LdapSLdapSearch_DisplayName", "", "")))

            Return items
        End Function
        '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
        '----- 2017.07.10 1508_MFPLDAP用検索フィールド選択ドロップダウン項目取得追加 E N D <<

        '----- 2021.07.30 MFPWebDav.パス指定のチェックボックスが常にTrueになる不具合 START>> 
        ''' <summary>
        ''' SMB情報等を大文字に変換してデータを保持する
        ''' </summary>
        ''' <param name="oTarget"></param>
        ''' <remarks></remarks>
        Public Shared Sub UpdateSmbData(ByVal oTarget As CWindowsNetwork)
            ' Conversion is written back onto the passed object, so the caller sees the change
            ' without a return value; oTarget and its PrintFunction are used with no Nothing check
            ' and must both be set.
            oTarget.Host = CStringUtil.ConvertToUpper(oTarget.Host)
            oTarget.WorkGroup = CStringUtil.ConvertToUpper(oTarget.WorkGroup)
            ' The list is checked for Nothing and for being empty before index 0 is read, so a
            ' target with no SMB printers only gets Host and WorkGroup converted. Only the first
            ' entry is converted: a list holding "prn1" and "prn2" ends up as "PRN1" and "prn2".
            If oTarget.PrintFunction.SmbPrinterList IsNot Nothing AndAlso oTarget.PrintFunction.SmbPrinterList.Count > 0 Then
                oTarget.PrintFunction.SmbPrinterList(0).Name = CStringUtil.ConvertToUpper(oTarget.PrintFunction.SmbPrinterList(0).Name)
            End If
        End Sub
        '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
        '----- 2021.07.30 MFPWebDav.パス指定のチェックボックスが常にTrueになる不具合 E N D <<

        ''' <summary>
        ''' ユーザー参照レベルのパルダウン項目を取得する
        ''' </summary>
        ''' <returns>ドロップダウン選択項目</returns>
        ''' <remarks></remarks>
        Public Shared Function GetReferLevelItemList() As ArrayList
            ' Six levels with codes "0" to "5" in ascending order, each paired with the
            ' UserReferLevel_ key that carries the same digit, so adding a level needs both a new
            ' Add and a matching resource key.
            Dim items As New ArrayList
            items.Add(New v2.Library.Combo.CComboBoxListItem("0", _
                                                        CResource.GetResource("UserReferLevel_0", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("1", _
                                                        CResource.GetResource("UserReferLevel_1", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("2", _
                                                        CResource.GetResource("UserReferLevel_2", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("3", _
                                                        CResource.GetResource("UserReferLevel_3", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("4", _
                                                        CResource.GetResource("UserReferLevel_4", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("5", _
                                                        CResource.GetResource("UserReferLevel_5", "", "")))
            Return items
        End Function

        ''' <summary>
        ''' 自動調整/(自動調整)のパルダウン項目を取得する
        ''' </summary>
        ''' <returns>ドロップダウン選択項目</returns>
        ''' <remarks></remarks>
        Public Shared Function GetAutoAdjustmentLevelItemList() As ArrayList
            ' Code and display text are the same digit, 1 to 5, and no resource lookup is made, so
            ' this list shows identical text in every language.
            Dim items As New ArrayList
            items.Add(New v2.Library.Combo.CComboBoxListItem("1", "1"))
            items.Add(New v2.Library.Combo.CComboBoxListItem("2", "2"))
            items.Add(New v2.Library.Combo.CComboBoxListItem("3", "3"))
            items.Add(New v2.Library.Combo.CComboBoxListItem("4", "4"))
            items.Add(New v2.Library.Combo.CComboBoxListItem("5", "5"))
            Return items
        End Function

        ''' <summary>
        ''' セキュリティレベル項目を取得する
        ''' </summary>
        ''' <returns>ドロップダウン選択項目</returns>
        ''' <remarks></remarks>
        Public Shared Function GetSecurityLevelItemList() As ArrayList
            ' Entries run from highest to lowest: code "5" comes first with the
            ' SecurityLevel_Highest text and code "1" last with SecurityLevel_Lowest, so a larger
            ' code means a higher level and the drop-down lists them in descending order.
            Dim items As New ArrayList
            items.Add(New v2.Library.Combo.CComboBoxListItem("5", _
                                                        CResource.GetResource("SecurityLevel_Highest", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("4", _
                                                        CResource.GetResource("SecurityLevel_High", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("3", _
                                                        CResource.GetResource("SecurityLevel_Middle", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("2", _
                                                        CResource.GetResource("SecurityLevel_Low", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("1", _
                                                        CResource.GetResource("SecurityLevel_Lowest", "", "")))
            Return items
        End Function

        ''' <summary>
        ''' ID Card Output Formatリスト(HID iClass(E))取得
        ''' </summary>
        ''' <returns>ドロップダウン選択項目</returns>
        Public Shared Function GetIDCardOutputFormatListHidIClassE() As ArrayList
            ' Five formats in a fixed order: Binary, Decimal, upper-case hex, lower-case hex, then
            ' BCD; each code matches the suffix of its IDCardOutputFormat_ resource key.
            Dim items As New ArrayList
            items.Add(New v2.Library.Combo.CComboBoxListItem("Binary", _
                                                                CResource.GetResource("IDCardOutputFormat_Binary", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("Decimal", _
                                                                CResource.GetResource("IDCardOutputFormat_Decimal", "", "")))
            ' Upper-case and lower-case hexadecimal are two separate entries with their own codes,
            ' so the letter case is carried by which code is selected.
            items.Add(New v2.Library.Combo.CComboBoxListItem("HexadecimalUppercase", _
                                                                CResource.GetResource("IDCardOutputFormat_HexadecimalUppercase", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("HexadecimalLowercase", _
                                                                CResource.GetResource("IDCardOutputFormat_HexadecimalLowercase", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("BCD", _
                                                                CResource.GetResource("IDCardOutputFormat_BCD", "", "")))
            Return items
        End Function

        ''' <summary>
        ''' ID Card Output Formatリスト(HID iClass SEOS)取得
        ''' </summary>
        ''' <returns>ドロップダウン選択項目</returns>
        Public Shared Function GetIDCardOutputFormatListHidIClassSeos() As ArrayList
            ' Builds the same five codes, resource keys and order as the HID iClass(E) list, but
            ' as its own list, so changing the formats offered for one card type leaves the other
            ' unchanged.
            Dim items As New ArrayList
            items.Add(New v2.Library.Combo.CComboBoxListItem("Binary", _
                                                                CResource.GetResource("IDCardOutputFormat_Binary", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("Decimal", _
                                                                CResource.GetResource("IDCardOutputFormat_Decimal", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("HexadecimalUppercase", _
                                                                CResource.GetResource("IDCardOutputFormat_HexadecimalUppercase", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("HexadecimalLowercase", _
                                                                CResource.GetResource("IDCardOutputFormat_HexadecimalLowercase", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("BCD", _
                                                                CResource.GetResource("IDCardOutputFormat_BCD", "", "")))
            Return items
        End Function

        ''' <summary>
        ''' ID Card Output Formatリスト(MIFARE(E))取得
        ''' </summary>
        ''' <returns>ドロップダウン選択項目</returns>
        Public Shared Function GetIDCardOutputFormatListMifareE() As ArrayList
            ' Again the same five entries as the two HID lists; an edit meant for all three card
            ' types has to be made in each of the three methods.
            Dim items As New ArrayList
            items.Add(New v2.Library.Combo.CComboBoxListItem("Binary", _
                                                                CResource.GetResource("IDCardOutputFormat_Binary", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("Decimal", _
                                                                CResource.GetResource("IDCardOutputFormat_Decimal", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("HexadecimalUppercase", _
                                                                CResource.GetResource("IDCardOutputFormat_HexadecimalUppercase", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("HexadecimalLowercase", _
                                                                CResource.GetResource("IDCardOutputFormat_HexadecimalLowercase", "", "")))
            items.Add(New v2.Library.Combo.CComboBoxListItem("BCD", _
                                                                CResource.GetResource("IDCardOutputFormat_BCD", "", "")))
            Return items
        End Function

    End Class
End Namespace
