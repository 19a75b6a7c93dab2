' Imports a device's track list from a file and returns an empty string when tracks were imported,
' or a message resource key otherwise. LoadTrackFromFile first fills a request with the device's
' current track keys and free-slot count and runs it through the parent form. The request and
' result are then mirrored into FileImportLibV40 objects, which carry the status through the rest
' of the method. On a FAILED status, the first result is searched for device data under a fixed
' chain of older version keys. The first match is converted to V719 and turned into per-track
' Hashtables for CFileImportController. A successful final result is rebuilt into CTrackInfo
' objects and handed with the device's own collection to CTrack.AuthTrack and
' CTrack.ImportDataValidator.
Imports DRADEVIO.bt.psa.v2
Imports DRADEVIO.bt.psa.v2.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports DRADEVIO.bt.psa.v3
Imports DRADEVIO.bt.psa.v3.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Main.Controls
    Partial Public Class CFileAccess

#Region "公開関数"

#Region "LoadTrackFromFile ファイルの取込み"
        ''' <summary>ファイルの取込み（Track拡張）</summary>
        ''' <param name="objDeviceInfo">更新DeviceInfo</param>
        ''' <param name="oAppOption">共通アプリオプション情報</param>
        ''' <returns>Status</returns>
        Public Function LoadTrackFromFile(ByRef objDeviceInfo As DataObjectV719.CDevice, ByVal oAppOption As CAppOption) As String

            ' The import runs in two passes. The first goes through the parent form with the older
            ' request type. When that pass reports FAILED, data saved by an older version is
            ' converted and handed to FileImportLibV40 for a second pass. The function returns ""
            ' when tracks were imported, otherwise a message key. objDeviceInfo is passed ByRef
            ' but is never reassigned in this method.
            Dim oFileReqData As New FileImportLib.Data.CRequest
            ' Filled by the parent form's import. Afterwards only its ContainsDevice, GetDevice
            ' and DataObject members are read, to find and extract device data saved by an older
            ' version.
            Dim oFileResData As FileImportLib.Data.CResult
            ' Gets the first request's settings through SetV3DataObject. On the FAILED path it
            ' then also gets the per-track Hashtables and the TrackType built from whichever
            ' older-version data matched, and it is the only argument of the second import.
            Dim oFileReqTrack As New FileImportLibV40.Data.CRequest
            ' Starts as a mirror of the first result and is replaced by the controller's return
            ' value when the second import runs. Both status switches read it, so the object it
            ' holds at the second switch decides the returned message.
            Dim oFileResTrack As New FileImportLibV40.Data.CResult
            ' Used only for the second pass. The first pass goes through myParentForm instead.
            Dim oFileImportCtrl As New FileImportLibV40.CFileImportController

            ' Starts at the success value. Each failing status in the final switch overwrites it
            ' with a resource key such as Message_FailedFileEmpty, and the SUCCESS case can
            ' overwrite it too when AuthTrack returns zero or less.
            Dim strStatus As String = ""

            ' The second argument is True only when the device's MarketArea equals "Japan".
            Call setCommonSetting(oFileReqData.CommonSetting,
                                  objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            ' Chooses the row-count kind of limit. The count itself is the free-slot figure set on
            ' the next statement, so the two settings go together.
            oFileReqData.ImportLimitSetting.Limit = FileImportLib.Constant.Fixed.ELimit.LimitRowCount
            ' The limit is by row count: at most as many rows as GetEmptyCount reports for the
            ' current Authentication data. For example, a count of 3 allows at most 3 rows.
            oFileReqData.ImportLimitSetting.LimitMaxRowCount = CTrack.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)

            ' Marks the request as a track import. The TrackRequestItems filled below are the
            ' settings read for this item.
            oFileReqData.ImportItem = FileImportLib.Constant.Fixed.EImportItem.TrackMode

            ' Password-type tracking sends the existing passwords as keys; otherwise the existing
            ' names are sent. Blank values are skipped, and so are entries flagged DELETE, so
            ' entries being removed are not listed.
            oFileReqData.TrackRequestItems.TrackTypePassword = myParameterInfo.IsTrackTypePassword(objDeviceInfo)

            ' The flag is stored on the request first and then read back here, so the loop chosen
            ' always matches what the request reports. Exactly one of the two loops runs.
            If (oFileReqData.TrackRequestItems.TrackTypePassword = True) Then
                ' Walks the device's current tracks, not the file's. The file is only read by
                ' FileImportExecute further down.
                For Each oDeviceInfo As DataObjectV719.Device.UserAuth.CTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                    ' In VB, comparing a string with "" by <> treats Nothing as empty, so a track
                    ' whose password is Nothing is skipped just like a blank one. And evaluates
                    ' both operands, so EditFlag is read even for blank entries.
                    If (oDeviceInfo.TrackSetting.TrackPassword <> "") And (oDeviceInfo.EditFlag <> DataObjectV719.Device.Common.CEnumDefine.EEditFlag.DELETE) Then
                        ' Keys are added in collection order and no duplicate check is made here,
                        ' so two tracks sharing a password both contribute it.
                        oFileReqData.TrackRequestItems.KeyList.Add(oDeviceInfo.TrackSetting.TrackPassword)
                    End If
                Next


            Else

                ' Same filtering as the password loop, applied to TrackName. Example: tracks named
                ' A, blank and B, with B flagged DELETE, send only A as a key.
                For Each oDeviceInfo As DataObjectV719.Device.UserAuth.CTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                    If (oDeviceInfo.TrackSetting.TrackName <> "") And (oDeviceInfo.EditFlag <> DataObjectV719.Device.Common.CEnumDefine.EEditFlag.DELETE) Then
                        oFileReqData.TrackRequestItems.KeyList.Add(oDeviceInfo.TrackSetting.TrackName)
                    End If
                Next

            End If

            ' The device's own key doubles as the version key. It is tested again after the FAILED
            ' probes, where Nothing or an empty value gives ERROR_FILE_FORMAT instead of a second
            ' import.
            oFileReqData.VersionKey = objDeviceInfo.Key


            ' Runs the first import through the parent form. The result supplies the first-pass
            ' status, copied into oFileResTrack next. When that status is FAILED, it is also the
            ' container probed for device data saved under older version keys.
            oFileResData = myParentForm.FileImportExecute(oFileReqData)

            ' The status switch below reads oFileResTrack, so both request and result must be
            ' filled before it. oFileReqData is handed on only after its limit, key list and
            ' version key are set.
            oFileReqTrack.SetV3DataObject(oFileReqData)
            ' After this call oFileResTrack.Status holds the first-pass status that the switch
            ' below branches on.
            oFileResTrack.SetV3DataObject(oFileResData)

            ' One blank object per supported older version. Only its Key is read, to probe the
            ' first result. Its DeviceDataB02 is filled only in the branch that matches, and the
            ' others stay unused.
            Dim oDeviceOptionInformation As New DataObjectV23.CDevice
            Dim oV55DeviceOptionInformation As New DataObjectV55.CDevice
            ' The V719 holder is shared by every branch. Each branch stores its converted data
            ' here, then MakeTrackHash or an inline loop reads it, and the SUCCESS case also
            ' writes its converted DeviceData into it.
            Dim oV719DeviceOptionInformation As New DataObjectV719.CDevice
            Dim oV716DeviceOptionInformation As New DataObjectV716.CDevice
            Dim oV711DeviceOptionInformation As New DataObjectV711.CDevice
            Dim oV79DeviceOptionInformation As New DataObjectV79.CDevice
            Dim oV77DeviceOptionInformation As New DataObjectV77.CDevice
            Dim oV74DeviceOptionInformation As New DataObjectV74.CDevice
            Dim oV71DeviceOptionInformation As New DataObjectV71.CDevice
            Dim oV70DeviceOptionInformation As New DataObjectV70.CDevice
            Dim oV613DeviceOptionInformation As New DataObjectV613.CDevice
            Dim oV612DeviceOptionInformation As New DataObjectV612.CDevice
            Dim oV611DeviceOptionInformation As New DataObjectV611.CDevice
            Dim oV67DeviceOptionInformation As New DataObjectV67.CDevice
            Dim oV66sDeviceOptionInformation As New DataObjectV66s.CDevice
            Dim oV66DeviceOptionInformation As New DataObjectV66.CDevice
            Dim oV65DeviceOptionInformation As New DataObjectV65.CDevice
            Dim oV64DeviceOptionInformation As New DataObjectV64.CDevice
            Dim oV63DeviceOptionInformation As New DataObjectV63.CDevice
            Dim oV62DeviceOptionInformation As New DataObjectV62.CDevice
            Dim oV61DeviceOptionInformation As New DataObjectV61.CDevice
            Dim oV60DeviceOptionInformation As New DataObjectV60.CDevice
            Dim oV54DeviceOptionInformation As New DataObjectV54.CDevice
            Dim oV422DeviceOptionInformation As New DataObjectV422.CDevice
            Dim oV421DeviceOptionInformation As New DataObjectV421.CDevice
            Dim oCV42DeviceInfo As New DataObjectV42.CDevice
            Dim oV41DeviceOptionInformation As New DataObjectV41.CDevice
            Dim oV401DeviceOptionInformation As New DataObjectV401.CDevice
            Dim oV345DeviceOptionInformation As New DataObjectV345.CDevice
            Dim oV34DeviceOptionInformation As New DataObjectV34.CDevice
            Dim oV322DeviceOptionInformation As New DataObjectV322.CDevice
            ' The V40 holder is declared after V322 and is also probed after V322 in the chain.
            ' Declaration order has no effect, though; only the order of the ElseIf tests decides
            ' precedence.
            Dim oV40DeviceOptionInformation As New DataObjectV40.CDevice
            Dim oV32DeviceOptionInformation As New DataObjectV32.CDevice
            Dim oV31DeviceOptionInformation As New DataObjectV31.CDevice
            Dim oV30DeviceOptionInformation As New DataObjectV30.CDevice
            Dim oV53DeviceOptionInformation As New DataObjectV53.CDevice
            Dim oV521DeviceOptionInformation As New DataObjectV521.CDevice
            Dim oV52DeviceOptionInformation As New DataObjectV52.CDevice
            Dim oV51DeviceOptionInformation As New DataObjectV51.CDevice
            Dim oV50DeviceOptionInformation As New DataObjectV50.CDevice
            Dim oV515sDeviceOptionInformation As New DataObjectV515s.CDevice
            Dim oV512sDeviceOptionInformation As New DataObjectV512s.CDevice
            Dim oV511sDeviceOptionInformation As New DataObjectV511s.CDevice

            ' Only FAILED and SUCCESS from the first pass are handled here. A FAILED first pass is
            ' not final. The result is probed for device data saved under a known version key, and
            ' any match has its tracks rebuilt into oFileReqTrack for a second import. Every other
            ' status, such as cancel or a file error, goes straight to the message mapping below.
            Select Case oFileResTrack.Status
                ' The ElseIf chain below tests version keys in a fixed order and runs at most one
                ' branch. If a result held data under two keys, only the one tested earlier would
                ' be used.
                Case FileImportLibV40.Constant.Fixed.EStatus.FAILED

                    '内部情報に設定
                    If oFileResData.ContainsDevice(objDeviceInfo.Key) Then

                        ' The current-version probe uses the device's own Key rather than the
                        ' blank V719 holder's Key. CType raises InvalidCastException if the stored
                        ' object is not a DataObjectV719.CDevice. The SrcData entries below refer
                        ' to tracks inside the DeviceDataB02 returned by Copy.
                        oV719DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(objDeviceInfo.Key), DataObjectV719.CDevice).DeviceDataB02.Copy

                        ' Every track becomes one table, including blank ones and ones flagged
                        ' DELETE, unlike the KeyList loops above. Three tracks give three tables,
                        ' appended in collection order.
                        For Each oTrack As DataObjectV719.Device.UserAuth.CTrackInfo In oV719DeviceOptionInformation.DeviceDataB02.Authentication.TrackCollection
                            Dim objhash As New Hashtable
                            ' The Hashtable keys are boxed ETrackKey enum values, so any lookup
                            ' has to use the same enum members. A plain integer of the same value
                            ' is a different key to a Hashtable.
                            objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackName, oTrack.TrackSetting.TrackName)
                            objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackPassword, oTrack.TrackSetting.TrackPassword)
                            ' The TrackID key carries TrackInfo, not TrackSetting.TrackID. The
                            ' non-bin rebuild after the second pass reads the TrackID key back
                            ' into TrackInfo, so the value returns to the same property.
                            objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackID, oTrack.TrackSetting.TrackInfo)
                            objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.EditFlg, oTrack.EditFlag)
                            ' The track object itself is stored, not just its fields. After a
                            ' successful bin-file import it is this same object, with TrackID
                            ' blanked, that goes into the imported collection.
                            objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.SrcData, oTrack)
                            ' Each table is added as the object built above. One table per track,
                            ' no merging by name or password happens here.
                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(objhash)
                        Next

                        '新規にTrack情報を設定。

                        Select Case oV719DeviceOptionInformation.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType

                            ' The strings are matched exactly against the stored TrackType. Any
                            ' other value, Nothing included, reaches the empty Case Else and
                            ' leaves the request's TrackType unchanged.
                            Case "None"
                                oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.Un
                            Case "OnWithUserAuthentication"
                                oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.ON
                            Case "AccountPassword"
                                oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.ID
                            Case "Password"
                                oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.Pw
                            ' UserSelect maps to ETrackType.US only in this current-version
                            ' mapping. The inline V23 and V20 mappings further down stop at
                            ' Password.
                            Case "UserSelect"
                                oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.US
                            Case Else

                        End Select

                    ElseIf oFileResData.ContainsDevice(oV716DeviceOptionInformation.Key) Then

                        ' From here on each converted branch has the same four steps. It copies
                        ' that version's DeviceDataB02 into its holder, converts it into the V719
                        ' holder, builds tables with MakeTrackHash, then appends the tables and
                        ' overwrites TrackType.
                        oV716DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV716DeviceOptionInformation.Key), DataObjectV716.CDevice).DeviceDataB02.Copy

                        ' Converting to V719 first lets one helper, MakeTrackHash, build the track
                        ' tables and the track type for every older version. The tables are
                        ' appended to the request, and the request's TrackType is replaced.
                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V716toV719.CConvertDevice.DataDatatoV719(oV716DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        ' MakeTrackHash receives the whole V719 holder, and its result supplies
                        ' both the tables and the TrackType for the request.
                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        ' The tables built from the converted data are added one by one after
                        ' anything the request already holds.
                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            ' The Hashtable object returned by MakeTrackHash is added by
                            ' reference, so the request and data share it.
                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        ' Unlike the current-version branch, TrackType is assigned here
                        ' unconditionally, whatever value MakeTrackHash returned.
                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV711DeviceOptionInformation.Key) Then

                        ' The remaining probes run in this order: V711, V79, V77, V74, V71, V70,
                        ' V613, V612, V611, V67, V66s, V66, V65 to V60, V55 to V50, V515s, V512s,
                        ' V511s, V422, V421, V42, V41, V401, V345, V34, V322, V40, V32, V31, V30,
                        ' and then V23 and V20. The first key found wins.
                        oV711DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV711DeviceOptionInformation.Key), DataObjectV711.CDevice).DeviceDataB02.Copy

                        ' The converter receives the data, the option settings and the device's
                        ' IsMonoMachine flag. Its return value becomes the V719 holder's
                        ' DeviceDataB02, which MakeTrackHash reads next.
                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V711toV719.CConvertDevice.DataDatatoV719(oV711DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV79DeviceOptionInformation.Key) Then

                        ' To support another saved version, declare a holder above and insert a
                        ' branch with the same four steps where its key should take precedence in
                        ' this chain.
                        oV79DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV79DeviceOptionInformation.Key), DataObjectV79.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V79toV719.CConvertDevice.DataDatatoV719(oV79DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV77DeviceOptionInformation.Key) Then

                        ' V77 data reaches this branch only when none of the V719, V716, V711 or
                        ' V79 keys was found.
                        oV77DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV77DeviceOptionInformation.Key), DataObjectV77.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V77toV719.CConvertDevice.DataDatatoV719(oV77DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV74DeviceOptionInformation.Key) Then

                        ' The V74 converter takes the same three arguments as the other 7.x
                        ' converters.
                        oV74DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV74DeviceOptionInformation.Key), DataObjectV74.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V74toV719.CConvertDevice.DataDatatoV719(oV74DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV71DeviceOptionInformation.Key) Then

                        ' V71 is probed after V74 and before V70, following the chain order rather
                        ' than the order the holders were declared.
                        oV71DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV71DeviceOptionInformation.Key), DataObjectV71.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V71toV719.CConvertDevice.DataDatatoV719(oV71DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV70DeviceOptionInformation.Key) Then

                        ' V70 is the last of the 7.x probes. A result without any 7.x key falls on
                        ' to the 6.x keys below.
                        oV70DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV70DeviceOptionInformation.Key), DataObjectV70.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V70toV719.CConvertDevice.DataDatatoV719(oV70DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV613DeviceOptionInformation.Key) Then

                        ' The 6.x branches, V613 down to V60, differ from the 7.x ones only in
                        ' holder type and converter namespace.
                        oV613DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV613DeviceOptionInformation.Key), DataObjectV613.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V613toV719.CConvertDevice.DataDatatoV719(oV613DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV612DeviceOptionInformation.Key) Then

                        ' V612 is tested only after V613, so a result containing both keys is
                        ' handled by the V613 branch.
                        oV612DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV612DeviceOptionInformation.Key), DataObjectV612.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V612toV719.CConvertDevice.DataDatatoV719(oV612DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV611DeviceOptionInformation.Key) Then

                        oV611DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV611DeviceOptionInformation.Key), DataObjectV611.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V611toV719.CConvertDevice.DataDatatoV719(oV611DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV67DeviceOptionInformation.Key) Then

                        ' V67 is probed after the V61x keys and before the V66 pair.
                        oV67DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV67DeviceOptionInformation.Key), DataObjectV67.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V67toV719.CConvertDevice.DataDatatoV719(oV67DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV66sDeviceOptionInformation.Key) Then

                        ' V66s has its own holder and converter, separate from V66. It is probed
                        ' first, so data under the V66s key never reaches the V66 test.
                        oV66sDeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV66sDeviceOptionInformation.Key), DataObjectV66s.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V66stoV719.CConvertDevice.DataDatatoV719(oV66sDeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV66DeviceOptionInformation.Key) Then

                        ' Only reached when the V66s key is absent, even though the holder types
                        ' are distinct.
                        oV66DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV66DeviceOptionInformation.Key), DataObjectV66.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V66toV719.CConvertDevice.DataDatatoV719(oV66DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV65DeviceOptionInformation.Key) Then

                        oV65DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV65DeviceOptionInformation.Key), DataObjectV65.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V65toV719.CConvertDevice.DataDatatoV719(oV65DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV64DeviceOptionInformation.Key) Then

                        ' V65 down to V60 follow one after another with the same four steps.
                        oV64DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV64DeviceOptionInformation.Key), DataObjectV64.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V64toV719.CConvertDevice.DataDatatoV719(oV64DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV63DeviceOptionInformation.Key) Then

                        oV63DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV63DeviceOptionInformation.Key), DataObjectV63.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V63toV719.CConvertDevice.DataDatatoV719(oV63DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV62DeviceOptionInformation.Key) Then

                        oV62DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV62DeviceOptionInformation.Key), DataObjectV62.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V62toV719.CConvertDevice.DataDatatoV719(oV62DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV61DeviceOptionInformation.Key) Then

                        ' V61 is the next to last 6.x probe. Only V60 remains before the 5.x keys.
                        oV61DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV61DeviceOptionInformation.Key), DataObjectV61.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V61toV719.CConvertDevice.DataDatatoV719(oV61DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV60DeviceOptionInformation.Key) Then

                        oV60DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV60DeviceOptionInformation.Key), DataObjectV60.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V60toV719.CConvertDevice.DataDatatoV719(oV60DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV55DeviceOptionInformation.Key) Then

                        ' V55's holder is declared near the top of the list, but its probe sits
                        ' here, after V60.
                        oV55DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV55DeviceOptionInformation.Key), DataObjectV55.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V55toV719.CConvertDevice.DataDatatoV719(oV55DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV54DeviceOptionInformation.Key) Then

                        ' V54 and V53 follow V55 with no extra handling.
                        oV54DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV54DeviceOptionInformation.Key), DataObjectV54.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V54toV719.CConvertDevice.DataDatatoV719(oV54DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV53DeviceOptionInformation.Key) Then

                        ' V53 precedes V521, so V521 data is examined only if neither of the
                        ' earlier 5.x keys is present.
                        oV53DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV53DeviceOptionInformation.Key), DataObjectV53.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V53toV719.CConvertDevice.DataDatatoV719(oV53DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV521DeviceOptionInformation.Key) Then

                        oV521DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV521DeviceOptionInformation.Key), DataObjectV521.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V521toV719.CConvertDevice.DataDatatoV719(oV521DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV52DeviceOptionInformation.Key) Then

                        ' V52 is probed after V521, the reverse of what a plain numeric sort of
                        ' the holder names would give.
                        oV52DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV52DeviceOptionInformation.Key), DataObjectV52.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V52toV719.CConvertDevice.DataDatatoV719(oV52DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV51DeviceOptionInformation.Key) Then

                        oV51DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV51DeviceOptionInformation.Key), DataObjectV51.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V51toV719.CConvertDevice.DataDatatoV719(oV51DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV50DeviceOptionInformation.Key) Then

                        oV50DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV50DeviceOptionInformation.Key), DataObjectV50.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V50toV719.CConvertDevice.DataDatatoV719(oV50DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV515sDeviceOptionInformation.Key) Then

                        ' V515s, V512s and V511s are probed after V50, so V50 data is found first
                        ' if both kinds of key were present.
                        oV515sDeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV515sDeviceOptionInformation.Key), DataObjectV515s.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V515stoV719.CConvertDevice.DataDatatoV719(oV515sDeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV512sDeviceOptionInformation.Key) Then

                        ' Same four steps as the other s-suffixed versions.
                        oV512sDeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV512sDeviceOptionInformation.Key), DataObjectV512s.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V512stoV719.CConvertDevice.DataDatatoV719(oV512sDeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV511sDeviceOptionInformation.Key) Then

                        ' The last of the s-suffixed probes. The chain then moves to the 4.x keys.
                        oV511sDeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV511sDeviceOptionInformation.Key), DataObjectV511s.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V511stoV719.CConvertDevice.DataDatatoV719(oV511sDeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV422DeviceOptionInformation.Key) Then

                        ' The 4.x keys follow in the order V422, V421, V42, V41, V401. Then come
                        ' V345, V34 and V322, and V40 comes after V322.
                        oV422DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV422DeviceOptionInformation.Key), DataObjectV422.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V422toV719.CConvertDevice.DataDatatoV719(oV422DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oV421DeviceOptionInformation.Key) Then

                        oV421DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV421DeviceOptionInformation.Key), DataObjectV421.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V421toV719.CConvertDevice.DataDatatoV719(oV421DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    ElseIf oFileResData.ContainsDevice(oCV42DeviceInfo.Key) Then

                        ' The V42 holder alone is named oCV42DeviceInfo. It plays the same role as
                        ' the other holders.
                        oCV42DeviceInfo.DeviceDataB02 = CType(oFileResData.GetDevice(oCV42DeviceInfo.Key), DataObjectV42.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V42toV719.CConvertDevice.DataDatatoV719(oCV42DeviceInfo.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV41DeviceOptionInformation.Key) Then

                        oV41DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV41DeviceOptionInformation.Key), DataObjectV41.CDevice).DeviceDataB02.Copy

                        ' The V41 converter is called with only the data and oAppOption, without
                        ' IsMonoMachine. The V401, V34, V40, V32 and V31 converters are called the
                        ' same way. The UpdateCollection step after a successful import still runs
                        ' for monochrome devices whichever branch matched.
                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V41toV719.CConvertDevice.DataDatatoV719(oV41DeviceOptionInformation.DeviceDataB02, oAppOption)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV401DeviceOptionInformation.Key) Then

                        ' Two-argument conversion, as for V41.
                        oV401DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV401DeviceOptionInformation.Key), DataObjectV401.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V401toV719.CConvertDevice.DataDatatoV719(oV401DeviceOptionInformation.DeviceDataB02, oAppOption)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV345DeviceOptionInformation.Key) Then

                        ' V345 goes back to the three-argument conversion that passes
                        ' IsMonoMachine.
                        oV345DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV345DeviceOptionInformation.Key), DataObjectV345.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V345toV719.CConvertDevice.DataDatatoV719(oV345DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV34DeviceOptionInformation.Key) Then

                        ' V34 uses the two-argument conversion, unlike V345 just before it.
                        oV34DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV34DeviceOptionInformation.Key), DataObjectV34.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V34toV719.CConvertDevice.DataDatatoV719(oV34DeviceOptionInformation.DeviceDataB02, oAppOption)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV322DeviceOptionInformation.Key) Then

                        oV322DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV322DeviceOptionInformation.Key), DataObjectV322.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V322toV719.CConvertDevice.DataDatatoV719(oV322DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV40DeviceOptionInformation.Key) Then

                        ' V40 is probed only after V34 and V322, well after V401. A result with
                        ' V40 data therefore reaches this branch only when none of those keys is
                        ' present.
                        oV40DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV40DeviceOptionInformation.Key), DataObjectV40.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V40toV719.CConvertDevice.DataDatatoV719(oV40DeviceOptionInformation.DeviceDataB02, oAppOption)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType


                    ElseIf oFileResData.ContainsDevice(oV32DeviceOptionInformation.Key) Then

                        ' V32 and V31 both use the two-argument conversion.
                        oV32DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV32DeviceOptionInformation.Key), DataObjectV32.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V32toV719.CConvertDevice.DataDatatoV719(oV32DeviceOptionInformation.DeviceDataB02, oAppOption)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV31DeviceOptionInformation.Key) Then

                        oV31DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV31DeviceOptionInformation.Key), DataObjectV31.CDevice).DeviceDataB02.Copy

                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V31toV719.CConvertDevice.DataDatatoV719(oV31DeviceOptionInformation.DeviceDataB02, oAppOption)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType

                    ElseIf oFileResData.ContainsDevice(oV30DeviceOptionInformation.Key) Then

                        oV30DeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oV30DeviceOptionInformation.Key), DataObjectV30.CDevice).DeviceDataB02.Copy

                        ' V30 is the last typed probe before the inline V23 and V20 handling, and
                        ' it passes IsMonoMachine as most branches do.
                        oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V30toV719.CConvertDevice.DataDatatoV719(oV30DeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                        Dim data As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(oV719DeviceOptionInformation)

                        For Each trackCollectionInfoArr As Hashtable In data.TrackCollection

                            oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(trackCollectionInfoArr)

                        Next

                        oFileReqTrack.ImportData.DeviceData.TrackType = data.TrackType
                    Else

                        ' V23 and V20 data are probed last, and their tables are built inline the
                        ' same way as for the current version. If no key matches at all, no tables
                        ' are added here, but the second import below still runs whenever
                        ' VersionKey is set.
                        If oFileResData.ContainsDevice(oDeviceOptionInformation.Key) Then

                            ' The V23 holder is the first one declared, the one without a version
                            ' in its name. It is probed only after every other typed key.
                            oDeviceOptionInformation.DeviceDataB02 = CType(oFileResData.GetDevice(oDeviceOptionInformation.Key), DataObjectV23.CDevice).DeviceDataB02.Copy

                            ' Converted to V719 like the other branches. The tables are then built
                            ' inline rather than through MakeTrackHash, and TrackType comes from
                            ' the string mapping below instead of being copied.
                            oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V23toV719.CConvertDevice.DataDatatoV719(oDeviceOptionInformation.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)

                            ' Same five keys per track as the current-version and V20 loops, so
                            ' the tables from these three branches have the same shape.
                            For Each oTrack As DataObjectV719.Device.UserAuth.CTrackInfo In oV719DeviceOptionInformation.DeviceDataB02.Authentication.TrackCollection
                                Dim objhash As New Hashtable
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackName, oTrack.TrackSetting.TrackName)
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackPassword, oTrack.TrackSetting.TrackPassword)
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackID, oTrack.TrackSetting.TrackInfo)
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.EditFlg, oTrack.EditFlag)
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.SrcData, oTrack)
                                oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(objhash)
                            Next

                            ' Unlike the current-version branch, there is no UserSelect case here.
                            ' A UserSelect value falls to Case Else and leaves the request's
                            ' TrackType unchanged.
                            Select Case oV719DeviceOptionInformation.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType

                                ' Exact string matches as in the current-version mapping. An
                                ' unmatched value leaves the request's TrackType unchanged.
                                Case "None"
                                    oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.Un
                                Case "OnWithUserAuthentication"
                                    oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.ON
                                Case "AccountPassword"
                                    oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.ID
                                Case "Password"
                                    oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.Pw
                                Case Else

                            End Select


                        ElseIf oFileResData.ContainsDevice(oFileResData.DataObject.Key) Then

                            ' V20 data is looked up under the result's own DataObject key rather
                            ' than a blank object's key. Copy is applied to the converted data,
                            ' not to the source.
                            oV719DeviceOptionInformation.DeviceDataB02 = DataConvertV719.UnityToUnity.V20toV719.CConvertDevice.DataDatatoV719(CType(oFileResData.GetDevice(oFileResData.DataObject.Key), DataObject.CDevice).DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine).Copy

                            ' SrcData here points into the converted object returned by Copy, not
                            ' into the result's own device object.
                            For Each oDeviceInfo As DataObjectV719.Device.UserAuth.CTrackInfo In oV719DeviceOptionInformation.DeviceDataB02.Authentication.TrackCollection

                                Dim objhash As New Hashtable
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackName, oDeviceInfo.TrackSetting.TrackName)
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackPassword, oDeviceInfo.TrackSetting.TrackPassword)
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackID, oDeviceInfo.TrackSetting.TrackInfo)
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.EditFlg, oDeviceInfo.EditFlag)
                                objhash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.SrcData, oDeviceInfo)
                                oFileReqTrack.ImportData.DeviceData.TrackCollection.Add(objhash)

                            Next

                            ' As with the V23 mapping, there is no UserSelect case, so that value
                            ' leaves TrackType unchanged.
                            Select Case oV719DeviceOptionInformation.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType

                                Case "None"
                                    oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.Un
                                Case "OnWithUserAuthentication"
                                    oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.ON
                                Case "AccountPassword"
                                    oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.ID
                                Case "Password"
                                    oFileReqTrack.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.Pw
                                Case Else

                            End Select

                        End If

                    End If


                    ' VersionKey was copied from objDeviceInfo.Key before the first import and is
                    ' not changed afterwards in this method, so this tests the device's key.
                    ' OrElse keeps Equals from being called on Nothing. Example: a device whose
                    ' Key is "" gets ERROR_FILE_FORMAT even when a branch above added tables, and
                    ' no second import runs.
                    If oFileReqData.VersionKey Is Nothing OrElse oFileReqData.VersionKey.Equals("") Then

                        '同一機種名、バージョンがない場合下位互換データ
                        oFileResTrack.Status = FileImportLibV40.Constant.Fixed.EStatus.ERROR_FILE_FORMAT
                    Else
                        ' The second import replaces oFileResTrack as a whole. The status and
                        ' track collection examined below therefore come from this call, not from
                        ' the first pass.
                        oFileResTrack = oFileImportCtrl.Execute(oFileReqTrack)
                    End If

                ' On a first-pass SUCCESS no second import runs, so oFileResTrack still holds the
                ' mirrored first result that the final switch reads.
                Case FileImportLibV40.Constant.Fixed.EStatus.SUCCESS
                    ' The first result's DeviceData is converted with the V20 converter into the
                    ' V719 holder's DeviceData. The track rebuild below reads
                    ' oFileResTrack.DeviceData.TrackCollection, not this holder.
                    oV719DeviceOptionInformation.DeviceData = DataConvertV719.UnityToUnity.V20toV719.CConvertDevice.DataDatatoV719(oFileResData.DataObject.DeviceData, oAppOption, objDeviceInfo.IsMonoMachine).Copy

            End Select

            ' oDevice only holds the imported tracks. Nothing but its
            ' Authentication.TrackCollection is read.
            Dim oDevice As New DataObjectV719.CDevice
            ' Any status not listed here leaves strStatus as "", which is the same value the
            ' function returns on success.
            Select Case oFileResTrack.Status

                ' The status here comes from one of three places. It is the second pass's status
                ' when a first-pass FAILED led to Execute, ERROR_FILE_FORMAT when the device key
                ' was empty, and otherwise the first pass's own status.
                Case FileImportLibV40.Constant.Fixed.EStatus.SUCCESS

                    ' Each Hashtable is one imported track. Their order becomes the order of
                    ' oDevice's collection, which is the order AuthTrack receives.
                    For Each oTrack As Hashtable In oFileResTrack.DeviceData.TrackCollection
                        ' A fresh CTrackInfo is created for every table but is added only on the
                        ' non-bin path. The bin path adds the SrcData object instead.
                        Dim ocTrack As New DataObjectV719.Device.UserAuth.CTrackInfo

                        ' For files that are not bin files, each track is rebuilt from three
                        ' string values. Convert.ToString turns a missing entry (Nothing) into an
                        ' empty string rather than failing. Bin files reuse the SrcData object
                        ' whole.
                        If Not IsLoadedBinFile(oFileResTrack.FileClass) Then
                            ' Only the name, the password and TrackInfo are carried over on this
                            ' path. EditFlg and SrcData in the table are ignored, so the new track
                            ' keeps whatever EditFlag a new CTrackInfo starts with.
                            ocTrack.TrackSetting.TrackName = Convert.ToString(oTrack(FileImportLibV40.Constant.Fixed.ETrackKey.TrackName))
                            ocTrack.TrackSetting.TrackPassword = Convert.ToString(oTrack(FileImportLibV40.Constant.Fixed.ETrackKey.TrackPassword))
                            ocTrack.TrackSetting.TrackInfo = Convert.ToString(oTrack(FileImportLibV40.Constant.Fixed.ETrackKey.TrackID))
                            oDevice.DeviceData.Authentication.TrackCollection.Add(ocTrack)
                        Else
                            'コピー時にプレースホルダのIDは選択できないようにする
                            CType(oTrack(FileImportLibV40.Constant.Fixed.ETrackKey.SrcData), DataObjectV719.Device.UserAuth.CTrackInfo).TrackSetting.TrackID = ""
                            ' The TrackID was blanked on the SrcData object itself, and that same
                            ' object is added rather than a copy. Any other holder of the object
                            ' therefore also sees the empty TrackID.
                            oDevice.DeviceData.Authentication.TrackCollection.Add(CType(oTrack(FileImportLibV40.Constant.Fixed.ETrackKey.SrcData), DataObjectV719.Device.UserAuth.CTrackInfo))
                        End If

                    Next

                    ''2011/2追加
                    If Not IsLoadedBinFile(oFileResTrack.FileClass) Then
                        ' Template-based selection applies only to files that are not bin files.
                        ' Bin-file tracks keep their source objects as they are.
                        Call CTemplateAccess.SelectTrack(oDevice.DeviceData.Authentication.TrackCollection, objDeviceInfo, myParameterInfo)
                    End If

                    ' Runs after template selection, so SelectTrack sees the tracks before the
                    ' monochrome update changes them.
                    If objDeviceInfo.IsMonoMachine Then
                        ' On monochrome devices, the imported tracks are adjusted before AuthTrack
                        ' compares them with the device's own tracks.
                        DataConvertV719.UnityToUnity.AllToMonochrom.UserAuth.CTrack.UpdateCollection(oDevice.DeviceData.Authentication.TrackCollection, oAppOption)
                    End If


                    ' A return above zero is taken to mean tracks were imported. Zero or less
                    ' gives Message_FailedDataLoad even though the import status was SUCCESS.
                    ' ImportDataValidator runs on the device's own collection in both cases,
                    ' always after AuthTrack.
                    Dim iRet As Integer = CTrack.AuthTrack(oDevice.DeviceData.Authentication.TrackCollection, objDeviceInfo.DeviceData.Authentication.TrackCollection, False)
                    ' The validator is given only the device's data, namely AuthSetting, the
                    ' permanent Security setting and the device's own track collection. The
                    ' imported oDevice collection is not passed to it.
                    Call CTrack.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.AuthSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objDeviceInfo.DeviceData.Authentication.TrackCollection, objDeviceInfo.IsMonoMachine)

                    ' iRet is only compared against zero. Its exact positive value is not used
                    ' anywhere else.
                    If iRet > 0 Then
                        ' The empty string is this function's success value.
                        strStatus = "" '取込みを行ったのでエラーは無し。
                    Else
                        strStatus = "Message_FailedDataLoad"

                    End If

                ' Maps a cancel to its own key, separate from a failure. The device's tracks are
                ' left alone on this path and on every other non-SUCCESS path, because only the
                ' SUCCESS case calls AuthTrack and the validator.
                Case FileImportLibV40.Constant.Fixed.EStatus.CancelByUser
                    strStatus = "Message_CancelDataLoad"

                ' A FAILED status here always comes from the second import. A first-pass FAILED
                ' never reaches this switch unchanged, because it is replaced either by Execute's
                ' result or by ERROR_FILE_FORMAT.
                Case FileImportLibV40.Constant.Fixed.EStatus.FAILED
                    strStatus = "Message_FailedDataLoad"

                ' The file-error statuses other than ERROR_FILE_FORMAT are never set in this
                ' method. They come from whichever import produced oFileResTrack, and each maps to
                ' its own resource key.
                Case FileImportLibV40.Constant.Fixed.EStatus.ERROR_FILE_EMPTY
                    strStatus = "Message_FailedFileEmpty"

                ' This status is also set above when the device's key is empty, so the message
                ' does not always mean the file itself was malformed.
                Case FileImportLibV40.Constant.Fixed.EStatus.ERROR_FILE_FORMAT
                    strStatus = "Message_FailedFileFormat"  'はUMでの表現

                Case FileImportLibV40.Constant.Fixed.EStatus.ERROR_FILE_DATA_NOTHING
                    strStatus = "Message_FailedFileDataNothing"

                Case FileImportLibV40.Constant.Fixed.EStatus.ERROR_FILE_SELECT
                    strStatus = "Message_FailedFileSelect"

                Case FileImportLibV40.Constant.Fixed.EStatus.ERROR_FILE_USING
                    strStatus = "Message_FailedFileUsing"

                    'V1.5 ADD Start
                Case FileImportLibV40.Constant.Fixed.EStatus.ERROR_FILE_UNMATCH_PASSWORD
                    ' Like the other file errors, it only changes the returned key and leaves the
                    ' device untouched.
                    strStatus = "Message_FailedFileUnmatchPassword"

                Case FileImportLibV40.Constant.Fixed.EStatus.ERROR_FILE_UNSUPORTED_FORMAT
                    strStatus = "Message_FailedFileUnsuportedFormat"
            End Select

            ' The caller gets neither a track count nor the status enum, only this string. When
            ' the iRet test gives Message_FailedDataLoad, AuthTrack and ImportDataValidator have
            ' still already been called on the device's collection.
            Return strStatus

        End Function
#End Region

#End Region

    End Class

End Namespace
