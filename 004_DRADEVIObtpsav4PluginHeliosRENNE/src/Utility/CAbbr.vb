' Shared helpers for CAbbr address entries: they validate entries, count their edit states, paste
' or copy entries between collections, and build the combo-box and list-view contents used to edit
' them. Validator is the hub. ImportDataValidator and both AddressAbbr overloads call it and flag
' failing entries with EEditFlag.EntryError, and DataCount and EmptyDataCount then count that flag
' in different ways. Copy and paste put each incoming entry into the next EEditFlag.Empty slot and
' give it that slot's AbbrNo, so slot numbers stay fixed while contents move. Japanese search keys
' are rewritten to "Other" for non-Japan data, and a change of send group can unlink an entry from
' group entries and program keys.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v3.Library.CS
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo

Namespace Utility
	''' <summary>
	''' Every member is Shared. The SUBITEM_ constants are the zero-based column indices used by
	''' CreateListColumns, from the status column (0) to the search key column (6).
	''' </summary>
	Public Class CAbbr
		Inherits CommonBase

#Region "列島数定義"
        ''' <summary>ListViewSubItem列挙エディットモード</summary>
		Public Const SUBITEM_EDIT_MODE As Integer = 0
        ''' <summary>ListViewSubItem列挙番号</summary>
		Public Const SUBITEM_NUMBER As Integer = 1
        ''' <summary>ListViewSubItem列挙名称</summary>
		Public Const SUBITEM_NAME As Integer = 2
        ''' <summary>ListViewSubItem列挙送信方式</summary>
		Public Const SUBITEM_SEND_MODE As Integer = 3
        ''' <summary>ListViewSubItem列挙宛先</summary>
		Public Const SUBITEM_ADDRESS As Integer = 4
        ''' <summary>ListViewSubItem列挙よく使う</summary>
		Public Const SUBITEM_WELL_USE As Integer = 5
        ''' <summary>ListViewSubItem列挙検索キー</summary>
		Public Const SUBITEM_SEARCH_KEY As Integer = 6
#End Region

		''' <summary>
		''' 短縮データチェック
		''' </summary>
		''' <param name="objAbbr">CAbbrデータ</param>
		''' <param name="strErrorResource">リソースストリング</param>
		''' <returns>チェック結果
		'''		<para>　False:エラー有り</para>
		'''		<para>　True :エラー無し</para>
		''' </returns>
		''' <remarks>引数＝対象データ項目</remarks>
		Public Shared Function Validator(ByVal objAbbr As DataObjectV719.Device.Address.CAbbr, _
										ByRef strErrorResource As String, _
										ByVal strUseBoxID As String, _
										ByVal devDate As String, _
										ByVal IsPrefixSuffix As Boolean) _
									   As Boolean

            '戻り値初期化

            strErrorResource = ""

			' Mode-specific checks run first and write their error key into strErrorResource. Box
			' destinations are checked only when strUseBoxID is non-empty, and it must then parse
			' as "True" or "False", or Convert.ToBoolean throws. All other send modes skip this
			' step.
			Select Case objAbbr.WhatIsMySendMode
				Case SendModeType.BOX
					If Not strUseBoxID = "" Then
						CValidateError.CheckNeccesaryBox(objAbbr.SendConfiguration.AddressInfo, strErrorResource, Convert.ToBoolean(strUseBoxID))
					End If
				Case SendModeType.FTP
					' The FTP port is checked against the port rule that Define.Validater holds
					' for FTP server addresses.
					CValidateError.CheckPortNumberFtp(objAbbr.SendConfiguration.AddressInfo, strErrorResource, Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo)
			End Select

            '入力チェックエラーリソースを取得
            If strErrorResource = "" Then
                '初期化
                Dim strFomatPattern As String = Define.Validater.ErrorFormatPatternValue
                If Not Define.Validater.Execute(objAbbr, IsPrefixSuffix) Then
                    strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strFomatPattern)
                End If
                Define.Validater.ErrorFormatPatternValue = strFomatPattern
            End If
            If strErrorResource = "" Then
                If objAbbr.WhatIsMySendMode() = SendModeType.EMAIL Then
                    ' For e-mail entries with an attached S/MIME certificate, the certificate's
                    ' expiry string is compared with devDate. Both are parsed by
                    ' Convert.ToDateTime using the current culture, so devDate must be in a format
                    ' that culture accepts. An expiry earlier than the device date sets
                    ' "Error_SMime_File". The constructor sits outside the Try, so a certificate
                    ' that fails to load throws before any Reset is needed.
                    If objAbbr.SendConfiguration.AddressInfo.SmimeData = "Exist" Then
                        Dim cert As New System.Security.Cryptography.X509Certificates.X509Certificate(objAbbr.SendConfiguration.AddressInfo.SmimeSetting.CertData)
                        Try
                            If Convert.ToDateTime(cert.GetExpirationDateString()) < Convert.ToDateTime(devDate) Then
                                strErrorResource = "Error_SMime_File"
                            End If
                        Finally
                            ' Reset releases the certificate's resources even when parsing either
                            ' date throws.
                            cert.Reset()
                        End Try
                    End If
                End If
            End If

			' The result is only whether some step set an error key; the key itself goes back
			' through strErrorResource for the caller to show.
			If strErrorResource = "" Then
				Return True
			Else
				Return False
			End If

		End Function

		''' <summary>
		''' インポートデータのチェック
		''' </summary>
		''' <param name="objAbbrCollection">宛先データコレクション</param>
		''' <param name="sUseBoxID">利用boxID</param>
		''' <param name="devDate">装置日付</param>
		''' <remarks></remarks>
		Public Shared Sub ImportDataValidator(ByVal objAbbrCollection As CAbbrCollection, ByVal sUseBoxID As String, ByVal devDate As String, ByVal IsPrefixSuffix As Boolean)
			' One error string is shared by every call, but Validator clears it first, so each
			' entry is judged on its own.
			Dim strErrorResource As String = ""

			For Each objAbbr As DataObjectV719.Device.Address.CAbbr In objAbbrCollection
				' Entries that are not IsEntry are skipped. Entries that pass keep their current
				' EditFlag, and only failures are changed to EntryError.
				If objAbbr.IsEntry Then
                    If Not CAbbr.Validator(objAbbr, strErrorResource, sUseBoxID, devDate, IsPrefixSuffix) Then
                        objAbbr.EditFlag = EEditFlag.EntryError
                    End If
                End If
			Next
		End Sub

		''' <summary>
		''' 短縮インポートデータ変換
		''' </summary>
		''' <param name="objAbbrCollection">CAbbrコレクション</param>
		''' <remarks>日本語検索キーをOtherに入れ替える</remarks>
		Public Shared Sub ConvertItemData(ByVal objAbbrCollection As CAbbrCollection)
            ' Any search key in the Japanese set becomes "Other" and all other keys stay. For
            ' example, "Ka" becomes "Other" while "ABC" is left as it is. GetPasteEnableData uses
            ' this for non-Japan market devices.
            For Each objAbbr As DataObjectV719.Device.Address.CAbbr In objAbbrCollection
                If CAbbr.IsJapaneseSearchKey(objAbbr) Then
                    objAbbr.SearchKey = "Other"
                End If
            Next
        End Sub

        ''' <summary>
        ''' The ten listed keys, including "Ascii", count as Japanese. Any other value, including an
        ''' empty key, returns False and is left untouched by ConvertItemData.
        ''' </summary>
        Private Shared Function IsJapaneseSearchKey(ByVal objAbbr As DataObjectV719.Device.Address.CAbbr) As Boolean
            ' 日本語検索キー判定処理
            Select Case objAbbr.SearchKey
                Case "Aa", "Ka", "Sa", "Ta", "Na", "Ha", "Ma", "Ya", "RaWa", "Ascii"
                    '下記については日本語検索キー
                    Return True
                Case Else
                    'それ以外は英語検索キー
                    Return False
            End Select
        End Function

        ''' <summary>
        ''' Same rewrite as the V719 overload above, for the v2 data objects, so both data
        ''' generations end up with the same key set.
        ''' </summary>
        Public Shared Sub ConvertItemData(ByVal objAbbrCollection As v2.DataObject.Device.Address.CAbbrCollection)
            For Each objAbbr As v2.DataObject.Device.Address.CAbbr In objAbbrCollection
                If CAbbr.IsJapaneseSearchKey(objAbbr) Then
                    objAbbr.SearchKey = "Other"
                End If
            Next
        End Sub

        Private Shared Function IsJapaneseSearchKey(ByVal objAbbr As v2.DataObject.Device.Address.CAbbr) As Boolean
            ' 日本語検索キー判定処理
            Select Case objAbbr.SearchKey
                Case "Aa", "Ka", "Sa", "Ta", "Na", "Ha", "Ma", "Ya", "RaWa", "Ascii"
                    '下記については日本語検索キー
                    Return True
                Case Else
                    'それ以外は英語検索キー
                    Return False
            End Select
        End Function

		''' <summary>
		''' 短縮データ登録数不要数カウント
		''' </summary>
		''' <param name="objAbbrCollection">短縮宛先データコレクション</param>
		''' <param name="intEntryCount">登録数</param>
		''' <param name="intEmptyCount">不要数</param>
		''' <param name="intErrorCount">エラー数</param>
		''' <remarks></remarks>
		Public Shared Sub DataCount(ByVal objAbbrCollection As CAbbrCollection, _
									ByRef intEntryCount As Integer, _
									ByRef intEmptyCount As Integer, _
									ByRef intErrorCount As Integer)

			Dim intIndex As Integer

			intEntryCount = 0
			intEmptyCount = 0
			intErrorCount = 0

			' The loop walks the whole collection by index, so an empty collection leaves all
			' three counts at zero.
			For intIndex = 0 To objAbbrCollection.Count - 1
				Select Case objAbbrCollection.Item(intIndex).EditFlag
					' Only Entry, Edited and Registered count as used. Any other flag, including
					' EntryError and Deleted, is counted in intEmptyCount; EntryError also counts in
					' intErrorCount.
					Case EEditFlag.Entry, EEditFlag.Edited, EEditFlag.Registered
						intEntryCount += 1
					Case EEditFlag.EntryError
						intErrorCount += 1
				End Select
			Next intIndex

			' The empty count is derived, not counted: it is Count minus the used entries. For
			' example, 10 entries with 3 Entry, 2 EntryError, 1 Deleted and 4 Empty give
			' intEntryCount 3, intErrorCount 2 and intEmptyCount 7.
			intEmptyCount = objAbbrCollection.Count - intEntryCount
		End Sub

        ''' <summary>
        ''' 送信モードリスト作成
        ''' </summary>
        ''' <param name="strSendModeList">送信モードリスト</param>
        ''' <param name="objParameterInfo">パラメータ情報クラス</param>
        ''' <param name="objDeviceInfo">装置情報クラス</param>
        ''' <remarks></remarks>
        Public Shared Sub CreateSendModeList(ByRef strSendModeList As String(), ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice)

            ' Modes are appended in this fixed order after whatever strSendModeList already holds.
            ' Passing Nothing starts a new ten-element list.
            Call AddSendModeList(strSendModeList, "Email")
            Call AddSendModeList(strSendModeList, "Fax")
            Call AddSendModeList(strSendModeList, "Ftp")
            Call AddSendModeList(strSendModeList, "WebDav")
            Call AddSendModeList(strSendModeList, "Smb")
            Call AddSendModeList(strSendModeList, "IPAddressFax")
            Call AddSendModeList(strSendModeList, "Ifax")
            Call AddSendModeList(strSendModeList, "Box")
            Call AddSendModeList(strSendModeList, "IPFaxT38")
            Call AddSendModeList(strSendModeList, "None")

        End Sub

        ''' <summary>
        ''' Grows the array by exactly one element per call, copying the old contents into a new
        ''' array each time. For example, a 3-element list has upper bound 2, so UB becomes 3, a
        ''' 4-element array is created, the three old values are copied, and the new mode goes to
        ''' index 3.
        ''' </summary>
        Private Shared Sub AddSendModeList(ByRef strSendModeList As String(), ByVal strSendMode As String)
            If strSendModeList Is Nothing Then
                ReDim strSendModeList(0)
                strSendModeList(0) = strSendMode
            Else
                Dim UB As Integer = strSendModeList.GetUpperBound(0) + 1
                Dim newSendModeList As String() = CType(Array.CreateInstance(GetType(String), UB + 1), String())
                Dim oldSendModeList As String() = strSendModeList
                strSendModeList = newSendModeList
                If Not oldSendModeList Is Nothing Then
                    Array.Copy(oldSendModeList, strSendModeList, Math.Min(UB + 1, oldSendModeList.Length))
                End If
                strSendModeList(UB) = strSendMode
            End If
        End Sub
        ''' <summary>
        ''' 編集有りチェック
        ''' </summary>
        ''' <param name="objAbbrCollection">短縮データコレクションクラス</param>
        ''' <returns>結果
        '''		<para>　False:エラー無し</para>
        '''		<para>　True :エラー有り</para>
        ''' </returns>
        ''' <remarks></remarks>
        Public Shared Function IsEdited(ByVal objAbbrCollection As CAbbrCollection) As Boolean
            Return objAbbrCollection.IsEdited
        End Function

        ''' <summary>
        ''' エラーチェック
        ''' </summary>
        ''' <param name="objAbbrCollection">短縮データコレクションクラス</param>
        ''' <returns>結果
        '''		<para>　False:エラー無し</para>
        '''		<para>　True :エラー有り</para>
        ''' </returns>
        ''' <remarks></remarks>
        Public Shared Function IsError(ByVal objAbbrCollection As CAbbrCollection) As Boolean
            Return objAbbrCollection.IsError
        End Function

        ''' <summary>
        ''' 短縮データのコピー
        ''' </summary>
        ''' <param name="objFromData">コピー元短縮データ</param>
        ''' <param name="objToData">コピー先短縮データ</param>
        ''' <param name="intEditStartRow">開始の行数</param>
        ''' <remarks></remarks>
        Public Shared Function AddressAbbr(ByVal objFromData As v2.DataObject.Device.Address.CAbbrCollection, _
                                           ByVal objToData As CAbbrCollection, _
                                           ByVal intEditStartRow As Integer, _
                                           ByVal IsPrefixSUffix As Boolean) As Integer
            '引数:コピー元短縮データ、コピー先短縮データ、開始の行数

            Dim intFromIndex, intToIndex As Integer
            ' The search for target slots starts at intEditStartRow and only moves forward. Each
            ' target slot is therefore filled at most once, and source entries keep their order.
            Dim intNext As Integer = intEditStartRow
            Dim intDataCount As Integer = 0
            Dim strErrorResource As String = ""

            For intFromIndex = 0 To objFromData.Count - 1
                For intToIndex = intNext To objToData.Count - 1
                    ' Only EEditFlag.Empty slots are filled. The source entry takes the slot's
                    ' AbbrNo and is marked Edited before conversion, so the converted V719 entry
                    ' carries the target number. The source collection is also changed in place.
                    If objToData(intToIndex).EditFlag = EEditFlag.Empty Then
                        'エディットフラグ
                        objFromData(intFromIndex).EditFlag = v2.DataObject.Device.Common.CEnumDefine.EEditFlag.Edited
                        '短縮番号
                        objFromData(intFromIndex).AbbrNo = objToData(intToIndex).AbbrNo
                        Dim objAbbr As DataObjectV719.Device.Address.CAbbr = Nothing
                        ' The v2 entry is converted to the V719 type, and the result replaces the
                        ' object in the slot.
                        objToData(intToIndex) = DataConvertV719.UnityToUnity.V20toV719.Address.CAbbr.ConvertItem(objFromData(intFromIndex), objAbbr)
                        ' Validation passes "True" so the Box check runs, and it uses the PC's
                        ' current time as the device date, so S/MIME expiry is judged against
                        ' local time. Entries that fail stay in the list but are flagged
                        ' EntryError.
                        If Not Utility.CAbbr.Validator(objToData(intToIndex), strErrorResource, Boolean.TrueString, Date.Now.ToString(), IsPrefixSUffix) Then
                            objToData(intToIndex).EditFlag = EEditFlag.EntryError
                        End If
                        ' Once no Empty slot remains after intNext, each remaining source entry
                        ' finds nothing and is not placed. For example, with start row 2, Empty
                        ' slots at 3 and 5 and three source entries, the first goes to 3, the
                        ' second to 5, the third is dropped, and 2 is returned.
                        intNext = intToIndex + 1
                        intDataCount += 1
                        Exit For
                    End If
                Next intToIndex
            Next intFromIndex

            ' The return value is the number of entries actually placed, which can be less than
            ' objFromData.Count.
            Return intDataCount

        End Function
        ''' <summary>
        ''' モード毎回線選択子項目一覧
        ''' </summary>
        ''' <param name="objDevice">装置情報</param>
        ''' <returns>子項目一覧</returns>
        ''' <remarks></remarks>
        Public Shared Function GetComLineItemList(ByVal objDevice As DataObjectV719.CDevice) As ArrayList
            Dim objDeviceAdmin As DataObjectV719.Device.CDeviceAdminSetting = objDevice.DeviceData.DeviceAdminSetting
            ' 回線選択子項目
            Dim strItemlist As New ArrayList

            ' "None"　追加
            strItemlist.Add(New CComboBoxListItem("None", CResource.GetResource("CommLine_None", "", "")))

            ' 回線１(リソース)
            strItemlist.Add(New CComboBoxListItem("Line1", CResource.GetResource("CommLine_1", "", "")))

            ' The list is always "None" followed by "Line1". These keys match the CommLine values
            ' that the paste and copy code resets to "None".
            Return strItemlist

        End Function

        ''' <summary>
        ''' ListViewカラムの作成
        ''' </summary>
        ''' <returns>ListColumnCollection</returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As CListView.CListColumnCollection
            ' Column order and indices follow the SUBITEM_ constants, so list-view subitems have
            ' to be filled in the same order. Titles are read from resources each time this runs.
            Return New CListView.CListColumnCollection From { _
                New CListView.CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True), _
                New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True), _
                New CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_DialName", "", ""), 150, HorizontalAlignment.Left, True), _
                New CListView.CListColumn(SUBITEM_SEND_MODE, CResource.GetResource("ListColumn_SendMode", "", ""), 55, HorizontalAlignment.Left, True), _
                New CListView.CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ListColumn_Address", "", ""), -2, HorizontalAlignment.Left, True), _
                New CListView.CListColumn(SUBITEM_WELL_USE, CResource.GetResource("ListColumn_WellUse", "", ""), 55, HorizontalAlignment.Left, True), _
                New CListView.CListColumn(SUBITEM_SEARCH_KEY, CResource.GetResource("ListColumn_SearchKey", "", ""), 55, HorizontalAlignment.Left, True) _
            }
        End Function

        ''' <summary>
        ''' IPFaxT38回線選択子項目一覧 
        ''' </summary>
        ''' <param name="IsFaxMultiLineSupport">FAXマルチライン対応機であるか</param>
        ''' <returns>子項目一覧</returns>
        ''' <remarks></remarks>
        Public Shared Function GetLineSettingItemList(ByVal IsFaxMultiLineSupport As Boolean) As ArrayList
            ' 回線選択子項目
            Dim strItemlist As New ArrayList

            ' Multi-line fax devices get Line1 to Line4, and other devices get only the single
            ' "LineNotUsed" choice.
            If IsFaxMultiLineSupport Then
                ' 回線１(リソース)
                strItemlist.Add(New CComboBoxListItem("Line1", CResource.GetResource("IPFaxT38_LineSetting_Line1", "", "")))
                ' 回線２(リソース)
                strItemlist.Add(New CComboBoxListItem("Line2", CResource.GetResource("IPFaxT38_LineSetting_Line2", "", "")))
                ' 回線３(リソース)
                strItemlist.Add(New CComboBoxListItem("Line3", CResource.GetResource("IPFaxT38_LineSetting_Line3", "", "")))
                ' 回線４(リソース)
                strItemlist.Add(New CComboBoxListItem("Line4", CResource.GetResource("IPFaxT38_LineSetting_Line4", "", "")))
            Else
                ' 使用しない(リソース)
                strItemlist.Add(New CComboBoxListItem("LineNotUsed", CResource.GetResource("IPFaxT38_LineSetting_LineNotUsed", "", "")))
            End If

            Return strItemlist
        End Function
        ''' <summary>
        ''' IPFaxT38プロトコル表示名取得メソッド 
        ''' </summary>
        ''' <returns>子項目一覧</returns>
        ''' <remarks></remarks>
        Public Shared Function GetConnectionModeItemList() As ArrayList
            ' UDP is listed before TCP, so it is the first item of the combo list.
            Return New ArrayList(New CComboBoxListItem() { _
                                                    New CComboBoxListItem("UDP", CResource.GetResource("IPFaxT38_ConnectionMode_UDP", "", "")), _
                                                    New CComboBoxListItem("TCP", CResource.GetResource("IPFaxT38_ConnectionMode_TCP", "", "")) _
                                                    })
        End Function

        ''' <summary>
        ''' ListViewカラムのリセット処理
        ''' </summary>
        ''' <param name="objListColumnCollection">ListColumnCollection</param>
        ''' <param name="lstView">Listview</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, _
                                           ByVal lstView As ListView)

            Dim lvchListColumns As ListView.ColumnHeaderCollection
            Dim objListColumn As CListView.CListColumn

            'ListViewをクリア
            lstView.Clear()

            ' ListView.Clear removes all items and column headers. Each column object then adds
            ' itself back in collection order, so the collection's order becomes the on-screen
            ' order.
            lvchListColumns = lstView.Columns

            For Each objListColumn In objListColumnCollection
                objListColumn.AddColumn(lvchListColumns)
            Next objListColumn

        End Sub

        ''' <summary>
        ''' 短縮貼り付可能コレクションの作成
        ''' </summary>
        ''' <param name="objClipAbbrCollection">コピー元短縮コレクション</param>
        ''' <returns>短縮コレクション</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPasteEnableData(ByVal objClipDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                                  ByVal objClipAbbrCollection As CAbbrCollection, _
                                                  ByVal objMyDeviceInfo As DataObjectV719.CDevice, _
                                                  ByVal objMyDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                                  ByVal objParameterInfo As CParameterInfo) As CAbbrCollection

            ' A new collection is built. Each accepted clipboard entry is taken through Copy
            ' before anything on it is changed.
            Dim objMyAbbrCollection As New CAbbrCollection
            Dim objMyAbbr As DataObjectV719.Device.Address.CAbbr

            'データが存在する間繰り返し
            For Each objClipAbbr As DataObjectV719.Device.Address.CAbbr In objClipAbbrCollection

                ' Cleared on every pass. An entry whose mode has no Case here, or whose device
                ' check fails, leaves this Nothing and is skipped.
                objMyAbbr = Nothing

                'MyDeviceがサポートしている機能であればコピー
                Select Case objClipAbbr.WhatIsMySendMode()
                    ' Box entries are pasted only when both devices report the same MAC address,
                    ' because Box numbers do not line up across different devices.
                    Case SendModeType.BOX
                        '異機種間の場合、Box番号の整合性が取れないため
                        If objMyDeviceManagementInfo.MacAddress = objClipDeviceManagementInfo.MacAddress Then
                            objMyAbbr = objClipAbbr.Copy
                        End If

                    Case SendModeType.FAX
                        ' Fax entries are accepted when the device supports fax, or when it has
                        ' prefix/suffix enabled and an HDD installed.
                        If (objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax) OrElse _
                             (objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix AndAlso objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled) Then
                            objMyAbbr = objClipAbbr.Copy
                            ' Add FaxCommLine judge
                            If Not objMyAbbr.FaxConfiguration.FaxCommonMode.CommLine.IsAutoInfo Then
                                If objMyAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "Line2" And Not objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd Then

                                    objMyAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                                End If
                                If objMyAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "Line3" And Not objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd Then

                                    objMyAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                                End If
                                If objMyAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "Line4" And Not objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th Then

                                    objMyAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                                End If

                            End If
                        End If

                    ' E-mail entries are copied with no capability check.
                    Case SendModeType.EMAIL
                        objMyAbbr = objClipAbbr.Copy

                    Case SendModeType.FTP, SendModeType.SMB
                        ' FTP and SMB entries need scan support. In PKI security mode the SMB user
                        ' and password are cleared, for FTP entries as well as SMB entries.
                        If objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan Then
                            objMyAbbr = objClipAbbr.Copy
                            If (objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True) Then
                                objMyAbbr.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                                objMyAbbr.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty
                            End If
                        End If

                    ' The remaining network modes are accepted only when the parameter info
                    ' reports support for that mode on this device.
                    Case SendModeType.Ifax
                        If objParameterInfo.IsSupportIfax(objMyDeviceInfo) Then
                            objMyAbbr = objClipAbbr.Copy
                        End If
                    Case SendModeType.SipFax
                        If objParameterInfo.IsSupportSipFax(objMyDeviceInfo) Then
                            objMyAbbr = objClipAbbr.Copy
                        End If
                    Case SendModeType.IPAddressFax
                        'IPアドレスFAX送信設定にて送信モードに IPアドレスFAX が存在するインスタンスにて、短縮登録情報が存在しない問題の対応
                        If objParameterInfo.IsSupportIPAddressFax(objMyDeviceInfo) Then
                            objMyAbbr = objClipAbbr.Copy
                        End If
                    Case SendModeType.WebDav
                        If objParameterInfo.IsSupportWebDAV(objMyDeviceInfo) Then
                            objMyAbbr = objClipAbbr.Copy
                        End If
                    Case SendModeType.IPFaxT38
                        If objParameterInfo.IsSupportIPFaxT38(objMyDeviceInfo) Then
                            objMyAbbr = objClipAbbr.Copy
                        End If
                End Select

                ' When the devices differ (different MAC addresses), the pasted entry switches to
                ' level-based reference and takes the source's reference level. A group number of
                ' "0" is raised to "1".
                If Not objMyAbbr Is Nothing Then
                    If objMyDeviceManagementInfo.MacAddress <> objClipDeviceManagementInfo.MacAddress Then
                        objMyAbbr.ReferLicence.UseReferLicence = "Level"
                        objMyAbbr.ReferLicence.ReferPossibleLevel = objClipAbbr.ReferLicence.ReferPossibleLevel
                        If objMyAbbr.ReferLicence.ReferGroupNo = "0" Then
                            objMyAbbr.ReferLicence.ReferGroupNo = "1"
                        End If
                    End If

                    If Not objMyAbbr Is Nothing Then
                        objMyAbbrCollection.Add(objMyAbbr.Copy)
                    End If
                End If

            Next

            ' For non-Japan devices, Japanese search keys are rewritten to "Other" after all
            ' entries have been collected.
            If objMyDeviceInfo.WhatIsMyMarketArea() <> MarketAreaType.Japan Then

                ConvertItemData(objMyAbbrCollection)
            End If

            Return objMyAbbrCollection

        End Function


        ''' <summary>
        ''' Returns OK without side effects when the edited entry is Empty or its send group is
        ''' unchanged. Returns No if the user declines the prompt. Otherwise it unlinks the entry
        ''' from group entries and program keys of another group, then returns OK. For example,
        ''' changing Fax to Smb moves the entry from FAX to FILE_EX and prompts, while changing
        ''' Email to Box stays within OTHERS and returns OK at once.
        ''' </summary>
        Public Shared Function LinkCancelToGroupAndProgram(ByVal objOriginalAbbr As DataObjectV719.Device.Address.CAbbr, _
                                                           ByVal objEditAbbr As DataObjectV719.Device.Address.CAbbr, _
                                                           ByVal objGroupAbbrCollection As CGroupAbbrCollection, _
                                                           ByVal objProgramKeyCollection As CProgramKeyCollection, _
                                                           ByVal objParameterInfo As CParameterInfo) As DialogResult
            ' Both groups are derived from the SendMode strings: one for the stored original and
            ' one for the edited copy.
            Dim eMySendGroupType As SendGroupType = CAbbr.GetSendGroupType(objOriginalAbbr.SendConfiguration.AddressInfo.SendMode)
            Dim eSendGroupType As SendGroupType = CAbbr.GetSendGroupType(objEditAbbr.SendConfiguration.AddressInfo.SendMode)

            If objEditAbbr.EditFlag = EEditFlag.Empty Then
                Return DialogResult.OK
            End If

            If eSendGroupType = eMySendGroupType Then
                Return DialogResult.OK
            End If

            Dim MessageBox As New CMessageBox(objParameterInfo.MessageBoxTitle)
            ' Answering No returns No and leaves both collections untouched.
            If MessageBox.ShowYesNoMsg("Message_ComfirmChangeComMode") = DialogResult.No Then
                Return DialogResult.No
            End If

            Dim intI, intIndex, intAbbrCount As Integer
            For Each objGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr In objGroupAbbrCollection
                If objGroupAbbr.IsEntry Or objGroupAbbr.IsError Then
                    If Not eSendGroupType = SendGroupType.OTHERS Then
                        If Not objGroupAbbr.WhatIsMySendGroup = eSendGroupType Then
                            intIndex = -1
                            intAbbrCount = objGroupAbbr.AbbrNoList.Count
                            For intI = 0 To intAbbrCount - 1
                                ' Numbers are compared as integers, so "007" and "7" match. A
                                ' non-numeric number makes Convert.ToInt32 throw.
                                If Convert.ToInt32(objGroupAbbr.AbbrNoList.Item(intI)) = Convert.ToInt32(objEditAbbr.AbbrNo) Then
                                    intIndex = intI
                                    Exit For
                                End If
                            Next
                            If intIndex <> -1 Then
                                objGroupAbbr.AbbrNoList.RemoveAt(intIndex)
                                ' Removing a member from a Registered group sets it back to Entry,
                                ' so the group shows as changed.
                                If objGroupAbbr.EditFlag = EEditFlag.Registered Then
                                    objGroupAbbr.EditFlag = EEditFlag.Entry
                                End If
                                intAbbrCount = intAbbrCount - 1
                            End If
                            ' A group that had this member removed and is left with no members is
                            ' deleted through CGroupAbbr.DeleteGroupAbbr, which also receives the
                            ' program keys.
                            If intIndex <> -1 AndAlso intAbbrCount = 0 Then
                                CGroupAbbr.DeleteGroupAbbr(objGroupAbbr, objProgramKeyCollection)
                            End If
                        End If
                    End If
                End If
            Next

            For Each objProgramKey As DataObjectV719.Device.Address.CProgramKey In objProgramKeyCollection
                If objProgramKey.IsEntry Or objProgramKey.IsError Then
                    If Not eSendGroupType = SendGroupType.OTHERS Then
                        If Not objProgramKey.WhatIsMySendGroup = eSendGroupType Then
                            ' A program key is deleted only when its send mode is ABBR, its AbbrNo
                            ' matches the edited entry, and its send group differs from the new
                            ' one.
                            If objProgramKey.WhatIsMySendMode = SendModeType.ABBR Then
                                If Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.AbbrNo) = Convert.ToInt32(objEditAbbr.AbbrNo) Then
                                    CProgramKey.DeleteProgramKey(objProgramKey)
                                End If
                            End If
                        End If
                    End If
                End If
            Next
            ' The list view is refreshed once, after both passes, so all removals appear together.
            objParameterInfo.UpdateListViewByDeleteSpeedDial()
            Return DialogResult.OK

        End Function

        ''' <summary>
        ''' Only "Ftp" and "Smb" map to FILE_EX, and only "Fax" maps to FAX. Every other string,
        ''' including "" and unknown modes, maps to OTHERS, so a change between two OTHERS modes
        ''' never unlinks anything.
        ''' </summary>
        Private Shared Function GetSendGroupType(ByVal strSendMode As String) As SendGroupType

            Select Case strSendMode
                Case "Email"
                    Return SendGroupType.OTHERS
                Case "Ftp"
                    Return SendGroupType.FILE_EX
                Case "Smb"
                    Return SendGroupType.FILE_EX
                Case "Fax"
                    Return SendGroupType.FAX
                Case "Box"
                    Return SendGroupType.OTHERS
                Case "Ifax"
                    Return SendGroupType.OTHERS
                Case "Abbr"
                    Return SendGroupType.OTHERS
                Case "GroupAbbr"
                    Return SendGroupType.OTHERS
                Case "UniversalSend"
                    Return SendGroupType.OTHERS
                Case "None"
                    Return SendGroupType.OTHERS
                Case ""
                    Return SendGroupType.OTHERS
                Case "IPFaxT38"
                    Return SendGroupType.OTHERS
                Case "SipFax", "IPAddressFax"
                    Return SendGroupType.OTHERS
                Case Else
                    Return SendGroupType.OTHERS
            End Select
        End Function

		''' <summary>
		''' 短縮データの送信モードの変換
		''' </summary>
		''' <param name="objAbbrCollection">短縮データコレクションクラス</param>
		''' <param name="_SendMode">変換元の送信モードを格納する列挙型</param>
		''' <param name="_TargetModel">変換先の送信モードを格納する列挙型</param>
		''' <remarks></remarks>
        Public Shared Sub ConvertSendMode(ByVal objAbbrCollection As CAbbrCollection, _
                                           ByVal _SendMode As SendModeType, _
                                           ByVal _TargetModel As TargetModelType)

            ' Only a SipFax target does any work. FAX and every other value leave the collection
            ' unchanged.
            If _SendMode = DataObjectV719.Device.Common.CEnumDefine.SendModeType.FAX Then

                Exit Sub

            Else
                If _SendMode = DataObjectV719.Device.Common.CEnumDefine.SendModeType.SipFax Then
                    '短縮データ
                    For Each objAbbr As DataObjectV719.Device.Address.CAbbr In objAbbrCollection
                        '変換元のSendModeを変換先(IPAddress→SipFax)に設定
                        objAbbr.SendConfiguration.AddressInfo.SendMode = (_SendMode).ToString
                        ' Every entry, whatever its current mode, gets send mode "SipFax" and has
                        ' its fax phone number moved into the SipFax field. The fax number is then
                        ' cleared, and the network fax model is set to the name of _TargetModel.
                        objAbbr.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber = objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber
                        objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = ""
                        '機種指定の変換
                        objAbbr.FaxConfiguration.NetworkFaxMode.Model = _TargetModel.ToString
                    Next

                End If

            End If

        End Sub

		''' <summary>
		''' 複数の短縮データの変換
		''' </summary>
		''' <param name="objFromData">短縮コレクション</param>
		''' <param name="objToData">短縮コレクション</param>
		''' <remarks></remarks>
		Public Shared Sub ConvertCollection(ByVal objFromData As v2.DataObject.Device.Address.CAbbrCollection, ByVal objToData As CAbbrCollection)
            Dim intIndex As Integer
            Dim objAbbr As DataObjectV719.Device.Address.CAbbr = Nothing

            ' Converted entries are appended in source order after any entries objToData already
            ' holds. Nothing is validated or renumbered here.
            For intIndex = 0 To objFromData.Count - 1
                objToData.Add(DataConvertV719.UnityToUnity.V20toV719.Address.CAbbr.ConvertItem(objFromData(intIndex), objAbbr))
            Next
        End Sub

        ''' <summary>
        ''' 短縮データのコピー
        ''' </summary>
        ''' <param name="objFromData">コピー元短縮データ</param>
        ''' <param name="objToData">コピー先短縮データ</param>
        ''' <param name="intEditStartRow">開始の行数</param>
        ''' <remarks></remarks>
        Public Shared Function AddressAbbr(ByVal objFromData As CAbbrCollection, _
                                           ByVal objToData As CAbbrCollection, _
                                           ByVal intEditStartRow As Integer, _
                                           ByVal IsPrefixSuffix As Boolean, _
                                           ByVal objSupportFunction As CSupportFunction, _
                                           ByVal objMultiLinesLineSetting As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CMultiLinesLineSetting) As Integer
            '引数:コピー元短縮データ、コピー先短縮データ、開始の行数

            Dim intFromIndex, intToIndex As Integer
            ' Same slot filling as the v2 overload, except that the source object itself is put
            ' into the target slot. Both collections then hold the same instance, carrying the new
            ' AbbrNo and the Edited flag.
            Dim intNext As Integer = intEditStartRow
            Dim intDataCount As Integer = 0
            Dim strErrorResource As String = ""

            For intFromIndex = 0 To objFromData.Count - 1
                For intToIndex = intNext To objToData.Count - 1
                    If objToData(intToIndex).EditFlag = EEditFlag.Empty Then
                        'エディットフラグ
                        objFromData(intFromIndex).EditFlag = EEditFlag.Edited
                        '短縮番号
                        objFromData(intFromIndex).AbbrNo = objToData(intToIndex).AbbrNo
                        objToData(intToIndex) = objFromData(intFromIndex)
                        ' An S/MIME flag of "Exist" with no settings is downgraded to "NoExist".
                        ' Otherwise the settings' AddressNo is updated to follow the entry's new
                        ' AbbrNo.
                        If objToData(intToIndex).SendConfiguration.AddressInfo.SmimeData = "Exist" Then
                            If objToData(intToIndex).SendConfiguration.AddressInfo.SmimeSetting Is Nothing Then
                                objToData(intToIndex).SendConfiguration.AddressInfo.SmimeData = "NoExist"
                            Else
                                objToData(intToIndex).SendConfiguration.AddressInfo.SmimeSetting.AddressNo = objToData(intToIndex).AbbrNo
                            End If
                        End If
                        If objToData(intToIndex).WhatIsMySendMode = SendModeType.FAX Then
                            ' Add FaxCommLine judge
                            If objToData(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line2") Then
                                If Not objSupportFunction.IsSupportFax2nd OrElse objMultiLinesLineSetting.Line2Setting.Equals("ReceiveOnly") Then
                                    objToData(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                                End If
                            End If
                            If objToData(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line3") Then
                                If Not objSupportFunction.IsSupportFax3rd OrElse objMultiLinesLineSetting.Line3Setting.Equals("ReceiveOnly") Then
                                    objToData(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                                End If
                            End If
                            If objToData(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line4") Then
                                If Not objSupportFunction.IsSupportFax4th OrElse objMultiLinesLineSetting.Line4Setting.Equals("ReceiveOnly") Then
                                    objToData(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                                End If
                            End If
                        End If
                        ' As in the v2 overload: the Box check runs, current local time serves as
                        ' the device date, and failures stay in place flagged EntryError.
                        If Not Utility.CAbbr.Validator(objToData(intToIndex), strErrorResource, Boolean.TrueString, Date.Now.ToString(), IsPrefixSuffix) Then
                            objToData(intToIndex).EditFlag = EEditFlag.EntryError
                        End If
                        ' After the last Empty slot is used, later source entries are dropped, and
                        ' the return value counts only the entries placed.
                        intNext = intToIndex + 1
                        intDataCount += 1
                        Exit For
                    End If
                Next intToIndex
            Next intFromIndex

            Return intDataCount

        End Function

        ''' <summary>
        ''' 短縮データ登録不要数カウント
        ''' </summary>
        ''' <param name="objAbbrCollection">短縮宛先データコレクション</param>
        ''' <returns>不要数</returns>
        ''' <remarks></remarks>
        Public Shared Function EmptyDataCount(ByVal objAbbrCollection As CAbbrCollection) As Integer
            Dim intIndex As Integer

            ' Busy entries are those flagged Entry, Edited, Deleted or Registered. Unlike
            ' DataCount, this counts Deleted as occupied and EntryError as free.
            Dim intBusyCount As Integer = 0

            For intIndex = 0 To objAbbrCollection.Count - 1
                Select Case objAbbrCollection.Item(intIndex).EditFlag
                    Case EEditFlag.Entry, EEditFlag.Edited, EEditFlag.Deleted, EEditFlag.Registered
                        intBusyCount += 1
                End Select
            Next intIndex

            ' For example, 10 entries with 3 Entry, 1 Deleted, 2 EntryError and 4 Empty give 4
            ' busy and return 6, where DataCount would report 7 empty.
            Return (objAbbrCollection.Count - intBusyCount)

        End Function

        ''' <summary>
        ''' Clears the SMB user name and password of every entry whose SendMode is "Smb". Unlike the
        ''' PKI clearing in GetPasteEnableData, FTP entries are left unchanged here.
        ''' </summary>
        Public Shared Sub ConvertSendMode4PKI(ByVal objAbbrCollection As CAbbrCollection)
            For Each objAbbr As DataObjectV719.Device.Address.CAbbr In objAbbrCollection
                If objAbbr.SendConfiguration.AddressInfo.SendMode = "Smb" Then
                    objAbbr.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                    objAbbr.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty
                End If
            Next
        End Sub
    End Class
End Namespace
