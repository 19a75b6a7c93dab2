' Counterpart of plugin 004's Utility.CDeviceInfo.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Namespace Utility

    ''' <summary>
    ''' Builds the item lists for combo boxes. Each item is a key string plus a text read from
    ''' resources, and the order in which items are added is the order the caller receives.
    ''' </summary>
    Public Class CDeviceInfo

        ''' <summary>
        ''' 検索キーの選択リストを取得する
        ''' </summary>
        ''' <param name="objDeviceInfo">[in]装置情報</param>
        ''' <param name="blnAddNoSetting">[in]未設定の項目を追加する場合True</param>
        ''' <returns>検索キーの選択リスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetSearchKeyItemList(ByVal objDeviceInfo As CDevice, ByVal blnAddNoSetting As Boolean) As ArrayList
            ' Untyped ArrayList of CComboBoxListItem, filled in display order.
            Dim objItemList As New ArrayList

            ' The optional NoSetting entry always comes first and carries an empty text instead of
            ' a resource lookup.
            If blnAddNoSetting = True Then
                ' 未設定
                objItemList.Add(New CComboBoxListItem("NoSetting", ""))
            End If

            ' Only the Japan market area gets the kana rows and RaWa. Every other value returned
            ' by WhatIsMyMarketArea falls through to the alphabet-only list.
            If objDeviceInfo.WhatIsMyMarketArea() = DataObjectV751.Device.Common.CEnumDefine.MarketAreaType.Japan Then
                ' 日本版
                objItemList.Add(New CComboBoxListItem("Aa", CResource.GetResource("SearchKey_Aa", "", "")))
                objItemList.Add(New CComboBoxListItem("Ka", CResource.GetResource("SearchKey_Ka", "", "")))
                objItemList.Add(New CComboBoxListItem("Sa", CResource.GetResource("SearchKey_Sa", "", "")))
                objItemList.Add(New CComboBoxListItem("Ta", CResource.GetResource("SearchKey_Ta", "", "")))
                objItemList.Add(New CComboBoxListItem("Na", CResource.GetResource("SearchKey_Na", "", "")))
                objItemList.Add(New CComboBoxListItem("Ha", CResource.GetResource("SearchKey_Ha", "", "")))
                objItemList.Add(New CComboBoxListItem("Ma", CResource.GetResource("SearchKey_Ma", "", "")))
                objItemList.Add(New CComboBoxListItem("Ya", CResource.GetResource("SearchKey_Ya", "", "")))
                ' 日本版の場合、RaWaを実装する
                objItemList.Add(New CComboBoxListItem("RaWa", CResource.GetResource("SearchKey_RaWa", "", "")))
                ' 日本版の場合、アルファベットも追加する
                objItemList.Add(New CComboBoxListItem("Abc", CResource.GetResource("SearchKey_Abc", "", "")))
                ' These alphabet rows repeat the non-Japan branch with the same keys and resource
                ' names, so a change to one branch has to be mirrored in the other to keep both
                ' lists alike.
                objItemList.Add(New CComboBoxListItem("Def", CResource.GetResource("SearchKey_Def", "", "")))
                objItemList.Add(New CComboBoxListItem("Ghi", CResource.GetResource("SearchKey_Ghi", "", "")))
                objItemList.Add(New CComboBoxListItem("Jkl", CResource.GetResource("SearchKey_Jkl", "", "")))
                objItemList.Add(New CComboBoxListItem("Mno", CResource.GetResource("SearchKey_Mno", "", "")))
                objItemList.Add(New CComboBoxListItem("Pqrs", CResource.GetResource("SearchKey_Prqs", "", "")))
                objItemList.Add(New CComboBoxListItem("Tuv", CResource.GetResource("SearchKey_Tuv", "", "")))
                objItemList.Add(New CComboBoxListItem("Wxyz", CResource.GetResource("SearchKey_Wxyz", "", "")))
            Else
                ' 非日本
                objItemList.Add(New CComboBoxListItem("Abc", CResource.GetResource("SearchKey_Abc", "", "")))
                ' Non-Japan list: the eight alphabet groups only, with no kana rows.
                objItemList.Add(New CComboBoxListItem("Def", CResource.GetResource("SearchKey_Def", "", "")))
                objItemList.Add(New CComboBoxListItem("Ghi", CResource.GetResource("SearchKey_Ghi", "", "")))
                objItemList.Add(New CComboBoxListItem("Jkl", CResource.GetResource("SearchKey_Jkl", "", "")))
                objItemList.Add(New CComboBoxListItem("Mno", CResource.GetResource("SearchKey_Mno", "", "")))
                objItemList.Add(New CComboBoxListItem("Pqrs", CResource.GetResource("SearchKey_Prqs", "", "")))
                objItemList.Add(New CComboBoxListItem("Tuv", CResource.GetResource("SearchKey_Tuv", "", "")))
                objItemList.Add(New CComboBoxListItem("Wxyz", CResource.GetResource("SearchKey_Wxyz", "", "")))
            End If

            ' その他
            objItemList.Add(New CComboBoxListItem("Other", CResource.GetResource("SearchKey_Other", "", "")))

            ' Other is always the last item. Worked count: Japan with blnAddNoSetting True gives 1
            ' + 9 kana + 8 alphabet + 1 = 19 items. Another area without NoSetting gives 8 + 1 =
            ' 9.
            Return objItemList
        End Function


        ''' <summary>
        ''' デバイスで登録可能な言語のリストを取得する
        ''' </summary>
        ''' <param name="objDeviceInfo">[in]装置情報</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetLanguageItemList(ByVal objDeviceInfo As CDevice) As ArrayList

            ' 言語の文字列をリストに設定
            Dim objItemList As ArrayList = New ArrayList()

            ' その他
            objItemList.Add(New CComboBoxListItem("Other", CResource.GetResource("Language_Other", "", "")))
            ' Other comes first, then Zh_Cn. The list holds only these two entries, whatever
            ' device is passed in.
            objItemList.Add(New CComboBoxListItem("Zh_Cn", CResource.GetResource("Language_Zh_Cn", "", "")))

            Return objItemList
        End Function


    End Class
End Namespace
