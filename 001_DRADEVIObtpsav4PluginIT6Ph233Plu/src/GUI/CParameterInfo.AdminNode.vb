' Works out an edit-state flag for every admin settings node of the function tree and writes it
' into the caller's array. FunctionValueArray, myAbstractMfpView and enmEditFlag are read as
' parallel arrays that share one index. For most node types, a view open at that index decides the
' flag through its ReviewSubItem. Without a view, myAdminErrorList supplies the flag by node type,
' and an EEditContent flag drops to ENone when the matching part of DeviceData differs from
' DeviceDataB02. Root nodes only ask their open view to review its sub-items and stay
' EEditContent.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device


Namespace GUI
Partial Public Class CParameterInfo
    ''' <summary>
    ''' Writes the flags into enmEditFlag in place. The array is passed ByVal, but only the array
    ''' reference is copied, so each element assignment is seen by the caller. enmEditFlag and
    ''' myAbstractMfpView must have at least as many elements as FunctionValueArray, because the
    ''' same index is used on all three. A shorter array raises an IndexOutOfRangeException partway
    ''' through and leaves the earlier entries already updated. The comparison branches dereference
    ''' DeviceData and DeviceDataB02 of objDevice with no null checks, so both must be set before
    ''' this is called.
    ''' </summary>
    Private Sub UpdateAdminNode(ByVal enmEditFlag() As CEnumDefine.EEditFlag, ByVal objDevice As CDevice)
        ' Holds the node type of the current entry. It is reassigned on every pass. Converted back
        ' with CInt, it is also the key that every branch passes to myAdminErrorList.GetEditFlag,
        ' so the error list is looked up by node type and never by tree position.
        Dim eFunctionTreeNodeType As CIT6Ph233PluginTypes.FunctionTreeNodeType

        Dim iIndex As Integer
        ' GetUpperBound(0) gives the last valid index, so the loop visits every entry once, from
        ' first to last. An empty FunctionValueArray has an upper bound of -1, so the loop body
        ' never runs and enmEditFlag is left exactly as the caller passed it.
        For iIndex = 0 To FunctionValueArray.GetUpperBound(0)
            ' Every entry first gets the plain numeric value 4, which Option Strict Off lets the
            ' code store in the enum array. A node type that matches no Case below keeps this
            ' value. Every Case that matches overwrites it, so no position in range keeps a flag
            ' from an earlier call.
            enmEditFlag(iIndex) = 4

            ' The element is converted to Integer and then, with Option Strict Off, implicitly to
            ' FunctionTreeNodeType. An element that CType cannot turn into an Integer throws at
            ' this line, and the entries already processed keep their new flags.
            eFunctionTreeNodeType = CType(FunctionValueArray(iIndex), Integer)
            ' Visual Basic runs only the first Case whose value matches and then leaves the
            ' Select, so each node is handled by one branch or by none. Most branches follow one
            ' shape: open view first, then the error list, then a DeviceData against DeviceDataB02
            ' check that can only lower EEditContent to ENone.
            Select Case eFunctionTreeNodeType

                ' Root of the admin settings. With an open view, the view's ReviewSubItem result
                ' becomes the flag. Otherwise the error list decides. No data comparison follows,
                ' so an EEditContent returned by the error list is kept as it is.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminRootType
                    ''/////////////////////////////////////////////////////////
                    ''管理者設定
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''(管理者設定)のサブアイテムを判定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpAdminSetting).ReviewSubItem

                    Else
                        ' Because GetEditFlag is keyed by node type, two tree positions that carry
                        ' the same node type would get the same flag from the error list. Each
                        ' branch below calls it in the same way.
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))      '' エラーの場合は削除にする

                        ' The body of this check is empty, so the error list's flag is final for
                        ' the root node. A root flag of EEditContent is never lowered to ENone
                        ' here, unlike the child nodes further down.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            ' 現時点ではなにもしない
                        End If
                    End If

                ' Support information node. With no open view, the only value compared between the
                ' two data sets is GeneralContact under DeviceDetailInfo.DeviceGeneralInfo. No
                ' PermanentSetting value takes part for this node.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                    ''/////////////////////////////////////////////////////////
                    ''サポート情報
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        '' サポート情報のサブアイテムを判定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpOnlineSupportSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))     '' エラーの場合は削除にする

                        ' The comparison runs only when the error list returned EEditContent. Any
                        ' other flag from the error list is kept untouched, so a data difference
                        ' never replaces a flag the error list has already chosen. The same guard
                        ' is used by every comparison branch below.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            ''既に追加設定してある場合で、「担当部門」の値が異なる場合は、編集画面表示対象とする
                            If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact) = False Then
                                ' The result depends on how the contact type implements Equals.
                                ' For example, if DeviceData and DeviceDataB02 hold different
                                ' general contacts, Equals returns False and the node ends as
                                ' ENone instead of EEditContent.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                        End If
                    End If

                ' Scanner settings node. When its view is open, MfpScannerSetting.ReviewSubItem
                ' decides the flag. Otherwise seven separate scan values decide whether
                ' EEditContent stays.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminScanType
                    ''/////////////////////////////////////////////////////////
                    ''スキャン設定
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''(スキャン設定)のサブアイテムを判定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpScannerSetting).ReviewSubItem

                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))      '' エラーの場合は削除にする

                        ' The seven checks below are independent If blocks, not an ElseIf chain,
                        ' so each one is evaluated even after an earlier difference has been
                        ' found. Every block can only assign ENone, so the result is the same as
                        ' stopping at the first difference. A further scan value can be added as
                        ' one more block of the same shape.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            '既に追加設定してある場合で、「スキャナスリープ時間}の値が異なる場合は、編集画面表示対象とする
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanFunction.RealTwainDefault.PanelLockTimeOut.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ScanFunction.RealTwainDefault.PanelLockTimeOut) = False Then
                                ' The panel lock time-out is read under
                                ' Scan.ScanFunction.RealTwainDefault, a deeper path than the other
                                ' six values, which sit directly under PermanentSetting.Scan.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                            '"2値圧縮方式"
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompressMono.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompressMono) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                            '"カラー／モノクロスキャン時のJPEG圧縮"
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompressJpeg.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompressJpeg) = False Then
                                ' A single difference is enough. If six of the seven values match
                                ' and only CompressJpeg differs, this block sets ENone, and the
                                ' later blocks leave it there.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                            'コンパクトPDFの画質
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompactPdfQuality.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompactPdfQuality) = False Then
                                ' CompactPdfQuality and CompactPDFOperationSetting are compared as
                                ' two separate values. A difference in either one alone lowers the
                                ' flag.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                            'リーダー用ファイル作成の圧縮方法
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompactPDFOperationSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompactPDFOperationSetting) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                            'ADF原稿読取画像の自動斜行調整
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ADFSkewSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ADFSkewSetting) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                            'スキャンして転送をUSBメモリーに保存
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanToUsb.IsEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ScanToUsb.IsEnable) = False Then
                                ' ScanToUsb is compared only through its IsEnable value. Other
                                ' members of Scan.ScanToUsb have no effect on the scanner node's
                                ' flag.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                        End If
                    End If

                ' Box settings node. An open MfpBoxSetting view decides through ReviewSubItem.
                ' Otherwise the error list decides, and three switches of Box.UsbList are checked.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                    ''/////////////////////////////////////////////////////////
                    ''ボックス設定
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''(ボックス設定)のサブアイテムを判定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpBoxSetting).ReviewSubItem

                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))      '' エラーの場合は削除にする

                        ' The three checks that follow are independent If blocks for ScanToUsb,
                        ' UsbPrint and UsbToBox. A difference in any one of them gives ENone. This
                        ' ScanToUsb belongs to Box.UsbList and is a different value from
                        ' Scan.ScanToUsb, which the scanner node checks.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            '既に追加設定してある場合で、「スキャン転送先リスト表示」「印刷リスト表示」「USBメモリーからボックス機能」
                            '値が異なる場合は、編集画面表示対象とする
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList.ScanToUsb.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Box.UsbList.ScanToUsb) = False Then
                                ' If both ScanToUsb and UsbPrint differ, both blocks assign ENone.
                                ' The second assignment changes nothing, so the order of these
                                ' three blocks does not matter.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbPrint.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbPrint) = False Then
                                ' UsbPrint is compared through Equals on its own value, with no
                                ' other member of UsbList involved.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbToBox.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbToBox) = False Then
                                ' The last of the three box checks. When all three match, the flag
                                ' from the error list, EEditContent, is kept.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Root of the fax settings. Unlike the other roots, it reads its flag from the
                ' view's ReviewSubItem or from the error list, and it compares data when the flag
                ' is EEditContent.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    ''/////////////////////////////////////////////////////////
                    ''ファクス/iFAX設定
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''(ファクス/iFAX設定)のサブアイテムを判定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpFaxSetting).ReviewSubItem

                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        ' The four fax items are compared in an ElseIf chain: fax ID, sender,
                        ' information and circuit parameter. The first item that differs sets
                        ' ENone, and the remaining comparisons are skipped. The outcome matches
                        ' that of separate Ifs, because every branch assigns the same value.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''既に追加設定してある場合で、「自機FAX番号」「FAX送信者識別名」「FAX送信者情報」「回線種別」の値が異なる場合は、
                            ''編集画面表示対象とする

                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxID.ID.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxID.ID) = False Then
                                ' Only the ID member of FaxID is compared here, not the whole
                                ' FaxID object.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            ElseIf objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender) = False Then
                                ' Reached only when the fax IDs match. FaxSender is compared as a
                                ' whole object, so its Equals decides which sender members count.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            ElseIf objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Information.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.Information) = False Then
                                ' Reached only when the fax ID and the sender both match.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            ElseIf objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter) = False Then
                                ' The last link of the chain. When the circuit parameters also
                                ' match, no branch runs and EEditContent stays.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                        End If
                    End If

                ' Node for the second fax line. An open MfpMultiLineSetting2 view decides through
                ' ReviewSubItem. Otherwise the branch first presets EEditContent and then tests
                ' whether the second line is enabled.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxMultiLine2Type
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''2回線目設定の設定を判定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Fax.MfpMultiLineSetting2).ReviewSubItem
                    Else
                        'まず表示するものとする
                        enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                        '2回線目が無効なら以下の処理は行わない
                        If IsFax2SenderEnable(objDevice) = False Then
                            ' Continue For goes straight to the next node. When the second line is
                            ' disabled, the flag stays at the EEditContent preset, and neither the
                            ' error list nor the Default2 comparison is used. Without that preset,
                            ' a disabled line would keep the value 4 given at the start of the
                            ' loop.
                            Continue For
                        End If

                        ' Reached only when the second line is enabled. The error list's flag then
                        ' replaces the preset.
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする


                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            'すでに追加している場合以下の項目に差分があれば編集させる
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default2.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default2) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If
                ' Node for the third fax line. It follows the same flow as the second line, with
                ' MfpMultiLineSetting3, IsFax3SenderEnable and FaxSender.Default3.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxMultiLine3Type
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''3回線目設定の設定を判定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Fax.MfpMultiLineSetting3).ReviewSubItem
                    Else
                        'まず表示するものとする
                        enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                        '3回線目が無効なら以下の処理は行わない
                        If IsFax3SenderEnable(objDevice) = False Then
                            ' A disabled third line skips to the next node with the flag still at
                            ' EEditContent, and the error list is not asked.
                            Continue For
                        End If

                        ' The error list is asked only once the third line is known to be enabled.
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            'すでに追加している場合以下の項目に差分があれば編集させる
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default3.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default3) = False Then
                                ' A difference in FaxSender.Default3 alone lowers this node to
                                ' ENone.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If
                ' Node for the fourth fax line. It uses the same flow again, driven by
                ' IsFax4SenderEnable and FaxSender.Default4.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxMultiLine4Type

                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''4回線目設定の設定を判定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Fax.MfpMultiLineSetting4).ReviewSubItem
                    Else
                        'まず表示するものとする
                        enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                        '4回線目が無効なら以下の処理は行わない
                        If IsFax4SenderEnable(objDevice) = False Then
                            Continue For
                        End If

                        ' Replaces the preset only for an enabled fourth line.
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            'すでに追加している場合以下の項目に差分があれば編集させる
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default4.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default4) = False Then
                                ' A difference in FaxSender.Default4 alone gives ENone.
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Root of the security settings. ReviewSubItem is called as a statement on the
                ' open view, so whatever it does to that view's sub-items is its only effect here.
                ' The flag itself does not depend on the view.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''(セキュリティ設定)　のサブアイテムにあたる
                        CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpSecurityInfo).ReviewSubItem()
                    End If
                    ' Set after the If for both paths, so this node always ends as EEditContent,
                    ' and the error list is never asked for it.
                    enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                ' Root of the power management settings. It behaves like the security root: an
                ' open MfpPawerManageInfo view reviews its sub-items, and the node itself always
                ' ends as EEditContent.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''(省エネ設定)　のサブアイテムにあたる
                        CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpPawerManageInfo).ReviewSubItem()
                    End If
                    enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                ' Sleep setting node. With no open view, the whole PermanentSetting.Power object
                ' is compared, so any member difference that Power.Equals detects lowers the flag
                ' to ENone.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.PowerManage.MfpSleepSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''省エネ設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Power.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Power) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If

                        End If
                    End If

                ' Weekly timer node. It compares the whole PermanentSetting.WeeklyTimer object
                ' between the two data sets.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.PowerManage.MfpWeeklyTimerSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''曜日別タイマー設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WeeklyTimer) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If
                ' Learning timer node. It compares only WeeklyTimer.LearningSetting. Other members
                ' of WeeklyTimer do not affect this node, though they do affect the weekly timer
                ' node above.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminLearningTimer
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.PowerManage.MfpLearningTimerInfo).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''学習 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If
                ' Node for operating days. The view type is MfpRunSetting, and the value compared
                ' is PermanentSetting.WorkingDaySetting.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.PowerManage.MfpRunSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''運用日数設定タイマー の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WorkingDaySetting) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Root of the network settings. An open MfpNetworkInfo view reviews its sub-items
                ' through a call whose result is not used.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''(ネットワーク設定)　のサブアイテムにあたる
                        CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpNetworkInfo).ReviewSubItem()
                    End If
                    ' Assigned whether or not a view is open, so the network root always ends as
                    ' EEditContent.
                    enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                ' DNS node. It compares TcpipGeneral.Dns of NetworkSetting, the same TcpipGeneral
                ' object that also holds the Ipsec value checked by the IPsec node.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminDnsType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''ＤＮＳ設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpDnsSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''DNS設定　の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' RAW port node. The value compared is NetworkSetting.RawPort.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminRawType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''RAW設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpRawSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''RAW設定　の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.RawPort) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Main IP filtering node. Its comparison checks three switches in order and stops
                ' at the first that differs.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIpFilterMainRootType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''IPフィルタリング
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpIPFilteringMain).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        ' The ElseIf chain checks address filtering enable, packet filtering
                        ' enable, and the default policy enable under PacketFiltering. A
                        ' difference in any one gives ENone.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''IPv4アドレスフィルタリング制御許可設定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            ElseIf objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする

                            ElseIf objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            Else
                                ' This Else only writes back EEditContent, the value the flag
                                ' already holds inside this If, so when all three switches match
                                ' the flag is effectively unchanged.
                                enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent
                            End If
                        End If
                    End If

                ' Packet filtering node. It compares the AddressRangeList of PacketFiltering as
                ' one object through its Equals.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminPacketFilteringSetting
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''パケットフィルタリング設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpPacketFilteringSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''アドレス範囲制御リスト
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' IPv4 filtering root. It calls ReviewSubItem on an open MfpIPFilteringInfo view
                ' and always ends as EEditContent, with no error list lookup.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''(IPフィルタリング)　のサブアイテムにあたる
                        CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpIPFilteringInfo).ReviewSubItem()
                    End If
                    enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                ' IPv4 admission node. It compares IPFiltering.Admission.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''アドミッション
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''アドミッション
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' IPv4 rejection node. It compares IPFiltering.Rejection.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''リジェクション
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.IPFiltering.MfpRejectionSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''リジェクション
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' IPv6 filtering root. It behaves like the IPv4 root and always ends as
                ' EEditContent.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIpv6FilterRootType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''(IPv6フィルタリング)　のサブアイテムにあたる
                        CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpIPv6FilteringInfo).ReviewSubItem()
                    End If
                    enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                ' IPv6 admission node. Its view type sits under Network.IPFiltering, like the IPv4
                ' admission view, and it compares IPFiltering.IPv6Admission.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIpv6FilterAdmissionType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''アドミッション
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.IPFiltering.MfpIPv6AdmissionSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''アドミッション
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' IPv6 rejection node. It compares IPFiltering.IPv6Rejection.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIpv6FilterRejectionType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''リジェクション
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.IPFiltering.MfpIPv6RejectionSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''リジェクション
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If


                ' IPP node. It compares NetworkSetting.Ipp as a whole.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIppType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''IPP設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpIppSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''Print Using IPP 設定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ipp) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' FTP node. The value compared is NetworkSetting.FtpClient.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFtpType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''FTP設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpFtpSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''FTP設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.FtpClient.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.FtpClient) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' SNMP node. It compares NetworkSetting.Snmp.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''SNMP設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpSnmpSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''SNMP設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Snmp) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' SMB node. The value compared is NetworkSetting.WindowsNetwork.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminSmbType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''SMB設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpSmbSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''SMB 設定フラグ　の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WindowsNetwork) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Bonjour node. It compares NetworkSetting.Bonjour.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''Bonjour設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpBonjourSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''Bonjour設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Bonjour.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Bonjour) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Main LDAP node. It checks Ldap.DefaultServer first and only then Ldap.IsEnable.
                ' Either difference gives ENone, and the server list is left to the five server
                ' nodes below.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminLdapType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''LDAP設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpLdapSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''デフォルトサーバ の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.DefaultServer.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.DefaultServer) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            ElseIf objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.IsEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.IsEnable) = False Then
                                '' LDAPの設定あるか" を判定
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If

                    End If
                ' LDAP server nodes 1 to 5 share the MfpServerSetting view type and map to
                ' ServerList positions 0 to 4. The list is indexed with no Count check, so both
                ' lists must reach the position being read. For example, server node 3 reads
                ' ServerList(2) from both data sets.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''サーバ の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(0).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(0)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Second LDAP server node. It compares ServerList(1).
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''サーバ の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(1).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(1)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Third LDAP server node. It compares ServerList(2).
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''サーバ の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(2).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(2)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Fourth LDAP server node. It compares ServerList(3).
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''サーバ の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(3).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(3)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Fifth LDAP server node. It compares ServerList(4), the highest position any
                ' server node reads.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))              ' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ' すでに追加設定してある場合
                            ' サーバ の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(4).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(4)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ' 編集OKの表示にする
                            End If
                        End If
                    End If

                ' Mail sending node. It compares NetworkSetting.MailSend.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''Eメール　SMTP設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpEmailSmtpSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''Eメール　SMTP設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.MailSend.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailSend) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Mail receiving node. It compares NetworkSetting.MailReceive.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminEMailPopType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''Eメール　POP設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpEmailPopSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''受信設定　メール受信時の備え付け を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailReceive) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' TCP socket node. It compares NetworkSetting.TcpSocket.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''TCP SOCKET設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpTcpSocketSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''TCP SOCKET設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpSocket) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Time correction node. It compares NetworkSetting.Ntp.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''日時 時刻補正情報　設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpTimeCompensationSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            '' 時刻補正情報 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ntp) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Reference group node. Unlike the network nodes around it, it reads
                ' PermanentSetting, comparing ReferLicenceSetting.ReferLicenceGroupList.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''参照グループ設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpReferGroupSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))        '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            '参照グループ設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' S/MIME node. It compares NetworkSetting.Smime.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''S/MIME設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpSmimeSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))        '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            'S/MIME設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Smime) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' IPv6 address node. The value returned by MfpIpV6AddressInfo.ReviewSubItem is
                ' stored here, then replaced right after the If, so only the call's effect on the
                ' view remains.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''IPv6アドレス設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpIpV6AddressInfo).ReviewSubItem
                    End If
                    ' Assigned for both paths, so the IPv6 address node always ends as
                    ' EEditContent, and the error list is not used for it.
                    enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                ' Node for receiving mail by SMTP. It makes no DeviceData comparison, so without
                ' an open view the error list's flag is final, including EEditContent.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''メール受信　SMTP設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting).ReviewSubItem

                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))
                    End If

                ' IPsec node. It compares TcpipGeneral.Ipsec of NetworkSetting.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''IPｓｅｃ通信設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpIpSecSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''IPsec 設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' WebDAV server node. It compares Http.WebDavServerSetting, which is separate from
                ' the NetworkSetting.WebDav value checked by the next node.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''WebDAVサーバ設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpWebDavServerSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''WebDAVサーバ設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' WebDAV node. It compares NetworkSetting.WebDav.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''WebDAV設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpWebDavSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''WebDAV設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebDav) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Web service node. It compares the WebService member nested inside
                ' NetworkSetting.WebService.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''Web Service設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpWebServiceSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''Web Service設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.WebService) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Print service node. It compares WebService.PrintService.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''印刷サービス設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpPrintServiceSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''印刷サービス設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.PrintService) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Scan service node. It compares WebService.ScanService.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''スキャンサービス設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpScanServiceSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''スキャンサービス設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.ScanService) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Distributed scan node. It compares WebService.DistributedScanSetting.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminDistributedScanSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''分散スキャン設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpDistributedScanSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''分散スキャン設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DistributedScanSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DistributedScanSetting) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' DPWS extension node. It compares WebService.DpwsExtensionSetting as a whole. The
                ' proxy nodes below then compare single entries of its ProxySettingList.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminDpwsExtensionType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''DPWS拡張設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpDpwsExtensionSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''DPWS拡張設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Proxy nodes 1 to 3 share the MfpProxySetting view type and read ProxySettingList
                ' positions 0 to 2. There is no Count check, so both lists must hold the position
                ' being read.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminProxySetting1
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.Proxy.MfpProxySetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(0).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(0)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Second proxy node. It compares ProxySettingList(1).
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminProxySetting2
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.Proxy.MfpProxySetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(1).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(1)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Third proxy node. It compares ProxySettingList(2).
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminProxySetting3
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.Proxy.MfpProxySetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(2).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(2)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If


                ' Single sign-on node. It compares NetworkSetting.SingleSignOnService.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminSingleSignOnType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpSingleSignOnSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''シングルサインオン設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.SingleSignOnService.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.SingleSignOnService) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Panel root. It calls ReviewSubItem on an open MfpPanelInfo view for its effect
                ' only.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminPanelSettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''パネル設定
                        CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpPanelInfo).ReviewSubItem()
                    End If

                    ' Set in every case, so the panel root always ends as EEditContent.
                    enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent

                ' Application key node. With no open view, it compares Panel.ApplicationKey once
                ' the error list has returned EEditContent.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminAppKeySettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpAppKeySetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Soft key node. An open MfpSoftKeySetting view decides. Otherwise the soft key
                ' list is compared key by key.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminSoftKeySettingType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''ソフトキー表示設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpSoftKeySetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        ' AndAlso reads the Count only when the flag is already EEditContent. The
                        ' comparison then runs only if the DeviceData soft key list holds at least
                        ' one entry. With an empty list, the error list's flag stays.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent AndAlso objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList.Count > 0 Then
                            ' The loop reads positions 0 through 4 of both soft key lists, five
                            ' keys in all, so both lists must hold at least five entries for these
                            ' reads.
                            For iCount As Integer = 0 To 4

                                ' For each key, three members are compared separately: Key,
                                ' ApplicationId and Index. One differing member at any of the five
                                ' positions gives ENone, and the loop still runs to the end.
                                If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iCount).Key.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iCount).Key) = False Then
                                    enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                                End If

                                If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iCount).ApplicationId.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iCount).ApplicationId) = False Then
                                    enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                                End If

                                If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iCount).Index.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iCount).Index) = False Then
                                    enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                                End If
                            Next
                        End If
                    End If

                ' Android panel node. It compares NetworkSetting.AndroidPanel.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AndroidPanel
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''Android Panel
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Network.MfpAndroidPanelSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''Android Panel の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.AndroidPanel) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Node for protecting send records and destinations. It makes no data comparison,
                ' so without an open view the error list alone sets the flag.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminFaxSendAuthType
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''送信記録・送信宛先の保護設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.Fax.MfpSendAuth).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする
                    End If

                ' Node for added functions. It compares Panel.GroupAffiliationAppList as a whole.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.RegApp
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ''機能追加設定
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpAppSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then                 ''既に追加設定してある場合
                            ''機能追加設定 の設定を判定
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.GroupAffiliationAppList.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.GroupAffiliationAppList) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ''　編集OKの表示にする
                            End If
                        End If
                    End If

                ' Group nodes 1 to 6 share the MfpAppGroupSetting view type and compare
                ' OpenapiAppGroupList positions 0 to 5. The Count guard looks only at the
                ' DeviceData list. For example, with three groups Group4 fails Count > 3, skips
                ' the comparison and keeps EEditContent.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.Group1
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpAppGroupSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        ' AndAlso stops before the Count is read when the flag is not
                        ' EEditContent, and stops before position 0 is read when the DeviceData
                        ' list is empty.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent AndAlso objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 0 Then
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(0).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(0)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Second group node. It needs at least two DeviceData groups before comparing
                ' position 1.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.Group2
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpAppGroupSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent AndAlso objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 1 Then
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(1).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(1)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Third group node. It needs at least three DeviceData groups before comparing
                ' position 2.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.Group3
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpAppGroupSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent AndAlso objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 2 Then
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(2).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(2)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Fourth group node. It needs at least four DeviceData groups before comparing
                ' position 3.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.Group4

                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpAppGroupSetting).ReviewSubItem
                    Else

                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent AndAlso objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 3 Then
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(3).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(3)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Fifth group node. It needs at least five DeviceData groups before comparing
                ' position 4.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.Group5
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpAppGroupSetting).ReviewSubItem
                    Else
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))         '' エラーの場合は削除にする

                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent AndAlso objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 4 Then
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(4).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(4)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)
                            End If
                        End If
                    End If

                ' Sixth group node. It follows the same rule, written differently in the code
                ' below.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.Group6
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpAppGroupSetting).ReviewSubItem
                    Else
                        '' エラーの場合は削除にする
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))
                        ' Here the Count test sits in the inner If, joined by AndAlso, so position
                        ' 5 is read only when DeviceData holds at least six groups. The effect
                        ' matches the guards of Groups 1 to 5.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            ' すでに追加設定してある場合
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 5 AndAlso objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(5).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(5)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ' 編集OKの表示にする
                            End If
                        End If
                    End If

                ' Node for the registered app list. An open MfpRegAppListSetting view decides.
                ' Otherwise only the first app entry is compared.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.RegApp_List
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpRegAppListSetting).ReviewSubItem
                    Else
                        '' エラーの場合は削除にする
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))
                        ' Both DeviceData and DeviceDataB02 must hold at least one app before
                        ' entry 0 is compared. An empty list on either side keeps EEditContent.
                        ' Entries after the first do not affect this node.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            ' すでに追加設定してある場合
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList.Count > 0 AndAlso _
                            objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList.Count > 0 AndAlso _
                            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0)) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ' 編集OKの表示にする
                            End If
                        End If
                    End If

                ' Node for common paper handling. It follows the standard shape: open view first,
                ' then the error list, then one whole-object comparison.
                Case CIT6Ph233PluginTypes.FunctionTreeNodeType.AdminCommonPaperHandling
                    ' 用紙共通挙動
                    If myAbstractMfpView(iIndex) IsNot Nothing Then
                        ' The view type is MfpCommonPaperHandlingSetting. Its ReviewSubItem result
                        ' is used as the flag directly.
                        enmEditFlag(iIndex) = CType(myAbstractMfpView(iIndex), MdiChild.AdminSetting.MfpCommonPaperHandlingSetting).ReviewSubItem
                    Else
                        '' エラーの場合は削除にする
                        enmEditFlag(iIndex) = myAdminErrorList.GetEditFlag(CInt(eFunctionTreeNodeType))
                        ' Only an EEditContent flag from the error list leads to comparing
                        ' PermanentSetting.CommonPaperHandling. A difference lowers the flag to
                        ' ENone.
                        If enmEditFlag(iIndex) = CEnumDefine.EEditFlag.EEditContent Then
                            ' すでに追加設定してある場合
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.CommonPaperHandling.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.CommonPaperHandling) = False Then
                                enmEditFlag(iIndex) = CInt(CEnumDefine.EEditFlag.ENone)      ' 編集OKの表示にする
                            End If
                        End If
                    End If

            End Select
        Next

    End Sub
End Class
End Namespace
