' Builds the fixed choice lists for the device administration combo boxes and holds a few checks
' used with them. Most functions return a new ArrayList of CComboBoxListItem pairs, each a fixed
' value string and a label looked up by CResource.GetResource. GetAppKeyItemList is the one list
' that changes with flags and device data passed in. The checks keep no state:
' chkEnableSetWebService folds four flags into one number, and SecurityValidator hands the counter
' password to PasswordAgreementOk, which tests it against a minimum length and a
' repeated-character rule. No field is shared, so the calls can come in any order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter

Namespace Utility
Partial Public Class CAdmin

	''' <summary>
	''' [メソッド]IPsec SA AH認証アルゴリズムのListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetIpsecSaAhAuthAlgorithmItemList() As ArrayList
		' Each call builds a fresh list, so a caller may bind or change it without touching
		' another caller's copy. The first argument of each item is the value string and the
		' second is its label, and the items keep the order in which they are added.
		Dim aryListItem As New ArrayList
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", CResource.GetResource("IpsecSa_AhAuthAlgorithm_Off", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Md5", CResource.GetResource("IpsecSa_AhAuthAlgorithm_Md5", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Sha1", CResource.GetResource("IpsecSa_AhAuthAlgorithm_Sha1", String.Empty, "")))
		Return aryListItem
	End Function

#Region " Function - UserDefinition"
	''' <summary>
	''' [メソッド]PFSのカプセルモードのListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	''' <remarks>
	''' </remarks>
	Public Shared Function GetPfsCapsuleModeItemList() As ArrayList
		' The value string keeps the mixed case "TransPort" as written, so any code comparing
		' against it must use that exact spelling unless it compares without case.
		Dim aryListItem As New ArrayList
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", CResource.GetResource("Pfs_CapsuleMode_Off", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Tunnel", CResource.GetResource("Pfs_CapsuleMode_Tunnel", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("TransPort", CResource.GetResource("Pfs_CapsuleMode_TransPort", String.Empty, "")))
		Return aryListItem
	End Function
	''' <summary>
	''' [メソッド]Scan FileNameのListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	''' <remarks>
	''' </remarks>
	Public Shared Function GetScanFileNameAddStringItemList() As ArrayList
		' There are two choices only, and their labels come from the AddString_ resource keys
		' rather than from keys named after this list.
		Dim aryListItem As New ArrayList
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("DeviceName", CResource.GetResource("AddString_DeviceName", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("AnyString", CResource.GetResource("AddString_AnyString", String.Empty, "")))
		Return aryListItem
	End Function
#End Region
#Region " Function - Link/Export"

	''' <summary>
	''' [メソッド]WinsNodeTypeのListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetWinsNodeTypeItemList() As ArrayList
		' The four NetBIOS node types come in B, P, M, H order. The value strings carry the Node
		' suffix, while the resource keys use only the letter.
		Dim aryListItem As New ArrayList
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("BNode", CResource.GetResource("WinsNodeType_B", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("PNode", CResource.GetResource("WinsNodeType_P", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("MNode", CResource.GetResource("WinsNodeType_M", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("HNode", CResource.GetResource("WinsNodeType_H", String.Empty, "")))
		Return aryListItem
	End Function


	''' <summary>
	''' [メソッド]SMB使用プロトコルのListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetSmbProtocolItemList() As ArrayList
		' Both choices include SMB2 and SMB3, and they differ only in whether SMB1 is also named
		' in the value string.
		Dim aryListItem As New ArrayList
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Smb2Smb3", CResource.GetResource("SmbProtocol_Smb2Smb3", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Smb1Smb2Smb3", CResource.GetResource("SmbProtocol_Smb1Smb2Smb3", String.Empty, "")))
		Return aryListItem
	End Function


	''' <summary>
	''' [メソッド]Client SMB メッセージ署名設定のListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetClientSmbMsgSigningSettingItemList() As ArrayList
		' The client list and the server list below use the same three values and the same
		' resource keys, so a change to one of those resource texts shows in both combos.
		Dim aryListItem As New ArrayList
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Enable", CResource.GetResource("SmbMsgSigningSetting_Enable", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Disable", CResource.GetResource("SmbMsgSigningSetting_Disable", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Required", CResource.GetResource("SmbMsgSigningSetting_Required", String.Empty, "")))
		Return aryListItem
	End Function


	''' <summary>
	''' [メソッド]Server SMB メッセージ署名設定のListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetServerSmbMsgSigningSettingItemList() As ArrayList
		Dim aryListItem As New ArrayList
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Enable", CResource.GetResource("SmbMsgSigningSetting_Enable", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Disable", CResource.GetResource("SmbMsgSigningSetting_Disable", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Required", CResource.GetResource("SmbMsgSigningSetting_Required", String.Empty, "")))
		Return aryListItem
	End Function


#End Region

	''' <summary>
	''' [メソッド]Webサービス設定ボタンの活性制御をする.
	''' </summary>
	''' <param name="IsSslOn">SSLの設定有効</param>
	''' <param name="IsWebServiceSslOn">WebサービスSSLの設定有効</param>
	''' <param name="IsWebPrintOn">Web印刷の設定有効</param>
	''' <param name="IsWebScanOn">Web読み込みの設定有効</param>
	''' <returns>制御状態</returns>
	''' <remarks>
	''' </remarks>
	Public Shared Function chkEnableSetWebService( _
		ByVal IsSslOn As Boolean, _
		ByVal IsWebServiceSslOn As Boolean, _
		ByVal IsWebPrintOn As Boolean, _
		ByVal IsWebScanOn As Boolean) As Boolean

		' The sum packs the four flags into one integer, and the If below tests that integer
		' against fixed values.
		Dim iChkVal As Integer

		' Convert.ToInt32 turns True into 1, so each true flag gives -1, which is shifted and then
		' masked to its low four bits. That makes the weights 8 for IsSslOn, 12 for
		' IsWebServiceSslOn (-4 And 15), 14 for IsWebPrintOn (-2 And 15) and 15 for IsWebScanOn.
		' False flags add 0. For example, SSL and print on gives 8 + 14 = 22.
		iChkVal = ((Convert.ToInt32(IsSslOn) * -1 << 3) And 15) _
				  + ((Convert.ToInt32(IsWebServiceSslOn) * -1 << 2) And 15) _
				  + ((Convert.ToInt32(IsWebPrintOn) * -1 << 1) And 15) _
				  + ((Convert.ToInt32(IsWebScanOn) * -1) And 15)

		' The sixteen possible sums are 0, 8, 12, 14, 15, 20, 22, 23, 26, 27, 29, 34, 35, 37, 41
		' and 49. None of them lies between 4 and 7, so only the sum 12, when IsWebServiceSslOn is
		' the only true flag, reaches Return False.
		If iChkVal = 12 OrElse (3 < iChkVal AndAlso iChkVal < 8) Then 'False
			Return False
		End If
		Return True
	End Function

	''' <summary>
	''' Expands the double colon of compressed IPv6 text into zero groups. For example, "fe80::1"
	''' splits into three parts, the loop runs six times, and the result is
	''' "fe80:0000:0000:0000:0000:0000:0000:1", which has eight groups.
	''' </summary>
	Private Shared Function convertIPV6String(ByVal tgtAddr As String) As String
		Dim sRtnVal As String = ":"
		Dim arrAddr As String() = tgtAddr.Split(":"c)

		' The part count includes the empty string left by "::", so the double colon stands for 9
		' minus the count groups. The inclusive bound 0 To 8 minus the count gives exactly that
		' many passes, and at nine or more parts the body never runs.
		For i As Integer = 0 To (8 - arrAddr.Length)
			sRtnVal &= "0000:"
		Next
		' The inserted text starts and ends with a colon so it joins the groups on either side.
		' Text without "::" comes back unchanged.
		Return tgtAddr.Replace("::", sRtnVal)

	End Function


	''' <summary>
	''' [メソッド]FTPコマンドの禁止 のListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetFtpCommandProhibitionItemList() As ArrayList
		' The collection initializer gives the same result as the Add calls used above: a new
		' three-item list.
		Return New ArrayList From { _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", CResource.GetResource("CommandProhibition_Off", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Pasv_Epsv", CResource.GetResource("Pasv_Epsv", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Port_Eprt", CResource.GetResource("Port_Eprt", String.Empty, "")) _
																						}
	End Function


	''' <summary>
	''' [メソッド]シングルサインオンの認証情報保掲示間 のListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetSingleSignOnLifeTimeItemList() As ArrayList
		' The six lifetimes run from 15 minutes to 24 hours, shortest first, and each value string
		' carries its unit letter, m or h.
		Return New ArrayList From { _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("15m", CResource.GetResource("LifeTime_15m", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("30m", CResource.GetResource("LifeTime_30m", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("1h", CResource.GetResource("LifeTime_1h", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("5h", CResource.GetResource("LifeTime_5h", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("10h", CResource.GetResource("LifeTime_10h", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("24h", CResource.GetResource("LifeTime_24h", String.Empty, "")) _
																						}
	End Function

	''' <summary>
	''' [メソッド]V17最大送信速度のListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetV17TxMaxSpeed() As ArrayList
		' The eight transmit speeds run from the fastest V17 rate down through V29 to V27. Each
		' value string names the modulation and the rate, and its resource key adds the prefix
		' Line_V17TxMaxSpeed_.
		Return New ArrayList From { _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_14400bps", CResource.GetResource("Line_V17TxMaxSpeed_V17_14400bps", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_12000bps", CResource.GetResource("Line_V17TxMaxSpeed_V17_12000bps", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_9600bps", CResource.GetResource("Line_V17TxMaxSpeed_V17_9600bps", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_7200bps", CResource.GetResource("Line_V17TxMaxSpeed_V17_7200bps", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V29_9600bps", CResource.GetResource("Line_V17TxMaxSpeed_V29_9600bps", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V29_7200bps", CResource.GetResource("Line_V17TxMaxSpeed_V29_7200bps", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V27_4800bps", CResource.GetResource("Line_V17TxMaxSpeed_V27_4800bps", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V27_2400bps", CResource.GetResource("Line_V17TxMaxSpeed_V27_2400bps", String.Empty, "")) _
																						}
	End Function

	''' <summary>
	''' [メソッド]V17最大受信速度のListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetV17RxMaxSpeed() As ArrayList
		' The receive list offers only the top rate of each of V17, V29 and V27, three items
		' against the eight transmit items. It uses its own Line_V17RxMaxSpeed_ keys.
		Return New ArrayList From { _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_14400bps", CResource.GetResource("Line_V17RxMaxSpeed_V17_14400bps", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V29_9600bps", CResource.GetResource("Line_V17RxMaxSpeed_V29_9600bps", String.Empty, "")), _
			New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V27_4800bps", CResource.GetResource("Line_V17RxMaxSpeed_V27_4800bps", String.Empty, "")) _
																						}
	End Function

	''' <summary>
	''' [メソッド]符号化能力のListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	Public Shared Function GetCordingAbility() As ArrayList
		' Each choice adds one coding scheme to the one before it, from MH alone up to MH, MR, MMR
		' and JBIG together.
		Return New ArrayList From { _
				New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("MH", CResource.GetResource("Line_CordingAbility_MH", String.Empty, "")), _
				New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("MH_MR", CResource.GetResource("Line_CordingAbility_MH_MR", String.Empty, "")), _
				New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("MH_MR_MMR", CResource.GetResource("Line_CordingAbility_MH_MR_MMR", String.Empty, "")), _
				New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("MH_MR_MMR_JBIG", CResource.GetResource("Line_CordingAbility_MH_MR_MMR_JBIG", String.Empty, "")) _
																		}
	End Function

	''' <summary>
	''' [関数]セキュセキュリティーレベル確認入力チェック
	''' </summary>
	''' <param name="objWebDAVServer">objWebDAVServer</param>
	''' <param name="objSecurity">Security</param>
	''' <returns>True = 設定ＯＫ</returns>
	''' <remarks></remarks>
	Public Shared Function SecurityValidator(ByVal objWebDAVServer As CWebDavServerSetting, ByVal objSecurity As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSecurity) As Boolean

		' The strength check runs only when the counter password is being written. Otherwise the
		' function returns True whatever the password holds.
		If objWebDAVServer.IsCounterPasswordWrite Then
			' Either the high security level or the password agreement flag is enough to switch on
			' the strength rule.
			If (objSecurity.IsSerurityLevelHigh OrElse objSecurity.IsPasswordAgreement) Then
				' The minimum length goes to PasswordAgreementOk, which reads it as text.
				If Not PasswordAgreementOk(objWebDAVServer.CounterPassword, objSecurity.MinPasswordLength) Then
					Return False
				End If
			End If
		End If

		Return True

	End Function

	''' <summary>
	''' [関数]セキュセキュリティーレベル確認入力チェック
	''' </summary>
	''' <param name="_Password">対象パスワード値</param>
	''' <param name="sMinPasswordLength">設定値</param>
	''' <returns>True = 設定ＯＫ</returns>
	''' <remarks></remarks>
	Public Shared Function PasswordAgreementOk(ByVal _Password As String, ByVal sMinPasswordLength As String) As Boolean
		' If the text is not a whole number, TryParse leaves DecNum at 0, and the length rule then
		' accepts any non-empty password.
		Dim DecNum As Integer
		Int32.TryParse(sMinPasswordLength, DecNum)

		'パスワードが設定されていない
		If String.IsNullOrEmpty(_Password) Then
			' A null or empty password fails here, before the code reads _Password(0) below, which
			' would otherwise throw.
			Return False
		End If

		'設定数が最小文字数に満たない
		If _Password.Length < DecNum Then
			' For example, a minimum of "8" and the password "abc12", which is five characters
			' long, returns False here.
			Return False
		End If

		'初文字をN数分繰り返した文字列がパスワード文字列と一致する
		Dim Atai As Char = _Password(0)
		' The first character is repeated to the full length of the password and compared with it.
		' "aaaa" fails and "aaab" passes. String.Equals compares ordinally, so "aA" also passes.
		If _Password.Equals(New String(Atai, _Password.Length)) Then
			Return False
		End If

		Return True
	End Function

	''' <summary>
	''' [関数]Donau情報の表示を行うデバイスかどうかを判定する
	''' </summary>
	''' <param name="sSysOid">装置のシステムオブジェクトID</param>
	''' <returns>True = 行う　False=行わない</returns>
	''' <remarks></remarks>
	Private Shared Function IsDonauDevice(ByVal sSysOid As String) As Boolean
		' The system OID is never examined, so every device gets True.
		Return True
	End Function

	''' <summary>時間項目用ComboBoxの選択肢作成 </summary>
	''' <return type="Collections.ArrayList"></return>
	Public Shared Function GetHourLevelItemList() As ArrayList

		' The value and the label are the same plain number text, "0" to "23", with no zero
		' padding.
		Dim itemList As ArrayList
		itemList = New ArrayList()

		' The loop adds 24 items, one for each hour.
		For cnt As Integer = 0 To 23
			itemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(cnt), Convert.ToString(cnt)))
		Next

		Return itemList
	End Function
	''' <summary>時間（分）項目用ComboBoxの選択肢作成 </summary>
	''' <return type="Collections.ArrayList"></return>
	Public Shared Function GetMinuteLevelItemList() As ArrayList

		' Like the hour list, the value and the label are the same unpadded text, here "0" to
		' "59", giving 60 items.
		Dim itemList As ArrayList
		itemList = New ArrayList()

		For cnt As Integer = 0 To 59
			itemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(cnt), Convert.ToString(cnt)))
		Next

		Return itemList
	End Function
	''' <summary>フォントハイト種別のComboBox選択肢作成 </summary>
	''' <return type="Collections.ArrayList"></return>
	Public Shared Function GetTTIFontHeightTypeItemList() As ArrayList
		' There are two height choices, Normal and Half, with labels from the FontHeight_ keys.
		Return New ArrayList() From _
				{ _
										New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Normal", CResource.GetResource("FontHeight_Normal", String.Empty, "")), _
										New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Half", CResource.GetResource("FontHeight_Half", String.Empty, "")) _
				}
	End Function

	''' <summary>
	''' [メソッド]提供アプリケーションのListItemを取得する.
	''' </summary>
	''' <returns>ListItem[]</returns>
	''' <remarks>
	''' </remarks>
	Public Shared Function GetAppKeyItemList( _
			 ByVal IsWebBrowser As Boolean _
			 , ByVal IsVoice As Boolean _
			 , ByVal IsOpenapiAppli As Boolean _
			 , ByVal StrOpenAppName As String _
			 , ByVal IsSlid As Boolean _
			 , ByVal objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice) As ArrayList
		' Items are appended in a fixed sequence, and conditional items are skipped rather than
		' moved. Copy, FaxScan, Menu, TenKey and the four closing keys are always present, in the
		' same relative order.
		Dim aryListItem As New ArrayList
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Copy", CResource.GetResource("ApplicationKey_Copy", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("FaxScan", CResource.GetResource("ApplicationKey_FaxScan", String.Empty, "")))
		' Fax needs the device's fax function. Box and VoiceGuidance below compare the hard disk's
		' Installed text to "TRUE" after upper-casing, so "true" and "True" both count.
		If (objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax) Then
			aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Fax", CResource.GetResource("ApplicationKey_Fax", String.Empty, "")))
		End If
		If (objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper)) Then
			aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Box", CResource.GetResource("ApplicationKey_Box", String.Empty, "")))
		End If
		' Browser appears only when the caller passes IsWebBrowser as True. Nothing on the device
		' is checked for it.
		If (IsWebBrowser = True) Then
			aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Browser", CResource.GetResource("ApplicationKey_Browser", String.Empty, "")))
		End If
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Menu", CResource.GetResource("ApplicationKey_Menu", String.Empty, "")))
		If (IsOpenapiAppli = True) Then
			' The value stays OpenApiApplication in both cases. Only the label changes: it is the
			' caller's application name when one is given, and the resource text otherwise.
			If String.IsNullOrEmpty(StrOpenAppName) Then
				aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("OpenApiApplication", CResource.GetResource("ApplicationKey_OpenApiApplication", String.Empty, "")))
			Else
				aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("OpenApiApplication", StrOpenAppName))
			End If
		End If
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("TenKey", CResource.GetResource("ApplicationKey_TenKey", String.Empty, "")))
		' With IsSlid True, EnlargeDisplay, Help and VoiceGuidance are all left out, even when
		' IsVoice is set and the hard disk would allow voice guidance.
		If Not IsSlid Then
			aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("EnlargeDisplay", CResource.GetResource("ApplicationKey_EnlargeDisplay", String.Empty, "")))
			aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Help", CResource.GetResource("ApplicationKey_Help", String.Empty, "")))
			If (IsVoice = True) Then
				If (objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper)) Then
					aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("VoiceGuidance", CResource.GetResource("ApplicationKey_VoiceGuidance", String.Empty, "")))
				End If
			End If
		End If
		' The same IsOpenapiAppli flag adds a second entry after the slide block, so OpenAPI
		' support yields two items with different values.
		If (IsOpenapiAppli = True) Then
			aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("OpenapiAppliAndIws", CResource.GetResource("ApplicationKey_OpenapiAppliAndIws", String.Empty, "")))
		End If

		'認証セキュリティが高でない
		If (objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.UbiquitousPrintSetting.ClientFuncSetting.IsEnable _
					 Or objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.UbiquitousPrintSetting.StorageFuncSetting.IsEnable) _
					 AndAlso Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh Then
			' Besides an enabled client or storage function and a security level that is not high,
			' which the outer If requires, the item also needs an authentication type other than
			' the literal "None" and device support for the ubiquitous client. The outer Or
			' evaluates both settings before AndAlso is applied.
			If objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType <> "None" Then
				'ユビキタスクライアントサポート
				If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsSupportUbiquitousClient Then
					aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("UbiquitousPrint", CResource.GetResource("ApplicationKey_UbiquitousPrint", String.Empty, "")))
				End If
			End If
		End If

		' These four keys are always added last, whatever the flags and the device data.
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Interrupt", CResource.GetResource("ApplicationKey_Interrupt", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Preview", CResource.GetResource("ApplicationKey_Preview", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("SlideMenu", CResource.GetResource("ApplicationKey_SlideMenu", String.Empty, "")))
		aryListItem.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("DisplayZoomFunction", CResource.GetResource("ApplicationKey_DisplayZoomFunction", String.Empty, "")))
		Return aryListItem
	End Function

End Class
End Namespace
