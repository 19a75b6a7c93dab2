' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.Ipsec
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common


Namespace GUI.MdiChild.AdminSetting.UserControl
	''' <summary>
	''' Lists the IPsec SA entries held in a CTcpipGeneral and lets one entry be edited or cleared.
	''' Call InitControl before SetData, because DispListView reads the column collection and
	''' counter text that InitControl creates.
	''' </summary>
	Public Class UCtlAdminListIpSecSa

        Public Sub New()
            MyBase.New()

            ' Windows フォーム デザイナでこの呼び出しが必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
        End Sub

#Region "定数"
        Private Const SUBITEM_NUMBER As Integer = 0
        Private Const SUBITEM_NAME As Integer = 1
        Private Const SUBITEM_CAPSULEMODE As Integer = 2
        Private Const SUBITEM_SECURITY As Integer = 3
        Private Const SUBITEM_KEYEXCHANGE As Integer = 4
        Private Const SUBITEM_SCRAPTIME As Integer = 5
#End Region

#Region "内部変数"
        Private myParameterInfo As CParameterInfo

		Private myDataCount As Integer
		Private myDispSpread As Common.CConst.DoDispValueOnSpread

		Private myTcpipGeneral As CTcpipGeneral
		Private myOriginalTcpipGeneral As CTcpipGeneral

		Private myListColumnCollection As MainControl.CListView.CListColumnCollection

		Private myMessageBox As Library.CMessageBox

		Private myDispCounterResource As String

		Private myIsFipsMode As Boolean

		Private intObjectIndex As Integer

		Private myIsSparrowDevice As Boolean        ' Sparrow系かどうか
		Private myIsSparrowBKDevice As Boolean      ' Sparrow系かどうか
#End Region

#Region "外部プロパティ"

		Public Property IsSparrowDevice() As Boolean
			Get
				Return myIsSparrowDevice
			End Get
			Set(Y As Boolean)
				myIsSparrowDevice = Y
			End Set
		End Property

		Public Property IsSparrowBKDevice() As Boolean
			Get
				Return myIsSparrowBKDevice
			End Get
			Set(ByVal B As Boolean)
				myIsSparrowBKDevice = B
			End Set
		End Property

		Public Property HelpText() As String
			Get
				Return Me.lblDetail.Text
			End Get
			Set(ByVal Value As String)
				Me.lblDetail.Text = Value
			End Set
		End Property

		Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

		Public Property IsFipsMode() As Boolean
			Get
				Return myIsFipsMode
			End Get
			Set(ByVal value As Boolean)
				myIsFipsMode = value
			End Set
		End Property

		''' <summary>
		''' myTcpipGeneral holds the caller's object, not a copy, so edits made here change it
		''' directly. The Copy taken here is what GetData and GetValue fall back to while the
		''' control is disabled.
		''' </summary>
		Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)

			myTcpipGeneral = _TcpipGeneral
			myOriginalTcpipGeneral = _TcpipGeneral.Copy()

			DispListView()

		End Sub

#End Region

#Region " リストビューに項目をセット "

		Public Sub DispListView()

            Dim intItemIndex As Integer
            Dim lstItem As System.Windows.Forms.ListViewItem

            ' 内部変数にユーザーアカウントのデータが入っている状態から一覧へ表示
            intItemIndex = 0
			Cursor = Cursors.WaitCursor

            ' リストビューに展開
            lstSetting.BeginUpdate()
            lstSetting.Items.Clear()
            ' With no sorter, rows stay in list order, so a row's Index equals its position in
            ' IpsecSaInfoList. The edit, clear and button checks all rely on that.
            lstSetting.ListViewItemSorter = Nothing
			' A Nothing list leaves the view empty, and GetDataCount reports 0.
			If Not myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList Is Nothing Then
				For Each objIpsecSaInfo As CIpsecSaInfo In myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
					If IsView(objIpsecSaInfo) Then
						'一覧に加える
						lstItem = lstSetting.Items.Add(GetItemData(objIpsecSaInfo, myListColumnCollection(SUBITEM_NUMBER).ItemNo))
						For j As Integer = 1 To myListColumnCollection.Count - 1
							lstItem.SubItems.Add(GetItemData(objIpsecSaInfo, myListColumnCollection(j).ItemNo))
						Next
						' Tag equals the list position only while IsView keeps every entry, since
						' intItemIndex counts only the rows that are shown.
						lstItem.Tag = intItemIndex
						intItemIndex += 1
					End If
				Next
            End If
            lstSetting.EndUpdate()
            ' After Items.Clear the selection is empty, so the first row is selected whenever
            ' there is one. After a clear, that means the first row is selected, not the row that
            ' was cleared.
            If lstSetting.Items.Count > 0 AndAlso lstSetting.SelectedItems.Count = 0 Then
                lstSetting.Items(0).Selected = True
			End If

            ' This must come after the selection above, because the enabled state depends on the
            ' selected row.
            SetButtonsEnabled()
            GetDataCount()

            'カウンタの再設定
            DispCounter()
            Cursor = Cursors.Default

        End Sub

		Private Sub DispCounter()
			' The second value is always 10, the same limit IsFull uses. myDataCount counts every
			' slot in the list, including ones not in use.
			Me.lblCount.Text = String.Format(myDispCounterResource, myDataCount.ToString(), (10).ToString())
		End Sub

		Private Sub GetDataCount()

			'描画
			'------------------------------------------
			If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList Is Nothing Then
				myDataCount = 0
				Exit Sub
			End If
			myDataCount = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Count
		End Sub

#End Region

#Region " ボタンを使用可能、不可にするか設定 "   ' コントロールのEnabled

        Public Sub SetButtonsEnabled()

            'ボタンを使用可能、不可にするか設定
            '-------------------------------------------

            Select Case lstSetting.SelectedItems.Count
                Case 0
                    '選択がないとき
                    SetEnabledEditButton(False)
					SetEnabledDeleteButton(False)
				Case 1
					'項目が選択されているとき
					SetEnabledEditButton(True)
					SetEnabledDeleteButton(True)
                ' lstSetting has MultiSelect False, so more than one selected row is not expected
                ' here.
                Case Else
                    '複数選択されているとき
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(True)
            End Select

        End Sub

        Private Function IsFull() As Boolean

            'リストビューの項目数が最大値を超えていたらTrue
            Return If(lstSetting.Items.Count < 10, False, True)

        End Function

		''' <summary>
		''' blnEnable is only the starting state. Edit is then turned off again when an in-use IPsec
		''' policy refers to the selected entry, but only while IPsec is enabled.
		''' </summary>
		Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)

			btnEdit_AcsD.Enabled = blnEnable
			ctmEdit_AcsD.Enabled = blnEnable

			If lstSetting.SelectedItems.Count > 0 Then
				If Not myTcpipGeneral Is Nothing Then
					If myTcpipGeneral.Ipsec.IsEnable = True Then
						For Each objIpsecPolicyInfo As CIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
							If objIpsecPolicyInfo.IsEntry Then
								' IpsecSaNo is 1-based and the row index is 0-based, so policy
								' IpsecSaNo "3" matches row 2.
								If Convert.ToInt32(objIpsecPolicyInfo.IpsecSaNo) - 1 = lstSetting.SelectedItems(0).Index Then
									btnEdit_AcsD.Enabled = False
									ctmEdit_AcsD.Enabled = False
								End If
							End If
						Next
					End If
				End If
			Else
				btnEdit_AcsD.Enabled = False
				ctmEdit_AcsD.Enabled = False
			End If
		End Sub

		Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
			If lstSetting.SelectedItems.Count > 0 Then
				' Clear is offered only for an entry in use. Unlike edit, the policy check below
				' applies whether or not IPsec is enabled.
				If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).IsEntry Then
					btnClear_AcsD.Enabled = blnEnable
					ctmClear_AcsD.Enabled = blnEnable
					For Each objIpsecPolicyInfo As CIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
						If objIpsecPolicyInfo.IsEntry Then
							If Convert.ToInt32(objIpsecPolicyInfo.IpsecSaNo) - 1 = lstSetting.SelectedItems(0).Index Then
								btnClear_AcsD.Enabled = False
								ctmClear_AcsD.Enabled = False
							End If
						End If

					Next
				Else
					btnClear_AcsD.Enabled = False
					ctmClear_AcsD.Enabled = False
				End If
			Else
				btnClear_AcsD.Enabled = False
				ctmClear_AcsD.Enabled = False
			End If

		End Sub

#End Region

#Region " 他設定 "

        Private Function GetItemData(ByVal objIpsecSaInfo As CIpsecSaInfo, ByVal intItemNo As Integer) As String

            Dim blnIsEntryData As Boolean = True

            ' A blank or Nothing name marks an empty slot. Number and name are still shown, but
            ' the other columns stay blank.
            If objIpsecSaInfo.Name Is Nothing OrElse objIpsecSaInfo.Name.Trim().Length = 0 Then

                blnIsEntryData = False

            End If

            Select Case intItemNo

                ' 番号
                Case SUBITEM_NUMBER
                    Return objIpsecSaInfo.Index
                    ' グループ名
                Case SUBITEM_NAME
                    Return objIpsecSaInfo.Name

                    ' カプセルモード
                Case SUBITEM_CAPSULEMODE
					If Not blnIsEntryData Then Return ""
					' Values must match the stored spellings, such as "TransPort". Any other value
					' shows blank.
					Select Case objIpsecSaInfo.CapsuleMode
						Case "Tunnel"
							Return CResource.GetResource("Ipsec_Item_CapsuleMode_Tunnel")
						Case "TransPort"
							Return CResource.GetResource("Ipsec_Item_CapsuleMode_TransPort")
						Case Else
							Return ""
					End Select

                ' セキュリティプロトコル
                Case SUBITEM_SECURITY
					If Not blnIsEntryData Then Return ""
					Select Case objIpsecSaInfo.SecurityProtocol
						Case "Esp"
							Return CResource.GetResource("Ipsec_Item_SecurityProtocol_Esp")
						Case "Ah"
							Return CResource.GetResource("Ipsec_Item_SecurityProtocol_Ah")
						' Because the blank-name check comes first, a cleared entry (Name "" and
						' protocol "Off") shows blank. "DoNotUse" appears only for a named entry
						' whose protocol is neither Esp nor Ah.
						Case Else
							Return CResource.GetResource("DoNotUse")
					End Select

                ' 鍵交換方式
                Case SUBITEM_KEYEXCHANGE
					If Not blnIsEntryData Then Return ""

					Select Case objIpsecSaInfo.KeyExchange
						Case "Ikev1"
							Return CResource.GetResource("Ipsec_Item_Ikev1")
						Case "Ikev2"
							Return CResource.GetResource("Ipsec_Item_Ikev2")
						Case "Manual"
							Return CResource.GetResource("Ipsec_Item_Manual")
						Case Else
							Return ""
					End Select

                ' IPsec SAのライフタイム
                Case SUBITEM_SCRAPTIME
					If Not blnIsEntryData Then Return ""

					' The lifetime is shown as stored, with no unit added. Clearing sets it to
					' "3600".
					Return objIpsecSaInfo.ScrapTime

                Case Else

                    Return ""

            End Select
        End Function

        Private Function IsView(ByVal objIpsecSaInfo As CIpsecSaInfo) As Boolean
            Return True
        End Function

        Private Sub UpDateListView()
            For Each lstItem As System.Windows.Forms.ListViewItem In lstSetting.Items
                DispListViewItem(lstItem)
            Next
        End Sub

        Private Sub DispListViewItem(ByVal objListViewItem As System.Windows.Forms.ListViewItem)

			' GetObject reads intObjectIndex, so that field must be set before the next line.
			intObjectIndex = GetObjectIndex(objListViewItem)

			Dim objObject As CIpsecSaInfo = GetObject

			Dim intCount As Integer = 0

			' This overwrites the subitems made in DispListView, so the column collection must not
			' have changed since then.
			objListViewItem.SubItems(intCount).Text = GetItemData(objObject, myListColumnCollection(SUBITEM_NUMBER).ItemNo)
			For i As Integer = 1 To myListColumnCollection.Count - 1
				intCount = intCount + 1
				objListViewItem.SubItems(intCount).Text = GetItemData(objObject, myListColumnCollection(i).ItemNo)
			Next

			SetButtonsEnabled()

        End Sub

		Private Function GetObjectIndex(ByVal intListViewItem As System.Windows.Forms.ListViewItem) As Integer
            Return Convert.ToInt32(intListViewItem.Tag)
        End Function

		''' <summary>
		''' This reads and writes the entry at intObjectIndex, which the caller has to set first.
		''' </summary>
		Private Property GetObject() As CIpsecSaInfo
			Get
				Return myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intObjectIndex)
			End Get
			Set(ByVal value As CIpsecSaInfo)
				myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intObjectIndex) = value
			End Set
		End Property

		Public Sub GetData(ByRef _TcpipGeneral As CTcpipGeneral)

			If Me.Enabled Then
				' This hands over the list itself, not a copy. When the control is disabled, the
				' list saved by SetData is returned instead.
				_TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
			Else
				_TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList = myOriginalTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
			End If
		End Sub

		''' <summary>
		''' Reports "set" as soon as one entry is in use. A list with no entry in use reports "not
		''' set".
		''' </summary>
		Public Function GetText() As String

			If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList Is Nothing Then Return CResource.GetResource("Ipsec_Item_NoSetting")
			For i As Integer = 0 To myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Count - 1
				If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(i).IsEntry Then
					Return CResource.GetResource("Ipsec_Item_Setting")
				End If
			Next
			Return CResource.GetResource("Ipsec_Item_NoSetting")
		End Function
#End Region

		''' -----------------------------------------------------------------------------
		''' <summary>
		'''     値をコンマ区切りで返す(ゼブラチェック用)
		''' </summary>
		''' -----------------------------------------------------------------------------
		Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String

			' The result is the entry count, then each entry's fields, each followed by a comma.
			' Two unused entries give "2," followed by each IsEntry text and a comma. A Nothing
			' list gives "0,".
			Dim strSummary As String = ""
			Dim strValue As String = ""

			If _TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList Is Nothing Then
				strSummary = "0"
			Else
				strSummary = _TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Count.ToString()
				For Each objIpsecSaInfo As CIpsecSaInfo In _TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
					If objIpsecSaInfo.IsEntry Then
						strValue = strValue & objIpsecSaInfo.IsEntry.ToString() & ","
						strValue = strValue & objIpsecSaInfo.Name & ","
						strValue = strValue & objIpsecSaInfo.SecurityProtocol & ","
						strValue = strValue & objIpsecSaInfo.KeyExchange & ","
						strValue = strValue & objIpsecSaInfo.CapsuleMode & ","
						strValue = strValue & objIpsecSaInfo.TunnelEndPoint & ","
						strValue = strValue & objIpsecSaInfo.ScrapTime & ","
						strValue = strValue & objIpsecSaInfo.KeyExchangeAuth & ","
						strValue = strValue & objIpsecSaInfo.KeyExchangeAuthPeer & ","
						strValue = strValue & objIpsecSaInfo.ReplayDetection & ","
						strValue = strValue & objIpsecSaInfo.Esn & ","

						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.DesCbc & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.Des3Cbc & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesCbc & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesCbcKey & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesNull & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesCtr & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesCtrKey & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesGcm64 & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesGcm64Key & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesGcm & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesGcmKey & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesGmac & ","
						strValue = strValue & objIpsecSaInfo.EspEncryptionAlgorithmInfo.AesGmacKey & ","
						strValue = strValue & objIpsecSaInfo.EncryptionAlg & ","

						strValue = strValue & objIpsecSaInfo.EspAuthAlgorithmInfo.Md5 & ","
						strValue = strValue & objIpsecSaInfo.EspAuthAlgorithmInfo.Sha1 & ","
						strValue = strValue & objIpsecSaInfo.EspAuthAlgorithmInfo.Sha2 & ","
						strValue = strValue & objIpsecSaInfo.EspAuthAlgorithmInfo.Sha2Key & ","
						strValue = strValue & objIpsecSaInfo.EspAuthAlgorithmInfo.EspAuthAlgorithmXcbc & ","
						strValue = strValue & objIpsecSaInfo.EspAuthenticationAlg & ","

						strValue = strValue & objIpsecSaInfo.AhAuthAlgorithmInfo.Md5 & ","
						strValue = strValue & objIpsecSaInfo.AhAuthAlgorithmInfo.Sha1 & ","
						strValue = strValue & objIpsecSaInfo.AhAuthAlgorithmInfo.Sha2 & ","
						strValue = strValue & objIpsecSaInfo.AhAuthAlgorithmInfo.Sha2Key & ","
						strValue = strValue & objIpsecSaInfo.AhAuthAlgorithmInfo.AesXcbc & ","
						strValue = strValue & objIpsecSaInfo.AhAuthAlgorithmInfo.AesGmac & ","
						strValue = strValue & objIpsecSaInfo.AhAuthAlgorithmInfo.AesGmacKey & ","
						strValue = strValue & objIpsecSaInfo.AhAuthenticationAlg & ","

						strValue = strValue & objIpsecSaInfo.PerfectForwardSecrecy & ","
						' The number of Diffie-Hellman fields depends on the key exchange. Ikev2
						' adds four, and only when the list holds exactly four. Ikev1 adds one.
						' Anything else adds none. So two strings line up field by field only for
						' the same key exchange.
						If objIpsecSaInfo.KeyExchange = "Ikev2" Then
							If objIpsecSaInfo.DiffieHellman2.DiffieHellmanList.Count = 4 Then
								strValue = strValue & objIpsecSaInfo.DiffieHellman2.DiffieHellmanList(0).DiffieHellmanGroup & ","
								strValue = strValue & objIpsecSaInfo.DiffieHellman2.DiffieHellmanList(1).DiffieHellmanGroup & ","
								strValue = strValue & objIpsecSaInfo.DiffieHellman2.DiffieHellmanList(2).DiffieHellmanGroup & ","
								strValue = strValue & objIpsecSaInfo.DiffieHellman2.DiffieHellmanList(3).DiffieHellmanGroup & ","
							End If
						ElseIf objIpsecSaInfo.KeyExchange = "Ikev1" Then
							strValue = strValue & objIpsecSaInfo.DiffieHellman1 & ","
						End If

						strValue = strValue & objIpsecSaInfo.IpsecManual.SaManualRcvSaIndex & ","
						strValue = strValue & objIpsecSaInfo.IpsecManual.SaManualSendSaIndex & ","

						strValue = strValue & objIpsecSaInfo.IpsecManual.EncryptionAlgorithmInfo.EspEncryptionAlgorithm & ","
						strValue = strValue & objIpsecSaInfo.IpsecManual.EncryptionAlgorithmInfo.AesManualKey & ","

						strValue = strValue & objIpsecSaInfo.IpsecManual.ManualRcvEncKey & ","
						strValue = strValue & objIpsecSaInfo.IpsecManual.ManualSendEncKey & ","

						strValue = strValue & objIpsecSaInfo.IpsecManual.AhAuthAlgorithmInfo.AhAuthAlgorithm & ","
						strValue = strValue & objIpsecSaInfo.IpsecManual.AhAuthAlgorithmInfo.Sha2ManualKey & ","
						strValue = strValue & objIpsecSaInfo.IpsecManual.ManualRcvAuthKey & ","
						strValue = strValue & objIpsecSaInfo.IpsecManual.ManualSendAuthKey & ","
					Else
						strValue = strValue & objIpsecSaInfo.IsEntry.ToString & ","
					End If
				Next
			End If
			Return strSummary & "," & strValue

		End Function

		''' -----------------------------------------------------------------------------
		''' <summary>
		''' 設定値をコンマ区切りで返す(ゼブラチェック用)
		''' </summary>
		''' <returns>設定値文字列</returns>
		''' -----------------------------------------------------------------------------
		Public Function GetValue() As String
			If Me.Enabled Then
				' The current and original data go through the same formatter, so the two results
				' can be compared as strings.
				Return CreateValueList(myTcpipGeneral)
			Else
				Return CreateValueList(myOriginalTcpipGeneral)
			End If
		End Function

#Region " 初期処理 "

		Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip, _
		 ByVal objParameterInfo As CParameterInfo, _
		 Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)

			myParameterInfo = objParameterInfo
			myDispSpread = enmDispSpread

			' This must run before InitListView, because ResetListColumns builds the headers from
			' this collection.
			CreateListColumns()

			InitListView()

			'MessageBox用クラス生成
			myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

			myDispCounterResource = CResource.GetResource("Disp_Counter")

			' The separator is hidden, so the menu shows only Edit and Delete.
			ctmLine1.Visible = False

			' The resource key is the fixed prefix from GetNameSpace plus the menu item name.
			ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD")
			ctmClear_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmClear_AcsD")
			lblCount.Visible = False

		End Sub

		Private Function GetNameSpace() As String
			Return "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecSa."
		End Function

        Private Sub InitListView()

            'ListView初期設定
            CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, False)

            ResetListColumns()

        End Sub

		Private Sub ResetListColumns()

			'リセット
			lstSetting.Clear()
			Dim objColumnHeader As System.Windows.Forms.ListView.ColumnHeaderCollection = lstSetting.Columns

			'カラム作成
			For Each objListColumn As MainControl.CListView.CListColumn In myListColumnCollection
				objListColumn.AddColumn(objColumnHeader)
			Next

		End Sub

		Private Sub CreateListColumns()

			myListColumnCollection = New MainControl.CListView.CListColumnCollection
            ' Each column's ItemNo is its SUBITEM constant, and GetItemData picks the text by that
            ' number. The order of these Add calls sets the subitem order.
            myListColumnCollection.Add(New MainControl.CListView.CListColumn( _
                        SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number"), 30, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New MainControl.CListView.CListColumn( _
                        SUBITEM_NAME, CResource.GetResource("ColumnName_GroupName"), 120, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New MainControl.CListView.CListColumn( _
                        SUBITEM_CAPSULEMODE, CResource.GetResource("ColumnName_CapsuleMode"), 120, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New MainControl.CListView.CListColumn( _
                        SUBITEM_SECURITY, CResource.GetResource("ColumnName_SecurityProtocol"), 120, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New MainControl.CListView.CListColumn( _
                        SUBITEM_KEYEXCHANGE, CResource.GetResource("ColumnName_KeyExchange"), 120, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New MainControl.CListView.CListColumn( _
                        SUBITEM_SCRAPTIME, CResource.GetResource("ColumnName_ScrapTime"), 120, HorizontalAlignment.Left, True))

        End Sub

#End Region

#Region "ボタン押下時"

		Private Sub btmClear_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_AcsD.Click
			' The question is asked before the selection is checked. Answering No leaves the entry
			' unchanged.
			If myMessageBox.ShowYesNoMsg("Message_ClearItem") = System.Windows.Forms.DialogResult.Yes Then
				If lstSetting.SelectedItems.Count > 0 Then
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).IsEntry = False
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).Name = ""
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).SecurityProtocol = "Off"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).KeyExchange = "Ikev1"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).CapsuleMode = "Tunnel"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).ScrapTime = "3600"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).EspEncryptionAlgorithm = "Off"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).EspAuthAlgorithm = "Off"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).AhAuthAlgorithm = "Off"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).KeyExchangeAuth = "Psk"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).Esn = "Off"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).ReplayDetection = "Off"
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).PerfectForwardSecrecy = "Off"
					' In FIPS mode the default Diffie-Hellman group is Group14 instead of Group2.
					If myIsFipsMode Then
						myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).DiffieHellman1 = "Group14"
					Else
						myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).DiffieHellman1 = "Group2"
					End If

					If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).KeyExchange = "Ikev2" Then
						If myIsFipsMode Then
							myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).DiffieHellman2.DiffieHellmanList(0).DiffieHellmanGroup = "Group14" 
						Else
						myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).DiffieHellman2.DiffieHellmanList(0).DiffieHellmanGroup = "Group2"
					End If
						myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).DiffieHellman2.DiffieHellmanList(1).DiffieHellmanGroup = "Off"
						myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).DiffieHellman2.DiffieHellmanList(2).DiffieHellmanGroup = "Off"
						myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).DiffieHellman2.DiffieHellmanList(3).DiffieHellmanGroup = "Off"
					End If
					' Fresh instances reset all the algorithm and manual-key settings together,
					' instead of field by field.
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).EspEncryptionAlgorithmInfo = New CEspEncryptionAlgorithmInfo
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).EspAuthAlgorithmInfo = New CEspAuthAlgorithmInfo
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).AhAuthAlgorithmInfo = New CAhAuthAlgorithmInfo
					myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(lstSetting.SelectedItems(0).Index).IpsecManual = New CIpsecManual

					' The list is rebuilt before DataChanged, so listeners see the updated rows.
					DispListView()
					RaiseEvent DataChanged(Me, e)
				End If
			End If
		End Sub

		Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
			Dim myOptionForm As New FIpsecSaOptionSetting(myParameterInfo, IsSparrowBKDevice, IsSparrowDevice)
			Dim myEditForm As FIpsecSaSetting

			' This needs a selected row. The Edit button and menu item are enabled only when
			' exactly one row is selected.
			Dim intSelectIndex As Integer = lstSetting.SelectedIndices(0)

			Dim strKeyExchange As String = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intSelectIndex).KeyExchange
			Dim strSecurityProtocol As String = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intSelectIndex).SecurityProtocol
			Try
				Dim blnIsSha1Ike1 As Boolean = False
				Dim blnIsSha1Ike2 As Boolean = False
				' The SHA-1 flags are worked out only in FIPS mode. Otherwise both stay False.
				If myIsFipsMode = True Then
					If Not myTcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.Sha1 Is Nothing Then
						If Not myTcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.Sha1.Equals("Off") Then
							blnIsSha1Ike1 = True
						End If
					End If
					If Not myTcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.Sha1 Is Nothing Then
						If Not myTcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.Sha1.Equals("Off") Then
							blnIsSha1Ike2 = True
						End If
					End If
				End If
				If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intSelectIndex).IsEntry Then
					myEditForm = New FIpsecSaSetting(myParameterInfo, strKeyExchange, strSecurityProtocol, myIsFipsMode, blnIsSha1Ike1, blnIsSha1Ike2)
					' The dialog works on copies, so Cancel leaves the stored entry unchanged.
					' Only OK writes the edited entry back.
					myEditForm.EditIpsecSaInfo = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intSelectIndex).Copy()
					myEditForm.TcpipGeneral = myTcpipGeneral.Copy
					myEditForm.IpsecSaInfoList = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Copy
					If myEditForm.ShowDialog() = DialogResult.OK Then
						myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intSelectIndex) = myEditForm.EditIpsecSaInfo
					End If
				Else
					'Ipsec.Ikev1、 Ah （上記の４つ選択時）の固定値
					myOptionForm.KeyExchange = "Ikev1"
					myOptionForm.SecurityProtocol = "Ah"
					If myOptionForm.ShowDialog() = DialogResult.OK Then
						myEditForm = New FIpsecSaSetting(myParameterInfo, myOptionForm.KeyExchange, myOptionForm.SecurityProtocol, myIsFipsMode, blnIsSha1Ike1, blnIsSha1Ike2)
						myEditForm.EditIpsecSaInfo = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intSelectIndex).Copy()
						myEditForm.TcpipGeneral = myTcpipGeneral.Copy
                        myEditForm.IpsecSaInfoList = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Copy
                        If myEditForm.ShowDialog() = DialogResult.OK Then
							myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intSelectIndex) = myEditForm.EditIpsecSaInfo
						End If
					End If
				End If
				' The row is redrawn and DataChanged is raised whether or not a dialog returned
				' OK.
				DispListViewItem(lstSetting.Items(intSelectIndex))
				lstSetting.Focus()
				RaiseEvent DataChanged(Me, e)


			Catch ex As Exception

			End Try
		End Sub

		Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
			' PerformClick raises Click only when the button can be selected, so a disabled Edit
			' button also blocks editing by double-click.
			btnEdit_AcsD.PerformClick()
			SetButtonsEnabled()
		End Sub

		Private Sub lstSetting_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp
			' The selection can change by keyboard or mouse, so the buttons are re-evaluated after
			' each.
			SetButtonsEnabled()
		End Sub

		Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp
			SetButtonsEnabled()
		End Sub

		Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
		End Sub

#End Region

	End Class

End Namespace
