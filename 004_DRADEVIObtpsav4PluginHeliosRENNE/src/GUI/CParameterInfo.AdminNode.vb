' Computes an edit flag for each node of the admin settings tree, so that each slot says whether
' that node's settings still match. Node types come from FunctionValueArray. The open page for a
' slot, if any, comes from myAbstractMfpView at the same index, and stored flags come from
' myAdminErrorList. For a node whose page is not open, the flag starts from the error list and is
' lowered to MISMATCHING when the node's slice of objDevice.DeviceData differs from the same slice
' of DeviceDataB02 under that settings type's own Equals. The Imports bring in the page classes
' that each Case casts its view to.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Fax
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.PowerManage
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.IPFiltering

Namespace GUI
    Partial Public Class CParameterInfo

#Region "Check Edit Flag"

        ''' <summary>
        ''' Recomputes the edit flag of every admin tree node in one pass. enmEditFlag and
        ''' myAbstractMfpView are indexed in step with FunctionValueArray, so both need at least as
        ''' many slots as it has; a shorter array throws when the loop reaches the missing index.
        ''' The array is passed by value, but an array is a reference, so the flags written here are
        ''' what the caller sees afterwards. Every node follows the same rule. An open view's own
        ''' ReviewSubItem result wins. Otherwise the stored flag from myAdminErrorList is taken, and
        ''' only while that flag is MATCHING is the node's part of DeviceData compared with the same
        ''' part of DeviceDataB02; any difference lowers it to MISMATCHING. Nothing here raises
        ''' MISMATCHING back to MATCHING. objDevice and every settings object along each compared
        ''' chain are dereferenced without checks, so they must be non-null whenever no view is
        ''' open.
        ''' </summary>
        Private Sub UpdateAdminNode(ByVal enmEditFlag() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag, ByVal objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice)

            ' Holds the node type read once per slot, so the Select and the GetEditFlag call in
            ' the same iteration work from one value.
            Dim enmNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType

            ' GetUpperBound(0) makes the loop visit every slot of FunctionValueArray from 0
            ' upward. An empty array has an upper bound of -1, so the body never runs and
            ' enmEditFlag is left exactly as the caller passed it.
            For iLoop = 0 To FunctionValueArray.GetUpperBound(0)

                ' Reset first, so a node type with no Case below ends as UNKOWN rather than
                ' keeping a flag from an earlier call. Nothing follows End Select, so a Case
                ' without Continue For ends the iteration just as one with it does.
                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.UNKOWN

                ' The slot index ties the three arrays together. For example, if
                ' FunctionValueArray(3) is AdminDnsType, the Dns Case below reads
                ' myAbstractMfpView(3) and writes enmEditFlag(3).
                enmNodeType = FunctionValueArray(iLoop)

                ' Each Case casts the view to one concrete page type; a view of any other type at
                ' that index makes CType throw InvalidCastException.
                Select Case enmNodeType
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRootType
                        ' When the page's view is open, its ReviewSubItem result is final and both
                        ' the error list and the data comparison are skipped. Every Case below
                        ' opens with the same step.
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpAdminSetting).ReviewSubItem
                            Continue For
                        End If

                        ' With no open view, the root takes the error-list flag as it stands; no
                        ' part of DeviceData is compared for this node.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                        End If
                        Continue For
                    ' Worked case for this node with no open page. If the error list gives
                    ' MATCHING and the two GeneralContact values differ, the slot ends
                    ' MISMATCHING. If the error list gives MISMATCHING or UNKOWN, GeneralContact
                    ' is never read and that value is kept.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpOnlineSupportSetting).ReviewSubItem
                            Continue For
                        End If

                        ' GetEditFlag is keyed by the node type, not by the slot index. If two
                        ' slots held the same type, both would start from the same stored flag.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Only GeneralContact is compared for this page; other general info
                            ' does not affect the flag.
                            If Not objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The scan page is judged on seven separate members, from the RealTwainDefault
                    ' panel lock timeout down to ScanToUsb.IsEnable. Scan itself is never compared
                    ' as a whole, so any other member of Scan cannot mark this node.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpScannerSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' All scan checks run even after one fails. Each can only lower the
                            ' flag, so the result is MISMATCHING if any single field differs.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanFunction.RealTwainDefault.PanelLockTimeOut.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ScanFunction.RealTwainDefault.PanelLockTimeOut) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If

                            ' CompressMono, CompressJpeg and CompactPdfQuality are each tested
                            ' with their own Equals. A difference in any one of them gives the
                            ' same MISMATCHING as a difference in all three.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompressMono.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompressMono) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If

                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompressJpeg.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompressJpeg) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If

                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompactPdfQuality.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompactPdfQuality) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If

                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompactPDFOperationSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompactPDFOperationSetting) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If

                            ' ADFSkewSetting and the two CompactPDF members are compared as whole
                            ' objects, so the result rests on what their types' Equals covers.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ADFSkewSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ADFSkewSetting) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If

                            ' This is the ScanToUsb flag under Scan. The Box node compares a
                            ' different member, Box.UsbList.ScanToUsb, so each of the two can
                            ' differ without affecting the other node.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanToUsb.IsEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ScanToUsb.IsEnable) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If

                        End If
                        Continue For
                    ' With no open view, the three UsbList comparisons below run on every call
                    ' whatever the stored flag is. Box.UsbList and its three lists must therefore
                    ' be reachable in both copies even when the error list already reports
                    ' MISMATCHING or UNKOWN.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpBoxSetting).ReviewSubItem
                            Continue For
                        End If

                        ' The stored flag is only a starting value here. In the checks below it
                        ' can only be replaced by MISMATCHING, never by MATCHING.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        ' Unlike the other pages, these three USB list checks have no MATCHING
                        ' guard, so they run whatever the error list returned. A difference turns
                        ' even UNKOWN into MISMATCHING, a stored MISMATCHING stays as it is, and
                        ' equal lists leave the error-list flag unchanged.
                        If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList.ScanToUsb.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Box.UsbList.ScanToUsb) Then
                            enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                        End If

                        ' UsbPrint is checked even if ScanToUsb already set MISMATCHING. Setting
                        ' the same value twice leaves the outcome unchanged.
                        If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbPrint.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbPrint) Then
                            enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                        End If

                        If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbToBox.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbToBox) Then
                            enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                        End If

                        Continue For
                    ' The fax root compares FaxID.ID, the whole FaxSender object, Information and
                    ' CircuitParameter. The multi-line nodes below look only at
                    ' FaxSender.Default2, Default3 or Default4, each under its own node type.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxRootType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpFaxSetting).ReviewSubItem
                            Continue For
                        End If

                        ' With no open page, the fax root's starting value is the error-list flag,
                        ' unlike the multi-line nodes, which start from MATCHING.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' The four fax checks stop at the first difference. Their order
                            ' affects only how many comparisons run, never the final flag.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxID.ID.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxID.ID) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If

                            ' FaxSender is compared as a whole object here. Whether that includes
                            ' the Default2 to Default4 members depends on FaxSender's Equals.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If

                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Information.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.Information) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If

                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If

                        End If
                        ' Reached either when the stored flag was not MATCHING or when all four
                        ' fax checks found no difference. In both cases the flag already set
                        ' stays.
                        Continue For

                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine2Type

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpMultiLineSetting2).ReviewSubItem
                            Continue For
                        End If

                        ' A multi-line fax node counts as MATCHING by default and stays that way
                        ' when IsFax2SenderEnable returns False. The error list and the Default2
                        ' comparison are consulted only for an enabled line.
                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING

                        ' IsFax2SenderEnable receives the whole device object. Its answer alone
                        ' decides whether the error list and the Default2 comparison are
                        ' consulted.
                        If Not IsFax2SenderEnable(objDevice) Then
                            Continue For
                        End If

                        ' This overwrites the MATCHING default set just above, so an enabled line
                        ' takes whatever the error list returns, UNKOWN included.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Only Default2 of FaxSender is compared, so a change elsewhere in
                            ' FaxSender leaves this node MATCHING even though the fax root may
                            ' report it.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default2.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default2) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                ' Continuing here ends the iteration just as reaching the Continue
                                ' For after End If would. No further check is skipped.
                                Continue For
                            End If
                        End If

                        Continue For
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine3Type
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpMultiLineSetting3).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING

                        ' A disabled third line keeps the MATCHING default. Neither the error list
                        ' nor the Default3 data is read, so those values cannot affect the node
                        ' while the line is off.
                        If Not IsFax3SenderEnable(objDevice) Then
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Default3 is compared under the third line's node type only. Default2
                            ' and Default4 belong to their own nodes.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default3.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default3) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If
                        End If

                        Continue For
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine4Type
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpMultiLineSetting4).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING

                        If Not IsFax4SenderEnable(objDevice) Then
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Only Default4 decides this node once the line is enabled and the
                            ' stored flag is MATCHING.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default4.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default4) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If
                        End If

                        Continue For
                    ' The security root does not read myAdminErrorList or objDevice at all, so a
                    ' missing device or settings object cannot throw here.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            ' The cast still runs, so a view of another type in this slot throws
                            ' InvalidCastException even though nothing is kept from the call.
                            CType(myAbstractMfpView(iLoop), MfpSecurityInfo).ReviewSubItem()
                        End If
                        ' Root nodes are not compared against device data. ReviewSubItem is still
                        ' called on an open view with its result discarded, and the root's flag is
                        ' always MATCHING.
                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING

                    ' The power management root needs only an open view of the right type, or
                    ' none. It reads no device data and no stored flag.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            ' As for the security root, the cast is what can fail here; the value
                            ' ReviewSubItem gives back is not assigned.
                            CType(myAbstractMfpView(iLoop), MfpPawerManageInfo).ReviewSubItem()
                        End If
                        ' Same as the security root: the view is reviewed if open, and the flag is
                        ' always MATCHING.
                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING

                    ' Worked case for the sleep page with no open view. With a stored MATCHING and
                    ' Power objects that differ under Power's Equals, the slot ends MISMATCHING.
                    ' With a stored UNKOWN, Power is not read and UNKOWN is kept.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpSleepSetting).ReviewSubItem
                            Continue For
                        End If

                        ' The stored flag decides whether the Power comparison runs at all.
                        ' Anything other than MATCHING passes straight through to the result.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' The whole Power object is compared, so any field its Equals covers
                            ' can mark the sleep page as MISMATCHING.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Power.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Power) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The weekly page compares WeeklyTimer as a whole. LearningSetting inside it
                    ' is also compared alone by the learning-timer node. If WeeklyTimer's Equals
                    ' takes LearningSetting into account, one change there can mark both nodes.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpWeeklyTimerSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        ' Anything but a stored MATCHING skips the WeeklyTimer comparison and is
                        ' kept as the node's result.
                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WeeklyTimer) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The learning-timer node has its own page type and its own error-list key,
                    ' but its data lies inside WeeklyTimer.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLearningTimer
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpLearningTimerInfo).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Only LearningSetting inside WeeklyTimer is compared for this node.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The operating-day page is judged by WorkingDaySetting, a member separate
                    ' from WeeklyTimer, so weekly timer changes do not mark this node.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpRunSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        ' Under a stored MATCHING, a WorkingDaySetting difference lowers the node.
                        ' Otherwise the stored flag stands unchanged.
                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WorkingDaySetting) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The network root reads no device data and no stored flag. Only the cast to
                    ' MfpNetworkInfo can fail when a view is open.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            CType(myAbstractMfpView(iLoop), MfpNetworkInfo).ReviewSubItem()
                        End If
                        ' Same as the security root: the view is reviewed if open, and the flag is
                        ' always MATCHING.
                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING

                    ' Dns is read from TcpipGeneral, which the IPsec node also reads. Each of
                    ' these nodes compares only its own member, so a Dns change does not mark the
                    ' IPsec node.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDnsType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpDnsSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        ' As elsewhere, only a stored MATCHING opens the comparison. A stored
                        ' MISMATCHING is final for this node even if the two Dns values are now
                        ' equal.
                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' Worked case for the raw port page: a stored MATCHING and RawPort values that
                    ' are equal leave MATCHING, while a stored MATCHING and any RawPort difference
                    ' give MISMATCHING.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRawType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpRawSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.RawPort) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The IP filtering main page compares only three enable flags. The address
                    ' ranges, admission and rejection lists each belong to their own nodes below,
                    ' so a change there does not mark this node.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterMainRootType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpIPFilteringMain).ReviewSubItem
                            Continue For
                        End If

                        ' The main filter page starts from its own stored flag, keyed by
                        ' AdminIpFilterMainRootType, not by the flag of the filtering root node.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' The three checks stop at the first difference. Each can only set
                            ' MISMATCHING, so their order changes how many comparisons run, not
                            ' the result.
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IsIPAddressFilteringEnable) Then
                                ' The first of the three filter flags to differ ends the
                                ' iteration. For example, if the IP address flag differs, the
                                ' packet filtering flags are never compared.
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If

                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If

                            ' IsDefaultPolicyEnable lives under PacketFiltering, one level deeper
                            ' than the other two flags, so PacketFiltering must be non-null in
                            ' both copies for this check to run.
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.IsDefaultPolicyEnable) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If

                            ' Reached only when all three filter flags are equal. The flag was
                            ' already MATCHING at this point, so the assignment leaves it as it
                            ' was.
                            enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING
                            Continue For
                        End If
                        ' Reached only when the stored flag was not MATCHING. That stored value is
                        ' kept, and no filter flag is compared.
                        Continue For
                    ' The packet filtering page is judged only by AddressRangeList. The enable
                    ' flags under PacketFiltering are left to the main filter page.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPacketFilteringSetting
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpPacketFilteringSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        ' When the stored flag is MATCHING, AddressRangeList's own Equals decides
                        ' the outcome. The comparison is never started for any other stored value.
                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For

                    ' The IPv4 filter root reads nothing from the device or the error list. Its
                    ' only possible failure is the cast of an open view.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRootType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            CType(myAbstractMfpView(iLoop), MfpIPFilteringInfo).ReviewSubItem()
                        End If
                        ' Same as the security root: the view is reviewed if open, and the flag is
                        ' always MATCHING.
                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING

                    ' Admission and Rejection are separate members of IPFiltering, each with its
                    ' own node, so a change in one marks only that node.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpAdmissionSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        ' When the stored flag is MATCHING, the whole Admission object is
                        ' compared, and a difference lowers this node alone.
                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' Rejection is compared exactly the way Admission is above, on its own member
                    ' and under its own node type.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpRejectionSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For

                    ' The IPv6 filter root mirrors the IPv4 one: the view, if open, is reviewed
                    ' and its result is not stored.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRootType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            CType(myAbstractMfpView(iLoop), MfpIPv6FilteringInfo).ReviewSubItem()
                        End If
                        ' Same as the security root: the view is reviewed if open, and the flag is
                        ' always MATCHING.
                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING
                    ' IPv6Admission is a member separate from the IPv4 Admission, so IPv4 and IPv6
                    ' admission changes mark different nodes.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterAdmissionType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpIPv6AdmissionSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        ' As for the other leaf pages, a stored flag other than MATCHING is final
                        ' and IPv6Admission is not read.
                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' IPv6Rejection is compared on its own, in the same way as IPv6Admission.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRejectionType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpIPv6RejectionSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The IPP page compares the whole Ipp object, so its Equals decides which IPP
                    ' fields can mark the node.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIppType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpIppSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ipp) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The FTP page is judged by FtpClient as a whole.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFtpType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpFtpSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.FtpClient.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.FtpClient) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The SNMP page is judged by the whole Snmp object.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSnmpType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpSnmpSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Snmp) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The SMB page is judged by the WindowsNetwork member. Its Continue For inside
                    ' the If ends the iteration the same way the one after End If does.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmbType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpSmbSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WindowsNetwork) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If
                        End If
                        Continue For
                    ' The Bonjour page is judged by the whole Bonjour object.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBonjourType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpBonjourSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Bonjour.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Bonjour) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If

                        Continue For
                    ' Worked case for the LDAP page: with a stored MATCHING, equal DefaultServer
                    ' values and differing IsEnable values, the first check passes and the second
                    ' sets MISMATCHING.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpLdapSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Only DefaultServer and IsEnable are compared here; the individual
                            ' server entries have their own nodes below.
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.DefaultServer.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.DefaultServer) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                ' A DefaultServer difference stops here, so IsEnable is not
                                ' compared for that iteration. The result would be MISMATCHING
                                ' either way.
                                Continue For
                            End If

                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.IsEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.IsEnable) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                Continue For
                            End If
                        End If
                        Continue For
                    ' The server node number maps to the ServerList index one below it:
                    ' Server1Type reads ServerList(0) and Server5Type reads ServerList(4).
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer1Type
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            ' All five server nodes cast to the same view type; only the node's
                            ' position in the arrays ties a view to its server.
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                            Continue For
                        End If

                        ' Each server node has its own error-list key, so a stored MISMATCHING for
                        ' one server does not affect the other four.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' ServerList is indexed without a count check, so both copies need an
                            ' entry at index 0 here. Servers 2 to 5 below read indexes 1 to 4 and
                            ' therefore need five entries in each copy.
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(0).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(0)) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' Server 2 compares ServerList(1). Apart from the node type and the index, it
                    ' is identical to server 1.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer2Type
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(1).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(1)) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' Server 3 compares ServerList(2).
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer3Type
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(2).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(2)) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' Server 4 compares ServerList(3).
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer4Type
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(3).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(3)) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' Server 5 compares ServerList(4), the highest index read from ServerList.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.LDAP.MfpServerSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(4).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(4)) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The SMTP page is judged by MailSend. This is a different node from
                    ' AdminEmailSmtpSettingType further down, which compares no device data.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpEmailSmtpSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.MailSend.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailSend) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The POP page is judged by MailReceive, the receiving counterpart of
                    ' MailSend.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailPopType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpEmailPopSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailReceive) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The TCP socket page is judged by the whole TcpSocket object.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpTcpSocketSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpSocket) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The time compensation page is judged by the Ntp member of NetworkSetting.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpTimeCompensationSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ntp) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' Only ReferLicenceGroupList is compared. Any other member of
                    ' ReferLicenceSetting cannot mark this node.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpReferGroupSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The S/MIME page is judged by the whole Smime object.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpSmimeSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Smime) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For

                    ' The cast to MfpIpV6AddressInfo and the ReviewSubItem call still run on an
                    ' open view, so a view of another type throws here even though this node's
                    ' flag does not depend on the view.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpIpV6AddressInfo).ReviewSubItem
                        End If
                        ' This node always ends MATCHING, whether or not a view is open, and no
                        ' settings comparison is made for it.
                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING

                    ' Worked case: with no open view, a stored UNKOWN stays UNKOWN and a stored
                    ' MATCHING stays MATCHING, since nothing is compared afterwards.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpMailReseiveSmtpSetting).ReviewSubItem
                            Continue For
                        End If

                        ' This page uses the error-list flag alone; no DeviceData comparison is
                        ' made.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        Continue For
                    ' IPsec settings are read from TcpipGeneral.Ipsec, next to the Dns member that
                    ' the DNS node compares.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpIpSecSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The WebDAV server page is judged by WebDavServerSetting under Http. The
                    ' WebDAV client page below reads the separate WebDav member.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpWebDavServerSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The WebDAV page compares NetworkSetting.WebDav as a whole.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpWebDavSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebDav) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The web service page compares only the inner WebService member of
                    ' WebService. PrintService, ScanService, DistributedScanSetting and
                    ' DpwsExtensionSetting each have their own node.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpWebServiceSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.WebService) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The print service page is judged by WebService.PrintService.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpPrintServiceSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.PrintService) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The scan service page is judged by WebService.ScanService.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpScanServiceSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.ScanService) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The distributed scan page is judged by WebService.DistributedScanSetting.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDistributedScanSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpDistributedScanSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DistributedScanSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DistributedScanSetting) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' DpwsExtensionSetting is compared as a whole here, and the three proxy nodes
                    ' below each compare one entry of its ProxySettingList. Whether a proxy change
                    ' also marks this node depends on DpwsExtensionSetting's Equals.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDpwsExtensionType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpDpwsExtensionSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The proxy node number maps to the ProxySettingList index one below it:
                    ' Proxy1 reads index 0 and Proxy3 reads index 2.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting1

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.Proxy.MfpProxySetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' ProxySettingList is read at indexes 0 to 2 across the three proxy
                            ' nodes without a count check, so both copies need at least three
                            ' entries.
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(0).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(0)) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For

                    ' Proxy 2 compares ProxySettingList(1), under its own node type and its own
                    ' stored flag.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting2

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.Proxy.MfpProxySetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(1).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(1)) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For

                    ' Proxy 3 compares ProxySettingList(2), the highest index read from that list.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting3

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.Proxy.MfpProxySetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(2).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList(2)) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The single sign-on page is judged by the whole SingleSignOnService object.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSingleSignOnType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpSingleSignOnSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.SingleSignOnService.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.SingleSignOnService) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For

                    ' The panel root reads no device data and no stored flag; only the cast of an
                    ' open view can fail here.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPanelSettingType

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.MfpPanelInfo).ReviewSubItem()
                        End If
                        ' Same as the security root: the view is reviewed if open, and the flag is
                        ' always MATCHING.
                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING

                    ' The application key page compares Panel.ApplicationKey as a whole.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAppKeySettingType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.MfpAppKeySetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' Worked case for the soft key page with a stored MATCHING and five entries in
                    ' each list: if only entry 2's ApplicationId differs, iIndex 2 sets
                    ' MISMATCHING, iterations 3 and 4 still compare and find nothing new, and the
                    ' slot ends MISMATCHING.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSoftKeySettingType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.MfpSoftKeySetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' The count is tested on the DeviceData list only. An empty list skips
                            ' the comparison and leaves the flag MATCHING. A non-empty list is
                            ' read at indexes 0 through 4 in both copies, so both must then hold
                            ' at least five soft keys or the indexing throws.
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList.Count > 0 Then
                                ' Only Key, ApplicationId and Index of the first five entries are
                                ' compared; later entries and other fields never affect the flag.
                                ' The loop keeps going after a mismatch, which changes nothing,
                                ' because the flag cannot rise again.
                                For iIndex As Integer = 0 To 4
                                    ' Key, ApplicationId and Index are tested through the
                                    ' DeviceData entry's member. If any of them is a reference
                                    ' type, it must be non-null on the DeviceData side for Equals
                                    ' to be called.
                                    If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iIndex).Key.Equals((objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iIndex).Key)) Then
                                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                    End If
                                    If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iIndex).ApplicationId.Equals((objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iIndex).ApplicationId)) Then
                                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                    End If
                                    If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iIndex).Index.Equals((objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(iIndex).Index)) Then
                                        enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                    End If
                                Next
                            End If

                        End If
                        Continue For

                    ' The Android panel page is judged by NetworkSetting.AndroidPanel, although
                    ' the page class sits in the network namespace and the data sits under
                    ' NetworkSetting rather than Panel.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AndroidPanel
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.Network.MfpAndroidPanelSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            If Not objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.AndroidPanel) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For

                    ' The fax send authentication page has no Continue For after its last step.
                    ' Control runs to End Select and the loop moves on, which gives the same
                    ' effect as the other Cases.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxSendAuthType
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpSendAuth).ReviewSubItem
                            Continue For
                        End If

                        ' This page uses the error-list flag alone; no DeviceData comparison is
                        ' made.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                    ' The registered applications page compares GroupAffiliationAppList as a
                    ' whole, so group membership changes mark this node.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MdiChild.AdminSetting.MfpAppSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Only GroupAffiliationAppList is compared; the application groups and
                            ' the application list are checked by their own nodes below.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.GroupAffiliationAppList.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.GroupAffiliationAppList) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If
                        Continue For
                    ' The group node number maps to OpenapiAppGroupList index one below it, Group1
                    ' to index 0 up to Group6 to index 5, and each guard requires Count greater
                    ' than that index.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group1
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpAppGroupSetting).ReviewSubItem
                            Continue For
                        End If

                        ' Each group node starts from its own stored flag, so a stored MISMATCHING
                        ' on one group does not spread to the others.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' The guard looks at the DeviceData list only, while the DeviceDataB02
                            ' list is read at the same index unchecked, so it must be at least as
                            ' long. If DeviceData has no first group, the node stays MATCHING.
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 0 Then
                                If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(0).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(0)) Then
                                    enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                End If
                            End If
                        End If
                        Continue For
                    ' Worked case: with two groups in DeviceData and a stored MATCHING, Count > 1
                    ' holds and index 1 is compared. With one group, the node stays MATCHING.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group2
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpAppGroupSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Same rule as Group1 at index 1: comparison happens only when
                            ' DeviceData holds two or more groups, and DeviceDataB02 must then
                            ' hold two as well.
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 1 Then
                                If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(1).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(1)) Then
                                    enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                End If
                            End If
                        End If
                        Continue For
                    ' Group3 reads index 2 under the same rule as the other group nodes.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group3
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpAppGroupSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Index 2, so three groups are needed in DeviceData before anything is
                            ' compared.
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 2 Then
                                If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(2).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(2)) Then
                                    enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                End If
                            End If
                        End If
                        Continue For
                    ' Group4 reads index 3 under the same rule.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group4
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpAppGroupSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Index 3, so four groups are needed in DeviceData before anything is
                            ' compared.
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 3 Then
                                If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(3).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(3)) Then
                                    enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                End If
                            End If
                        End If
                        Continue For
                    ' Group5 reads index 4 under the same rule.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group5
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpAppGroupSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Index 4, so five groups are needed in DeviceData before anything is
                            ' compared.
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 4 Then
                                If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(4).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(4)) Then
                                    enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                End If
                            End If
                        End If
                        Continue For
                    ' Group6 reads index 5, the highest group index this method reads.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group6
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpAppGroupSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Index 5, so six groups are needed in DeviceData before anything is
                            ' compared.
                            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > 5 Then
                                If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(5).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(5)) Then
                                    enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                End If
                            End If
                        End If
                        Continue For
                    ' Unlike the group nodes, this node tests the counts of both lists before
                    ' indexing. A shorter DeviceDataB02 list therefore skips the comparison here
                    ' instead of throwing.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp_List

                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpRegAppListSetting).ReviewSubItem
                            Continue For
                        End If

                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Both lists must be non-empty before any comparison. If either is
                            ' empty, the flag keeps the error-list value. Only the first
                            ' application, index 0, is compared, so differences further down the
                            ' list do not show here.
                            If (objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList.Count > 0 AndAlso _
                                objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList.Count > 0) Then
                                ' Worked case: with three applications in each list and a stored
                                ' MATCHING, a difference only in entry 1 or 2 leaves MATCHING, and
                                ' a difference in entry 0 gives MISMATCHING.
                                If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0)) Then
                                    enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                                End If
                            End If
                        End If
                        Continue For
                    ' The common paper handling page compares the whole CommonPaperHandling object
                    ' under PermanentSetting.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminCommonPaperHandling
                        If myAbstractMfpView(iLoop) IsNot Nothing Then
                            enmEditFlag(iLoop) = CType(myAbstractMfpView(iLoop), MfpCommonPaperHandlingSetting).ReviewSubItem
                            Continue For
                        End If

                        ' As for the other leaf pages, a stored flag other than MATCHING is kept
                        ' without reading CommonPaperHandling.
                        enmEditFlag(iLoop) = myAdminErrorList.GetEditFlag(enmNodeType)

                        If enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MATCHING Then
                            ' Whole CommonPaperHandling object is compared; this is the last Case,
                            ' so the loop moves on directly after it.
                            If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.CommonPaperHandling.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.CommonPaperHandling) Then
                                enmEditFlag(iLoop) = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MISMATCHING
                            End If
                        End If

                End Select
            Next

        End Sub


#End Region

    End Class

End Namespace
