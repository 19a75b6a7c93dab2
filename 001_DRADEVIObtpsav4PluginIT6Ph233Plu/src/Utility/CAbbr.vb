' Shared helpers for the abbreviated-dial address list: they check records, build the combo-box
' lists and list-view columns, and move records between collections on import, conversion and
' paste. Paste support has two steps. GetPasteEnableData keeps only the clipboard records the
' target device can take. AddressAbbr then drops each record into the next free slot marked Aim
' and runs Validator on it. Validator reads and writes the shared Define.Validater object (its
' ErrorStatus and ErrorFormatPatternValue), so each check leaves state behind for the next one.
' Outcomes are recorded in each record's EditFlag, which DataCount, EmptyDataCount, IsEdited and
' IsError read back.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v2.Library.Combo

Namespace Utility


''' <summary>
''' Holds no instance state. The SUBITEM_ constants give the index of each list-view sub-item, and
''' CreateListColumns builds its columns from the same constants, so changing a value also moves the
''' column built for it.
''' </summary>
Public Class CAbbr
    Inherits CommonBase

#Region "ListView SubItem Position"
    '--- ListViewのサブアイテムに対するインデックス

    '--- 編集状態 
    Public Const SUBITEM_EDIT_MODE As Integer = 0
    '--- No 
    Public Const SUBITEM_NUMBER As Integer = 1
    '--- ダイアル名 
    Public Const SUBITEM_NAME As Integer = 2
    '--- 送信方法 
    Public Const SUBITEM_SEND_MODE As Integer = 3
    '--- アドレス 
    Public Const SUBITEM_ADDRESS As Integer = 4
    '--- 良く使用 
    Public Const SUBITEM_WELL_USE As Integer = 5
    '--- 検索キー 
    Public Const SUBITEM_SEARCH_KEY As Integer = 6

#End Region  '--- ListViewのサブアイテムに対するインデックス

#Region "データチェック(宛先CBizアドレス)"

    ''' <summary>宛先対応するアドレスチェック関数</summary>
    ''' <param name="objAbbr">検証する宛先CBiz</param>
    ''' <param name="strErrorResource">エラーメッセージ　戻り値名</param>
    ''' <returns>整合性の有無　有り:True　無し:False</returns>

    Public Shared Function Validator(ByVal objAbbr As Device.Address.CAbbr, ByRef strErrorResource As String, ByVal strUseBoxID As String, ByVal devDate As String,
                                     ByVal IsPrefixSuffix As Boolean) As Boolean

        '--- 初期化
        strErrorResource = ""


        '--- 送信方法ごとのチェック
        Select Case objAbbr.WhatIsMySendMode
            ' Box records get the box check only when strUseBoxID is non-empty; an empty string
            ' skips it entirely.
            Case Device.Common.CEnumDefine.SendModeType.Box
                If strUseBoxID <> "" Then
                    ' strUseBoxID goes through Convert.ToBoolean, so it must read "True" or
                    ' "False" (any letter case); any other non-empty text throws FormatException.
                    ' Both AddressAbbr overloads pass Boolean.TrueString here.
                    CValidateError.CheckNeccesaryBox(objAbbr.SendConfiguration.AddressInfo, strErrorResource, System.Convert.ToBoolean(strUseBoxID))
                End If
            ' FTP records are checked against the port number from the shared Define.Validater
            ' default address definition. Other send modes go straight to the general validation.
            Case Device.Common.CEnumDefine.SendModeType.Ftp
                '--- PortNumberよりチェック
                CValidateError.CheckPortNumberFtp(objAbbr.SendConfiguration.AddressInfo, strErrorResource, Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo)

        End Select

        '--- エラーが発生していない場合のみ検証する。
        If strErrorResource = "" Then

            '--- Edit_FileCheck
            Dim strTemp As String = Define.Validater.ErrorFormatPatternValue

            '--- ValidateCheck
            If Define.Validater.Execute(objAbbr, IsPrefixSuffix) = False Then
                ' The general check runs only if the send-mode check left no error. Execute
                ' reports failure through the shared ErrorStatus, which ToResource turns into the
                ' resource key handed back. The format pattern is read into strTemp before Execute
                ' and stored back afterwards, so the shared value then holds whatever strTemp ends
                ' up with.
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strTemp)
            End If

            '---
            Define.Validater.ErrorFormatPatternValue = strTemp

        End If

        'check smime validate date for email
        If strErrorResource = "" AndAlso objAbbr.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.Email AndAlso objAbbr.SendConfiguration.AddressInfo.SmimeData = "Exist" Then
            ' The certificate check runs only for Email records whose S/MIME data is "Exist", and
            ' only when no earlier stage set an error. The certificate is built from CertData
            ' before the Try, so data the X509Certificate constructor rejects throws out of
            ' Validator instead of setting an error key.
            Dim certInfo As New System.Security.Cryptography.X509Certificates.X509Certificate(objAbbr.SendConfiguration.AddressInfo.SmimeSetting.CertData)

            '--- 証明書有効期限切れ↓
            Try
                ' Both dates pass through Convert.ToDateTime with the current culture, so devDate
                ' must be a parseable date string. An expiry earlier than devDate sets
                ' Error_SMime_File; an expiry equal to or later than devDate passes.
                If System.Convert.ToDateTime(certInfo.GetExpirationDateString()) < System.Convert.ToDateTime(devDate) Then

                    strErrorResource = "Error_SMime_File"
                End If

            Finally
                ' Reset releases the certificate's resources whether or not the date comparison
                ' threw.
                certInfo.Reset()
            End Try
        End If

        '--- 正常終了する場合
        If strErrorResource = "" Then
            ' The result depends only on whether any of the three stages left a resource key in
            ' strErrorResource.
            Return True
        End If

        '--- 異常終了する場合
        Return False

    End Function

    ''' <summary>Import時データチェック用</summary>
    ''' <param name="objAbbrCollection">Device_デバイス情報</param>
    ''' <remarks>Import時に呼び出し</remarks>
    Public Shared Sub ImportDataValidator(ByVal objAbbrCollection As Device.Address.CAbbrCollection, ByVal sUseBoxID As String, ByVal devDate As String,
                                          ByVal IsPrefixSuffix As Boolean)

        '--- Declare variable
        Dim strErrorResource As String = ""

        '--- Check Validate
        For Each objAbbr As Device.Address.CAbbr In objAbbrCollection

            ' Only records with IsEntry are checked. A failing record is flagged Error, but a
            ' passing one keeps its current EditFlag, so an earlier Error flag is not cleared
            ' here. Validator resets strErrorResource on every call, so only the flag outlasts the
            ' loop.
            If objAbbr.IsEntry AndAlso Validator(objAbbr, strErrorResource, sUseBoxID, devDate, IsPrefixSuffix) = False Then
                objAbbr.EditFlag = Device.Common.CEnumDefine.EEditFlag.Error
            End If

        Next objAbbr

    End Sub

    ''' <summary>Import時データの再定義用 2015/11/04 不具合1154</summary>
    ''' <param name="objAbbrCollection">Device_デバイス情報</param>
    ''' <remarks>Import時に呼び出し</remarks>
    Public Shared Sub ConvertItemData(ByVal objAbbrCollection As Device.Address.CAbbrCollection)

        '--- Check validate
        For Each objAbbr As Device.Address.CAbbr In objAbbrCollection

            ' A record whose SearchKey is one of the ten keys matched by IsJapaneseSearchKey is
            ' rewritten to "Other". For example "Ka" becomes "Other", while "Other" or any
            ' unlisted key stays as it is.
            If IsJapaneseSearchKey(objAbbr) Then
                objAbbr.SearchKey = "Other"
            End If

        Next

    End Sub

    Private Shared Function IsJapaneseSearchKey(ByVal objAbbr As Device.Address.CAbbr) As Boolean

        ' Returns True for exactly these ten key strings and False for anything else, including an
        ' empty or Nothing key.
        Select Case objAbbr.SearchKey
            Case "Aa",
                 "Ka",
                 "Sa",
                 "Ta",
                 "Na",
                 "Ha",
                 "Ma",
                 "Ya",
                 "RaWa",
                 "Ascii"

                Return True

            Case Else

                Return False

        End Select

    End Function


    ''' <summary>
    ''' Same rewrite as the overload above, but for the v2 data-object collection. It calls its own
    ''' v2 overload of IsJapaneseSearchKey, which carries a separate copy of the same key list, so a
    ''' change to the keys must be made in both.
    ''' </summary>
    Public Shared Sub ConvertItemData(ByVal objAbbrCollection As v2.DataObject.Device.Address.CAbbrCollection)

        '--- Check validate
        For Each objAbbr As v2.DataObject.Device.Address.CAbbr In objAbbrCollection

            If IsJapaneseSearchKey(objAbbr) Then
                objAbbr.SearchKey = "Other"
            End If

        Next

    End Sub

    Private Shared Function IsJapaneseSearchKey(ByVal objAbbr As v2.DataObject.Device.Address.CAbbr) As Boolean

        Select Case objAbbr.SearchKey

            Case "Aa",
                 "Ka",
                 "Sa",
                 "Ta",
                 "Na",
                 "Ha",
                 "Ma",
                 "Ya",
                 "RaWa",
                 "Ascii"

                Return True

            Case Else

                Return False

        End Select

    End Function

#End Region  '--- データチェック(宛先CBizアドレス)

#Region "公開関数"

    ''' <summary>保持データ件数をカウント</summary>
    ''' <param name="objAbbrCollection">宛先集合体</param>
    ''' <param name="intEntryCount">データありの個数</param>
    ''' <param name="intEmptyCount">データなしの個数</param>
    ''' <param name="intErrorCount">エラーデータの個数</param>
    ''' <remarks>データセット時　再表示</remarks>
    Public Shared Sub DataCount(ByVal objAbbrCollection As Device.Address.CAbbrCollection, _
                                ByRef intEntryCount As Integer, _
                                ByRef intEmptyCount As Integer, _
                                ByRef intErrorCount As Integer)

        '--- Initialize variable
        intEntryCount = 0
        intEmptyCount = 0
        intErrorCount = 0

        '--- Remark : 「データなし」を割り出す為にデータありを数える！
        For Each objAbbr As Device.Address.CAbbr In objAbbrCollection

            ' Only NONE, Edited and Entry count as holding data. Every other flag, such as Aim or
            ' Error, falls to the empty Case Else.
            Select Case objAbbr.EditFlag

                Case Device.Common.CEnumDefine.EEditFlag.NONE, _
                     Device.Common.CEnumDefine.EEditFlag.Edited, _
                     Device.Common.CEnumDefine.EEditFlag.Entry
                    intEntryCount += 1
                Case Else

            End Select

        Next objAbbr

        ' The empty count is derived, not counted: 10 records with 6 in the three counted states
        ' give intEntryCount 6 and intEmptyCount 4.
        intEmptyCount = objAbbrCollection.Count - intEntryCount

    End Sub

    ''' <summary>送信方法を作成</summary>
    ''' <param name="strSendModeList">送信方法のリスト</param>
    ''' <param name="objParameterInfo">GUI_パラメータインフォ</param>
    ''' <param name="objDeviceInfo">Device_デバイス情報</param>
    ''' <remarks>InitializeData関数で予め呼び出し</remarks>
    Public Shared Sub CreateSendModeList(ByRef strSendModeList() As String, _
                                         ByVal objParameterInfo As GUI.CParameterInfo, _
                                         ByVal objDeviceInfo As CDevice)

        '--- Create Send mode
        '------ Email
        AddSendModeList(strSendModeList, "Email")

        '------ Fax
        '--- [指定国]　Falcon-BK3: Remove report
        '--- [指定国]　Falcon-2.5w3 (Develop): Remove report
        If Not objDeviceInfo.IsOthersMarketArea2 OrElse Not objDeviceInfo.IsFalconBK3Device AndAlso Not objDeviceInfo.IsFalcon3Device Then

            ' The outer test reads as (Not IsOthersMarketArea2) OrElse (Not IsFalconBK3Device
            ' AndAlso Not IsFalcon3Device), because AndAlso binds tighter than OrElse. With this
            ' inner test, Fax is dropped in two cases. The first is an OthersMarketArea2 device
            ' that is a FalconBK3 or Falcon3 device. The second is an OthersChinaMarketArea2
            ' device that is a Falcon25And3 device.
            If Not objDeviceInfo.IsOthersChinaMarketArea2 OrElse Not objDeviceInfo.IsFalcon25And3Device Then

                ' Modes are appended in call order: Email, Fax, Ftp, WebDav, Smb, IPAddressFax,
                ' Ifax, Box, IPFaxT38, None, with unavailable ones skipped. Email, Ftp, WebDav,
                ' Smb and None are always added. A non-empty array passed in keeps its entries,
                ' and these go after them.
                AddSendModeList(strSendModeList, "Fax")

            End If

        End If

        '------ FTP
        AddSendModeList(strSendModeList, "Ftp")

        '------ WebDav
        AddSendModeList(strSendModeList, "WebDav")

        '------ SMB
        AddSendModeList(strSendModeList, "Smb")

        '------ IPAddressFax
        If objDeviceInfo.IsSparrowDevice = False AndAlso objDeviceInfo.IsSparrowBKDevice = False Then

            '--- [指定国]　Falcon-BK3: Remove report
            '--- [指定国]　Falcon-2.5w3 (Develop): Remove report
            If Not objDeviceInfo.IsOthersMarketArea2 OrElse Not objDeviceInfo.IsFalconBK3Device AndAlso Not objDeviceInfo.IsFalcon3Device Then

                ' IPAddressFax also needs a device that is neither a Sparrow nor a SparrowBK
                ' device, on top of the same market-area rule as Fax.
                If Not objDeviceInfo.IsOthersChinaMarketArea2 OrElse Not objDeviceInfo.IsFalcon25And3Device Then

                    AddSendModeList(strSendModeList, "IPAddressFax")

                End If

            End If

        End If

        '------ Ifax
        If objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then

            '--- [指定国]　Falcon-BK3: Remove report
            '--- [指定国]　Falcon-2.5w3 (Develop): Remove report
            If Not objDeviceInfo.IsOthersMarketArea2 OrElse Not objDeviceInfo.IsFalconBK3Device AndAlso Not objDeviceInfo.IsFalcon3Device Then

                ' Ifax needs both an installed HDD and the same market-area rule as Fax.
                If Not objDeviceInfo.IsOthersChinaMarketArea2 OrElse Not objDeviceInfo.IsFalcon25And3Device Then

                    AddSendModeList(strSendModeList, "Ifax")

                End If

            End If

        End If

        '------ BOX
        If objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
            ' Box needs only the installed HDD and has no market-area restriction.
            AddSendModeList(strSendModeList, "Box")
        End If
        '------ IPFaxT38
        '--- [指定国]　Falcon-BK3: Remove report
        '--- [指定国]　Falcon-2.5w3 (Develop): Remove report
        If Not objDeviceInfo.IsOthersMarketArea2 OrElse Not objDeviceInfo.IsFalconBK3Device AndAlso Not objDeviceInfo.IsFalcon3Device Then

            If Not objDeviceInfo.IsOthersChinaMarketArea2 OrElse Not objDeviceInfo.IsFalcon25And3Device Then

                ' IPFaxT38 must pass the Fax market-area rule. It is also left out for
                ' Sparrow_2_AIO and Deneb devices and for the HeliosRENNEVO devices flagged as
                ' unsupported for it.
                If Not objDeviceInfo.IsSparrow_2_AIO_Device _
                AndAlso Not objDeviceInfo.IsDenebDevice _
                AndAlso Not objDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then

                    AddSendModeList(strSendModeList, "IPFaxT38")

                End If

            End If

        End If

        '------ None
        AddSendModeList(strSendModeList, "None")

    End Sub

    ''' <summary>送信方法のリストを追加するいつもの関数</summary>
    ''' <param name="strSendModeList">宛先のリスト</param>
    ''' <param name="strSendMode">追加する送信方法</param>
    Private Shared Sub AddSendModeList(ByRef strSendModeList() As String, ByVal strSendMode As String)

        '--- Initialize ?
        If strSendModeList Is Nothing Then
            ' An array that is Nothing becomes a one-element array holding the mode; for example
            ' Nothing plus "Email" gives {"Email"}.
            ReDim strSendModeList(0)
            strSendModeList(0) = strSendMode
            Exit Sub
        End If

        '--- Redim variable
        Dim intIndex As Integer = strSendModeList.GetUpperBound(0) + 1

        '--- copy data
        ReDim Preserve strSendModeList(intIndex)
        ' Otherwise the array grows by one on each call. With {"Email"}, upper bound 0 gives
        ' intIndex 1, ReDim Preserve keeps Email, and the new mode lands at index 1. Duplicates
        ' are not checked, so adding the same mode twice lists it twice.
        strSendModeList(intIndex) = strSendMode

    End Sub

    ''' <summary>編集フラグチェック</summary>
    ''' <param name="objAbbrCollection">アドレス集合体</param>
    ''' <returns>編集有無　有:True 無:false</returns>
    ''' <remarks>OK/Applyボタン押下時に呼ぶ</remarks>
    Public Shared Function IsEdited(ByVal objAbbrCollection As Device.Address.CAbbrCollection) As Boolean

        ' Reads the collection's own edited state; nothing is recomputed from the records here.
        Return objAbbrCollection.IsEdited

    End Function

    ''' <summary>エラーフラグチェック</summary>
    ''' <param name="objAbbrCollection">アドレス集合体</param>
    ''' <returns>エラー有無　有:True 無:false</returns>
    Public Shared Function IsError(ByVal objAbbrCollection As Device.Address.CAbbrCollection) As Boolean

        ' Reads the collection's own error state; the records are not scanned here.
        Return objAbbrCollection.IsError

    End Function

    ''' <summary>アドレス帳データセット</summary>
    ''' <param name="objFromData">コピー元データ</param>
    ''' <param name="objToData">コピー先データ</param>
    ''' <param name="intEditStartRow">ペースト基点となる行</param>
    ''' <param name="IsPrefixSUffix">Use prefix suffix</param>
    ''' <returns>ペーストされた個数</returns>
    Public Shared Function AddressAbbr(ByVal objFromData As v2.DataObject.Device.Address.CAbbrCollection, _
                                       ByVal objToData As Device.Address.CAbbrCollection, _
                                       ByVal intEditStartRow As Integer, ByVal IsPrefixSUffix As Boolean) As Integer
        '--- Initialize variable
        Dim intRow As Integer = intEditStartRow
        ' intRow is where the next slot search starts, and intAddress counts pasted records.
        ' strErrorResource is shared by every Validator call, which clears it first.
        Dim intAddress As Integer = 0
        Dim strErrorResource As String = ""


        '--- Call pastedata
        For intFromIndex As Integer = 0 To objFromData.Count - 1
            ' The inner loop starts at intRow, which moves past each filled slot. So each target
            ' slot is used at most once, and source records fill the free slots at or after
            ' intEditStartRow in order.
            For intToIndex As Integer = intRow To objToData.Count - 1

                '--- 貼り付け可のみ貼り付く
                '------ 貼り付け可が見つかったら貼り付け処理 
                If objToData.Item(intToIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.Aim Then

                    '--- 取得
                    objFromData.Item(intFromIndex).EditFlag = v2.DataObject.Device.Common.CEnumDefine.EEditFlag.Edited
                    ' The source record is changed in place: it is flagged Edited and takes the
                    ' slot's AbbrNo before conversion, so the converted record carries the number
                    ' of the slot it fills.
                    objFromData.Item(intFromIndex).AbbrNo = objToData.Item(intToIndex).AbbrNo

                    '--- 編集先にセット
                    Dim objToTempAbbr As Device.Address.CAbbr = Nothing
                    ' The v2 record is converted to the v751 CAbbr type and the result replaces
                    ' the whole slot; objToTempAbbr is Nothing again on every pass.
                    objToData.Item(intToIndex) = DataConvertV751.UnityToUnity.V20toV751.Address.CAbbr.ConvertItem(objFromData.Item(intFromIndex), objToTempAbbr)

                    '--- validateをassignする Bug 1132
                    If Validator(objToData.Item(intToIndex), strErrorResource, System.Boolean.TrueString, System.DateTime.Now.ToString, IsPrefixSUffix) = False Then
                        ' The check runs with the box check forced on (TrueString) and the current
                        ' time as the certificate reference date. A failure only flags the record
                        ' Error; the record is still pasted and counted.
                        objToData.Item(intToIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.Error
                    End If

                    ' Worked example: start row 2 with Aim slots at 3 and 5 and two source
                    ' records. The first fills slot 3 and sets intRow to 4; the second fills slot
                    ' 5, and the function returns 2. When slots run out, later source records find
                    ' none, are skipped and are not counted.
                    intRow = intToIndex + 1
                    intAddress = intAddress + 1
                    Exit For

                End If

            Next intToIndex
        Next intFromIndex

        Return intAddress

    End Function

    ''' <summary>ブロードキャスト回線取得</summary>
    ''' <param name="objDevice">対象デバイス情報</param>
    ''' <returns>回線リスト</returns>
    ''' <remarks>ブロードキャスト用に作成</remarks>
    Public Shared Function GetComLineItemList(ByVal objDevice As CDevice) As ArrayList

        ' The admin settings hold both the fax line support flags and the per-line settings used
        ' below.
        Dim objAdminSetting As Device.CDeviceAdminSetting = objDevice.DeviceData.DeviceAdminSetting

        Dim objItemList As New ArrayList
        '--- Create List
        objItemList.Add(New CComboBoxListItem( _
                        "None", _
                        Library.CResource.GetResource("CommLine_None", "", "")))

        ' None and Line1 are always offered.
        objItemList.Add(New CComboBoxListItem( _
                        "Line1", _
                        Library.CResource.GetResource("CommLine_1", "", "")))
        '--- Bug 1694
        If Not objDevice.IsDenebDevice AndAlso Not objDevice.IsHeliosRENNEVO_Device AndAlso
           Not objDevice.IsHeliosRENNEVO_Other_Device AndAlso Not objDevice.IsHeliosRENNEVO_Chinese_Device Then
            If objAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd And Not objAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") Then
                objItemList.Add(New CComboBoxListItem( _
                                "Line2", _
                                Library.CResource.GetResource("CommLine_2", "", "")))
            End If

            If objAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd And Not objAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly") Then
                objItemList.Add(New CComboBoxListItem( _
                                "Line3", _
                                Library.CResource.GetResource("CommLine_3", "", "")))
            End If

            If objAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th And Not objAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly") Then
                objItemList.Add(New CComboBoxListItem( _
                                "Line4", _
                                Library.CResource.GetResource("CommLine_4", "", "")))
            End If
        End If
        '--- Return
        Return objItemList

    End Function

    ''' <summary>
    ''' Builds one column per SUBITEM_ constant, in index order, with localized header text. The
    ''' address column is given width -2 while the others get fixed widths.
    ''' </summary>
    Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection
        Return New MainControl.CListView.CListColumnCollection From {
            New MainControl.CListView.CListColumn(Utility.CAbbr.SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status", "", ""), 65, System.Windows.Forms.HorizontalAlignment.Left, True) _
            , New MainControl.CListView.CListColumn(Utility.CAbbr.SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""), 40, System.Windows.Forms.HorizontalAlignment.Center, True) _
            , New MainControl.CListView.CListColumn(Utility.CAbbr.SUBITEM_NAME, Library.CResource.GetResource("ListColumn_DialName", "", ""), 150, System.Windows.Forms.HorizontalAlignment.Left, True) _
            , New MainControl.CListView.CListColumn(Utility.CAbbr.SUBITEM_SEND_MODE, Library.CResource.GetResource("ListColumn_SendMode", "", ""), 55, System.Windows.Forms.HorizontalAlignment.Left, True) _
            , New MainControl.CListView.CListColumn(Utility.CAbbr.SUBITEM_ADDRESS, Library.CResource.GetResource("ListColumn_Address", "", ""), -2, System.Windows.Forms.HorizontalAlignment.Left, True) _
            , New MainControl.CListView.CListColumn(Utility.CAbbr.SUBITEM_WELL_USE, Library.CResource.GetResource("ListColumn_WellUse", "", ""), 55, System.Windows.Forms.HorizontalAlignment.Left, True) _
            , New MainControl.CListView.CListColumn(Utility.CAbbr.SUBITEM_SEARCH_KEY, Library.CResource.GetResource("ListColumn_SearchKey", "", ""), 55, System.Windows.Forms.HorizontalAlignment.Left, True)}

    End Function

    ''' <summary>
    ''' Multi-line fax support gives the four choices Line1 to Line4; otherwise the list holds only
    ''' LineNotUsed, so it is never empty.
    ''' </summary>
    Public Shared Function GetLineSettingItemList(ByVal IsFaxMultiLineSupport As Boolean) As ArrayList
        Dim objItemList As New ArrayList
        If IsFaxMultiLineSupport Then
            objItemList.Add(New CComboBoxListItem(
                "Line1",
                Library.CResource.GetResource("IPFaxT38_LineSetting_Line1", "", "")))
            objItemList.Add(New CComboBoxListItem(
                "Line2",
                Library.CResource.GetResource("IPFaxT38_LineSetting_Line2", "", "")))
            objItemList.Add(New CComboBoxListItem(
                "Line3",
                Library.CResource.GetResource("IPFaxT38_LineSetting_Line3", "", "")))
            objItemList.Add(New CComboBoxListItem(
                "Line4",
                Library.CResource.GetResource("IPFaxT38_LineSetting_Line4", "", "")))
        Else
            objItemList.Add(New CComboBoxListItem(
                "LineNotUsed",
                Library.CResource.GetResource("IPFaxT38_LineSetting_LineNotUsed", "", "")))
        End If
        Return objItemList
    End Function

    ''' <summary>
    ''' Always the same two choices, UDP then TCP, with localized display text.
    ''' </summary>
    Public Shared Function GetConnectionModeItemList() As ArrayList
        Dim objItemList As New ArrayList
        objItemList.Add(New CComboBoxListItem(
                      "UDP",
                      Library.CResource.GetResource("IPFaxT38_ConnectionMode_UDP", "", "")))
        objItemList.Add(New CComboBoxListItem(
                      "TCP",
                      Library.CResource.GetResource("IPFaxT38_ConnectionMode_TCP", "", "")))
        Return objItemList
    End Function

    ''' <summary>リストビューカラムをセット</summary>
	''' <param name="objListColumnCollection">カラム集合体</param>
	''' <param name="lstView">対象リストビュー</param>
	Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstView As System.Windows.Forms.ListView)

        ' ListView.Clear removes all items as well as all columns, so any rows already shown are
        ' dropped too. The columns are then rebuilt from the collection in its enumeration order.
        lstView.Clear()

        Dim objCollection As System.Windows.Forms.ListView.ColumnHeaderCollection = lstView.Columns

        For Each objItem As MainControl.CListView.CListColumn In objListColumnCollection
            objItem.AddColumn(objCollection)
        Next

    End Sub

    ''' <summary>貼り付け可能なアドレス帳データを生成</summary>
    ''' <param name="objClipDeviceManagementInfo">COPY元デバイス管理情報オブジェクト</param>
    ''' <param name="objClipAbbrCollection">COPY元アドレス帳情報オブジェクト</param>
    ''' <param name="objMyDeviceInfo">COPY先デバイス情報オブジェクト</param>
    ''' <param name="objMyDeviceManagementInfo">COPY先デバイス管理情報オブジェクト</param>
    ''' <param name="objParameterInfo">GUIパラメータ情報オブジェクト</param>
    ''' <returns>貼り付け可能なアドレス帳集合体</returns>
    Public Shared Function GetPasteEnableData(ByVal objClipDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
                                              ByVal objClipAbbrCollection As Device.Address.CAbbrCollection,
                                              ByVal objMyDeviceInfo As CDevice,
                                              ByVal objMyDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
                                              ByVal objParameterInfo As GUI.CParameterInfo) As Device.Address.CAbbrCollection


        '--- Initialize variable
        Dim objAbbrCollection As New Device.Address.CAbbrCollection
        Dim objTempAbbr As Device.Address.CAbbr

        '--- Delete if non in program key
        For Each objAbbr As Device.Address.CAbbr In objClipAbbrCollection

            '--- Initialize variable
            objTempAbbr = Nothing

            ' A clipboard record is copied only if the target device can take its send mode.
            ' Otherwise objTempAbbr stays Nothing and the record is left out of the result.
            Select Case objAbbr.WhatIsMySendMode

                Case Device.Common.CEnumDefine.SendModeType.Box
                    '--- BOXの場合、貼り付け先デバイスと元デバイスMACアドレスが等しい場合にコピーする
                    If objMyDeviceManagementInfo.MacAddress = objClipDeviceManagementInfo.MacAddress Then
                        ' Box records are copied only when the source and target devices report
                        ' the same MAC address.
                        objTempAbbr = objAbbr.Copy
                    End If

                Case Device.Common.CEnumDefine.SendModeType.Fax
                    '--- Faxに関してはUSAとJpnのモデルナンバーが異なるが、コピーできるようにする
                    '    JpnとUsaで作成されたFaxをそのままコピーし、Jpn→JpnへのPasteが可能な状態であるため
                    '    モデル情報に関わらずPasteを可能とする
                    '    同様の理由でUsa→UsaもPasteが可能である

                    If objParameterInfo.IsSupportFax(objMyDeviceInfo, objAbbr.SendConfiguration.SendGroup) Then
                        ' A manually set fax line (IsAutoInfo False) that the target does not
                        ' support is reset to "None". For example, a Line3 record pasted onto a
                        ' device without a third fax line becomes None. Unlike the v751
                        ' AddressAbbr, the ReceiveOnly line setting is not checked here.
                        objTempAbbr = objAbbr.Copy
                        If objTempAbbr.FaxConfiguration.FaxCommonMode.CommLine.IsAutoInfo = False Then
                            If (objTempAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "Line2") And Not objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd Then
                                objTempAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                            End If
                            If (objTempAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "Line3") And Not objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd Then
                                objTempAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                            End If
                            If (objTempAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "Line4") And Not objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th Then
                                objTempAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                            End If
                        End If
                    End If

                Case Device.Common.CEnumDefine.SendModeType.Email
                    '--- EMAILについてはどのモデルに関してもコピー先デバイス編集を可能とする
                    objTempAbbr = objAbbr.Copy

                Case Device.Common.CEnumDefine.SendModeType.Ftp,
                     Device.Common.CEnumDefine.SendModeType.Smb

                    'FTPおよびSMBについてはスキャン機能がサポートされている場合、コピー先デバイス編集を可能とする
                    If objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan Then
                        objTempAbbr = objAbbr.Copy
                        ' On a target in PKI mode, the SMB user and password are cleared on the
                        ' copy. Because this sits in the shared Case, it applies to Ftp records as
                        ' well as Smb ones.
                        If objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode Then
                            objTempAbbr.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                            objTempAbbr.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty
                        End If
                    End If

                ' Ifax, SipFax, IPAddressFax, WebDav and IPFaxT38 each use the matching IsSupport
                ' check on objParameterInfo for the target device.
                Case Device.Common.CEnumDefine.SendModeType.Ifax
                    If objParameterInfo.IsSupportIfax(objMyDeviceInfo) Then
                        objTempAbbr = objAbbr.Copy
                    End If

                Case Device.Common.CEnumDefine.SendModeType.SipFax
                    If objParameterInfo.IsSupportSipFax(objMyDeviceInfo) Then
                        objTempAbbr = objAbbr.Copy
                    End If

                Case Device.Common.CEnumDefine.SendModeType.IPAddressFax
                    If objParameterInfo.IsSupportIPAddressFax(objMyDeviceInfo) Then
                        objTempAbbr = objAbbr.Copy
                    End If

                Case Device.Common.CEnumDefine.SendModeType.WebDav
                    If objParameterInfo.IsSupportWebDAV(objMyDeviceInfo) Then
                        objTempAbbr = objAbbr.Copy
                    End If
                Case Device.Common.CEnumDefine.SendModeType.IPFaxT38
                    If objParameterInfo.IsSupportIPFaxT38(objMyDeviceInfo) Then
                        objTempAbbr = objAbbr.Copy
                    End If
                ' UNREGISTER, PCINTERFAX and any other mode land here and never reach the result.
                Case Else
                    '--- UNREGISTER, PCINTERFAXは変更なし
            End Select

            '--- AbbrNoとループインデックスが等しいもの(既存データ上書き)
            If objTempAbbr IsNot Nothing Then

                ' ライセンスを許可にする
                If objMyDeviceManagementInfo.MacAddress <> objClipDeviceManagementInfo.MacAddress Then
                    ' When source and target MAC addresses differ, the copy switches to
                    ' level-based reference licensing and keeps the original's level. A group
                    ' number of "0" is moved to "1".
                    objTempAbbr.ReferLicence.UseReferLicence = "Level"
                    objTempAbbr.ReferLicence.ReferPossibleLevel = objAbbr.ReferLicence.ReferPossibleLevel
                    If objTempAbbr.ReferLicence.ReferGroupNo = "0" Then
                        objTempAbbr.ReferLicence.ReferGroupNo = "1"
                    End If
                End If

                If objTempAbbr Is Nothing = False Then
                    ' The result receives a further Copy of objTempAbbr, not objTempAbbr itself.
                    objAbbrCollection.Add(objTempAbbr.Copy)
                End If
            End If
        Next objAbbr

        '------地域対応
        '----- 原本DATAのモデル分の指定地域と、貼り付け先デバイスの地域とが異なる場合に動作する

        If objMyDeviceInfo.WhatIsMyMarketArea <> Device.Common.CEnumDefine.MarketAreaType.None Then
            ' Search keys are rewritten by ConvertItemData only when the target device reports a
            ' market area other than None; with None they stay as copied.
            ConvertItemData(objAbbrCollection)
        End If

        Return objAbbrCollection

    End Function

    ''' <summary>If changed send mode group type, delete the old send mode from group and program key.</summary>
    ''' <param name="objOriginalAbbr">edit 対象のCABBR 情報</param>
    ''' <param name="objEditAbbr">edit 前の CABBR の情報</param>
    ''' <param name="objGroupAbbrCollection">集合体 グループ情報 </param>
    ''' <param name="objProgramKeyCollection">集合体 programkey 情報</param>
    ''' <returns>戻り値 DialogResult</returns>
    Public Shared Function LinkCancelToGroupAndProgram(ByVal objOriginalAbbr As Device.Address.CAbbr,
                                                       ByVal objEditAbbr As Device.Address.CAbbr,
                                                       ByVal objGroupAbbrCollection As Device.Address.CGroupAbbrCollection,
                                                       ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection _
                                                       , ByVal objParameterInfo As GUI.CParameterInfo
                                                      ) As DialogResult

        '--- Initialize variable
        Dim intIteraor As Integer
        Dim intSelectRow As Integer
        Dim intListBoxItemCount As Integer

        ' GetSendGroupType puts Ftp and Smb in Scan and Fax in Fax; every other mode, including an
        ' empty one, is Other. So switching Email to Box, for example, is no group change at all.
        Dim stOriginalSendGroupType As Device.Common.CEnumDefine.SendGroupType = GetSendGroupType(objOriginalAbbr.SendConfiguration.AddressInfo.SendMode)
        Dim stEditSendGroupType As Device.Common.CEnumDefine.SendGroupType = GetSendGroupType(objEditAbbr.SendConfiguration.AddressInfo.SendMode)

        ' A record still in the Aim state returns OK without a prompt or any change to groups.
        If objEditAbbr.EditFlag = Device.Common.CEnumDefine.EEditFlag.Aim Then
            Return DialogResult.OK
        End If

        '--- Is Changed?
        If stEditSendGroupType = stOriginalSendGroupType Then
            Return System.Windows.Forms.DialogResult.OK
        End If

        Dim objMsgBox As New Library.CMessageBox(objParameterInfo.MessageBoxTitle)   'MessageBox
        ' Answering No returns No and leaves all groups and program keys untouched.
        If objMsgBox.ShowYesNoMsg("Message_ComfirmChangeComMode") = DialogResult.No Then
            Return System.Windows.Forms.DialogResult.No
        End If

        '--- Disconnect to group and delete program key if need
        For Each objGroupAbbr As Device.Address.CGroupAbbr In objGroupAbbrCollection

            ' Groups are pruned only when the new group type is Scan or Fax. A move to Other still
            ' asked for confirmation above but removes nothing here. Only groups that are IsEntry
            ' or IsError are examined.
            If CType(objGroupAbbr, Device.Address.CGroupAbbr).IsEntry Or CType(objGroupAbbr, Device.Address.CGroupAbbr).IsError Then
                If stEditSendGroupType <> Device.Common.CEnumDefine.SendGroupType.Other Then
                    If objGroupAbbr.WhatIsMySendGroup <> stEditSendGroupType Then
                        intSelectRow = -1
                        intListBoxItemCount = objGroupAbbr.AbbrNoList.Count
                        For intIteraor = 0 To intListBoxItemCount - 1

                            '--- Found item selected
                            If Convert.ToInt32(objGroupAbbr.AbbrNoList.Item(intIteraor)) = Convert.ToInt32(objEditAbbr.AbbrNo) Then
                                intSelectRow = intIteraor
                                Exit For
                            End If

                        Next

                        '--- Item found
                        If intSelectRow <> -1 Then
                            objGroupAbbr.AbbrNoList.RemoveAt(intSelectRow)

                            '--- if the data of group is null ... remove it
                            If objGroupAbbr.EditFlag = Device.Common.CEnumDefine.EEditFlag.Entry Then
                                ' Removing a member takes a group's Entry flag back to NONE.
                                objGroupAbbr.EditFlag = Device.Common.CEnumDefine.EEditFlag.NONE
                            End If
                            intListBoxItemCount -= 1
                        End If
                        '--- Delete address from group
                        If intSelectRow <> -1 AndAlso intListBoxItemCount = 0 Then
                            ' intListBoxItemCount drops with the removal, so it equals the members
                            ' left. A group emptied by this removal is deleted through
                            ' CGroupAbbr.DeleteGroupAbbr, which is also given the program key
                            ' collection.
                            CGroupAbbr.DeleteGroupAbbr(objGroupAbbr, objProgramKeyCollection)
                        End If
                    End If
                End If
            End If
        Next
        '--- Delete program key if need
        For Each objProgram As Device.Address.CProgramKey In objProgramKeyCollection
            ' A program key is deleted only if it meets four conditions. It must be IsEntry or
            ' IsError and lie in a different send group from the new one. It must send by Abbr and
            ' point at the edited record's AbbrNo, compared as integers.
            If CType(objProgram, Device.Address.CProgramKey).IsEntry Or CType(objProgram, Device.Address.CProgramKey).IsError Then
                '--- if this program's abbrno is destination address's abbrno , delete it
                If stEditSendGroupType <> Device.Common.CEnumDefine.SendGroupType.Other Then
                    If objProgram.WhatIsMySendGroup <> stEditSendGroupType Then
                        If objProgram.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.Abbr Then
                            If Convert.ToInt32(objProgram.SendConfiguration.AddressInfo.AbbrNo) = Convert.ToInt32(objEditAbbr.AbbrNo) Then
                                CProgramKey.DeleteProgramKey(objProgram)
                            End If
                        End If
                    End If
                End If
            End If
        Next

        '--- update the content of program and group in listview
        objParameterInfo.UpdateListViewByDeleteSpeedDial()
        '---Return the dialog result
        Return DialogResult.OK

    End Function

    ''' <summary>
    ''' Get send group type of the sendmode 
    ''' </summary>
    ''' <param name="strSendMode">send mode</param>
    ''' <returns>send group type</returns>
    Private Shared Function GetSendGroupType(ByVal strSendMode As String) As Device.Common.CEnumDefine.SendGroupType

        ' Only exact strings match; an unknown mode falls to Case Else and is treated as Other,
        ' the same as Email.
        Select Case strSendMode

            Case "Email"
                Return Device.Common.CEnumDefine.SendGroupType.Other

            Case "Ftp",
                 "Smb"
                Return Device.Common.CEnumDefine.SendGroupType.Scan

            Case "Fax"
                Return Device.Common.CEnumDefine.SendGroupType.Fax

            Case "Box"
                Return Device.Common.CEnumDefine.SendGroupType.Other

            Case "Ifax"
                Return Device.Common.CEnumDefine.SendGroupType.Other

            Case "Abbr" _
                 , "GroupAbbr" _
                 , "UniversalSend" _
                 , "None" _
                 , ""

                Return Device.Common.CEnumDefine.SendGroupType.Other
            Case "IPFaxT38"
                Return Device.Common.CEnumDefine.SendGroupType.Other
            Case "SipFax", "IPAddressFax"
                Return Device.Common.CEnumDefine.SendGroupType.Other
            Case Else
                Return Device.Common.CEnumDefine.SendGroupType.Other
        End Select

    End Function

    ''' <summary>
    ''' Send mode convert
    ''' </summary>
    ''' <param name="objAbbrCollection">アドレス集合体</param>
    ''' <param name="_SendMode">send mode</param>
    ''' <param name="_TargetModel">model name</param>
    Public Shared Sub ConvertSendMode(ByVal objAbbrCollection As Device.Address.CAbbrCollection,
                                      ByVal _SendMode As Device.Common.CEnumDefine.SendModeType,
                                      ByVal _TargetModel As Device.Common.CEnumDefine.TargetModelType)


        ' Fax as the requested mode leaves the collection unchanged, and so does any mode other
        ' than SipFax.
        If _SendMode = Device.Common.CEnumDefine.SendModeType.Fax Then
            Return
        ElseIf _SendMode = Device.Common.CEnumDefine.SendModeType.SipFax Then

            For Each objAbbrData As Device.Address.CAbbr In objAbbrCollection
                ' Every record is converted, whatever its current send mode. The fax phone number
                ' moves to the SIP fax number, the fax number is cleared, and the network fax
                ' model is set from _TargetModel.
                objAbbrData.SendConfiguration.AddressInfo.SendMode = Device.Common.CEnumDefine.SendModeType.SipFax.ToString
                objAbbrData.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber = objAbbrData.SendConfiguration.AddressInfo.FaxMode.PhoneNumber
                objAbbrData.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = ""
                objAbbrData.FaxConfiguration.NetworkFaxMode.Model = _TargetModel.ToString
            Next

        End If

    End Sub

    ''' <summary>集合体の型変換用</summary>
    ''' <param name="objFromData">変換元集合体</param>
    ''' <param name="objToData">変換先集合体</param>
    Public Shared Sub ConvertCollection(ByVal objFromData As v2.DataObject.Device.Address.CAbbrCollection, ByVal objToData As Device.Address.CAbbrCollection)

        '------Declare varibale
        Dim objToAbbr As Device.Address.CAbbr = Nothing

        '---Convert
        For intFromIndex As Integer = 0 To objFromData.Count - 1

            ' Converted items are appended after whatever objToData already holds. objToAbbr
            ' starts as Nothing and is passed to every ConvertItem call.
            objToData.Add(DataConvertV751.UnityToUnity.V20toV751.Address.CAbbr.ConvertItem(objFromData.Item(intFromIndex), objToAbbr))

        Next intFromIndex

        '---End method
    End Sub

    ''' <summary>アドレス帳データセット Bug-2575</summary>
    ''' <param name="objFromData">コピー元データ</param>
    ''' <param name="objToData">コピー先データ</param>
    ''' <param name="intEditStartRow">ペースト基点となる行</param>
    ''' <param name="IsPrefixSuffix">Use prefix suffix</param>
    ''' <returns>ペーストされた個数</returns>
    Public Shared Function AddressAbbr(ByVal objFromData As Device.Address.CAbbrCollection,
                                       ByVal objToData As Device.Address.CAbbrCollection,
                                       ByVal intEditStartRow As Integer, ByVal IsPrefixSuffix As Boolean,
                                       ByVal objSupportFunction As Device.AdminSetting.DetailInfo.CSupportFunction,
                                       ByVal objMultiLinesLineSetting As Device.AdminSetting.Permanent.Parameter.CMultiLinesLineSetting) As Integer

        '--- Initialize variable
        Dim intRow As Integer = intEditStartRow
        Dim intAddress As Integer = 0
        Dim strErrorResource As String = ""

        '--- Call pastedata
        For intFromIndex As Integer = 0 To objFromData.Count - 1
            ' The slot search matches the v2 overload: the first Aim slot at or after intRow is
            ' used, and intRow then moves past it.
            For intToIndex As Integer = intRow To objToData.Count - 1

                '--- 貼り付け可のみ貼り付く
                '------ 貼り付け可が見つかったら貼り付け処理 
                If objToData.Item(intToIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.Aim Then

                    '--- 取得
                    objFromData.Item(intFromIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.Edited
                    ' No type conversion happens in this overload. The source record itself,
                    ' already flagged Edited and given the slot's AbbrNo, is placed in the slot.
                    objFromData.Item(intFromIndex).AbbrNo = objToData.Item(intToIndex).AbbrNo

                    '--- 編集先にセット
                    objToData.Item(intToIndex) = objFromData.Item(intFromIndex)

                    '--- SmimeDataAbbrNo
                    If objToData.Item(intToIndex).SendConfiguration.AddressInfo.SmimeData = "Exist" Then
                        ' A record marked with S/MIME data but lacking a SmimeSetting is set to
                        ' "NoExist". Otherwise the setting's AddressNo is updated to the new
                        ' AbbrNo, so certificate and record stay paired.
                        If objToData.Item(intToIndex).SendConfiguration.AddressInfo.SmimeSetting Is Nothing Then
                            objToData.Item(intToIndex).SendConfiguration.AddressInfo.SmimeData = "NoExist"
                        Else
                            objToData.Item(intToIndex).SendConfiguration.AddressInfo.SmimeSetting.AddressNo = objToData.Item(intToIndex).AbbrNo
                        End If
                    End If
                    'Fix bug 2574
                    If objToData.Item(intToIndex).WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.Fax Then

                        ' Fax lines are checked as Line2, then Line3, then Line4, against the
                        ' target's support flags and line settings. An unsupported or ReceiveOnly
                        ' line becomes "None"; for example, Line2 on a target whose second line is
                        ' ReceiveOnly is pasted as None. IsAutoInfo is not consulted here.
                        If objToData.Item(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line2") Then
                            If (Not objSupportFunction.IsSupportFax2nd) OrElse (objMultiLinesLineSetting.Line2Setting.Equals("ReceiveOnly")) Then
                                objToData.Item(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                            End If
                        End If

                        If objToData.Item(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line3") Then
                            If (Not objSupportFunction.IsSupportFax3rd) OrElse (objMultiLinesLineSetting.Line3Setting.Equals("ReceiveOnly")) Then
                                objToData.Item(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                            End If
                        End If

                        If objToData.Item(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line4") Then
                            If (Not objSupportFunction.IsSupportFax4th) OrElse (objMultiLinesLineSetting.Line4Setting.Equals("ReceiveOnly")) Then
                                objToData.Item(intToIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                            End If
                        End If
                    End If
                    '--- validateをassignする Bug 1132
                    If Validator(objToData.Item(intToIndex), strErrorResource, System.Boolean.TrueString, System.DateTime.Now.ToString, IsPrefixSuffix) = False Then
                        ' As in the v2 overload, a failed check flags the record Error, but it is
                        ' still pasted and counted in the return value.
                        objToData.Item(intToIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.Error
                    End If

                    intRow = intToIndex + 1
                    intAddress = intAddress + 1
                    Exit For

                End If

            Next intToIndex
        Next intFromIndex

        Return intAddress

    End Function

    ''' <summary>空データ件数取得</summary>
    ''' <param name="objAbbrCollection">アドレス集合体</param>
    ''' <returns>空データの数</returns>
    Public Shared Function EmptyDataCount(ByVal objAbbrCollection As Device.Address.CAbbrCollection) As Integer

        '--- Initialize variable
        Dim intCount As Integer = 0


        '--- Remark : 「データあり」を数えて空データを割り出す！
        For Each objAbbr As Device.Address.CAbbr In objAbbrCollection

            Select Case objAbbr.EditFlag

                ' Counts records whose EditFlag lies numerically from NONE through Entry, so the
                ' result depends on how EEditFlag numbers its members. DataCount names its three
                ' counted states explicitly instead.
                Case Device.Common.CEnumDefine.EEditFlag.NONE To Device.Common.CEnumDefine.EEditFlag.Entry
                    intCount += 1

            End Select

        Next

        ' Empty records are the rest: 8 records with 5 in range give 3.
        Return objAbbrCollection.Count - intCount

    End Function
    ''' <summary>ConvertSendMode4PKI</summary>
    ''' <param name="objAbbrCollection">アドレス集合体</param>
    Public Shared Sub ConvertSendMode4PKI(ByVal objAbbrCollection As Device.Address.CAbbrCollection)
        For Each objAbbr As Device.Address.CAbbr In objAbbrCollection
            ' Only records whose send mode is exactly "Smb" lose their SMB user name and password;
            ' all other records are left alone.
            If objAbbr.SendConfiguration.AddressInfo.SendMode = "Smb" Then
                objAbbr.SendConfiguration.AddressInfo.SmbMode.User = String.Empty
                objAbbr.SendConfiguration.AddressInfo.SmbMode.Password = String.Empty
            End If
        Next
    End Sub

#End Region  '--- 公開関数

#Region "コンストラクタ"

    ''' <summary>コンストラクタ</summary>
    Public Sub New()
        ' Nothing is set up beyond the base constructor; every other member of the class is
        ' Shared.
        MyBase.New()
    End Sub

#End Region  '--- コンストラクタ

End Class

End Namespace
