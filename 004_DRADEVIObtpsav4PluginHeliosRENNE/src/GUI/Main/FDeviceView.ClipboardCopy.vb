' Packages the track or user collection selected in the device view for the plugin clipboard. The
' package holds the collection in the plugin's own format plus one converted form per older data
' format. Track and user copies follow the same path: reload the app options, set the transfer
' kind, store a native copy, add the version conversions, and add a copy with function limits
' converted. AddToClipboard then stamps the view's device management info onto the package and
' hands it to the plugin object. IsClipBoardDataMyDevice matches clipboard data back to this view
' by MAC address. The fields m_AppOption, m_DeviceInfo and m_DeviceManagementInfo are shared by
' all of these members.
Option Explicit On
Imports DRADEVIO.bt.psda
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth

Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits Form
    Implements pluginAction.PluginImpl.pluginAction, Core.PluginAppInterface.pluginInterface.IAction

#Region "Member"

#End Region
#Region "Copy"
    ''' <summary>
    ''' Clipboard copy track
    ''' </summary>
    ''' <param name="objTrackCopyCollection">Track collection</param>
    ''' <remarks></remarks>
    Public Sub ClipBoardCopyTrack(objTrackCopyCollection As CTrackInfoCollection) Implements pluginAction.PluginImpl.pluginAction.ClipBoardCopyTrack
        ' A new package is built on every call, so earlier clipboard contents never carry over
        ' into the data added here.
        Dim objDragData As CDragData = New CDragData()

        ' The options are re-read from the GetAppOptionPath location on each copy, so the
        ' converters below see current settings rather than values cached when the form opened.
        ' Because m_AppOption is a field, the reload also replaces the options seen by every other
        ' member of this form.
        m_AppOption = CAppOption.CreateInstance(GetAppOptionPath())

        ' DeviceType and DataType are what a paste target reads to learn what kind of collection
        ' the package carries; the user path sets DataType to User instead.
        objDragData.DeviceType = CDragData.ETransferDeviceType.MFP
        ' The data type is set before any data is added, so the package is fully labelled before
        ' the first conversion runs.
        objDragData.DataType = CDragData.ETransferDataType.Track
        ' The native form goes in PluginNativeData, not through AddData. The V2.0 conversion is
        ' stored twice: once as V2Data just below, and again as the final version-specific AddData
        ' entry.
        objDragData.PluginNativeData = objTrackCopyCollection.Copy()
        ''V20
        objDragData.V2Data = V4.DataConvertV719.UnityToUnity.V719toV20.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy())

        ' Every converter is handed the result of its own Copy() call rather than the caller's
        ' collection, so no converter works on the same object as another. Converters from V7.16
        ' down to V5.0 also take the app options and the device's mono flag. Those from V5.1.5s
        ' downward take only the collection, so options and the mono flag play no part in those
        ' formats.
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV716.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ' Entries are added newest format first, but the list is not strictly in version order:
        ' V4.0 follows V3.2.2 further down. Do not assume the list is sorted when inserting a new
        ' format.
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV711.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ' Each line has the same shape. Adding a format means one more converter call with the
        ' matching argument list for its version range.
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV79.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV77.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV74.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV71.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ' V7.0 is the last of the 7.x conversions; the 6.x family follows, marked by the version
        ' comments above each line.
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV70.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))

        ''V6.1.3
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV613.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ''V6.1.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV612.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        '' V6.1 objCard
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV611.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ''V6.0.7.sp
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV67.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ''V6.0.6.sp
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV66s.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ''V6.0.6 objCard
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV66.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ''V6.0.5
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV65.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ''V6.0.4 objCard ジョブアカウントID
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV64.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ''V6.0.3
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV63.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ''V6.0.2.sp objCard
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV62.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        ''V6.0.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV61.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        '' V6.0
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV60.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        '5.5
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV55.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        '5.4
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV54.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        '5.3
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV53.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        'V5.2.1r1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV521.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        'V5.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV52.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        'V5.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV51.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        'V5.0
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV50.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy(), m_AppOption, m_DeviceInfo.IsMonoMachine))
        'V5.1.5s
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV515s.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V5.1.2s
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV512s.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V5.1.1s
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV511s.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V4.2.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV422.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V4.2.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV421.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V4.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV42.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V4.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV41.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V4.0.1s
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV401.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V3.4.5/V3.4.5.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV345.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V3.4
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV34.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V3.2.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV322.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V4.0
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV40.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V3.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV32.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V3.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV31.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V3.0
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV30.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        ''V2.3
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV23.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy()))
        'V20
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV20.UserAuth.CTrack.CreateCollection(objTrackCopyCollection.Copy))

        'Convert Function Limit from Track to Device
        Dim objTemp As CTrackInfoCollection = objTrackCopyCollection.Copy()
        ' The return value is ignored and objTemp itself is added next, so the function-limit
        ' conversion acts on this copy in place. Working on a separate copy keeps PluginNativeData
        ' and the version conversions unchanged.
        ConvertTrackFunctionLimit(objTemp)
        ' The function-limit-converted collection is added after every version-specific entry, so
        ' it is the last item added to the package.
        objDragData.AddData(objTemp)

        ' The package is not complete until AddToClipboard stamps the device management info.
        ' Calling the plugin's AddToClipboard directly would skip that step.
        AddToClipboard(objDragData)
    End Sub

    ''' <summary>
    ''' Clipboard copy user
    ''' </summary>
    ''' <param name="objUserCopyCollection">User collection</param>
    ''' <remarks></remarks>
    Public Sub ClipBoardCopyUser(objUserCopyCollection As CUserInfoCollection) Implements pluginAction.PluginImpl.pluginAction.ClipBoardCopyUser
        ' This mirrors ClipBoardCopyTrack, with user converters in place of track converters.
        Dim objDragData As CDragData = New CDragData()

        ' The same per-copy options reload as in the track path; later converters read
        ' m_AppOption, so this must run before them.
        m_AppOption = CAppOption.CreateInstance(GetAppOptionPath())

        ' Same device type as track copies. Only DataType tells a paste target that this package
        ' holds users.
        objDragData.DeviceType = CDragData.ETransferDeviceType.MFP
        ' The device info is set here, but AddToClipboard assigns a fresh Copy() of the same field
        ' before handing off, so the value a paste target sees comes from that later assignment.
        objDragData.DeviceManagementInfo = m_DeviceManagementInfo.Copy()
        ' User is the data type a paste target checks to treat this package as a user collection
        ' rather than tracks.
        objDragData.DataType = CDragData.ETransferDataType.User
        ' The native user collection is stored as a separate Copy(), independent of the converted
        ' entries below.
        objDragData.PluginNativeData = objUserCopyCollection.Copy()
        ' Unlike tracks, every user converter takes m_AppOption, including the oldest formats, and
        ' none takes the device's mono flag. Here V2Data is assigned partway through the sequence,
        ' just before the V2.3 entry, and V2.0 is again added as the final version entry.
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV716.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ' Converted entries follow the same newest-first order as the track path, including the
        ' V4.0-after-V3.2.2 placement and a repeated V5.2.1r1 call.
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV711.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV79.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV77.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV74.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV71.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ' The V7.0 user conversion closes the 7.x group; the 6.x and older formats follow.
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV70.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.1.3
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV613.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.1.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV612.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        '' V6.1 objCard
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV611.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.0.7.sp
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV67.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.0.6.sp
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV66s.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.0.6 objCard
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV66.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.0.5
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV65.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.0.4 objCard ジョブアカウントID
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV64.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.0.3
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV63.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.0.2.sp objCard
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV62.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        ''V6.0.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV61.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        '' V6.0
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV60.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        '5.5
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV55.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        '5.4
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV54.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        '5.3
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV53.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V5.2.1r1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV521.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V5.2.1r1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV521.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V5.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV52.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V5.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV51.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V5.0
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV50.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V5.1.5s
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV515s.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V5.1.2s
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV512s.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V5.1.1s
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV511s.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V4.2.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV422.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V4.2.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV421.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V4.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV42.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V4.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV41.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V4.0.1s
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV401.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V3.4.5/V3.4.5.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV345.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V3.4
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV34.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V3.2.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV322.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V4.0
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV40.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V3.2
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV32.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V3.1
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV31.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V3.0
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV30.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V20
        objDragData.V2Data = V4.DataConvertV719.UnityToUnity.V719toV20.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption)
        ''V2.3
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV23.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))
        'V20
        objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV20.UserAuth.CUser.CreateCollection(objUserCopyCollection.Copy(), m_AppOption))

        'Convert Function Limit from User to Device
        Dim objTemp As CUserInfoCollection = objUserCopyCollection.Copy()
        ' As with tracks, the return value is unused, so the conversion acts on objTemp in place
        ' and leaves PluginNativeData untouched.
        ConvertUserFunctionLimit(objTemp)
        ' The function-limit-converted user collection is added after every version-specific
        ' entry, the same position it takes in the track path.
        objDragData.AddData(objTemp)

        ' Hand-off goes through the shared helper, so the device management info is overwritten
        ' with a fresh copy before the plugin receives the package.
        AddToClipboard(objDragData)
    End Sub

    ''' <summary>
    ''' Add data to Clipboard
    ''' </summary>
    ''' <param name="objDragData"></param>
    ''' <remarks></remarks>
    Private Sub AddToClipboard(objDragData As CDragData)
        ' Defect#4569 - Update Begin
        objDragData.DeviceManagementInfo = m_DeviceManagementInfo.Copy()
        ' Defect#4569 - Update End
        m_HeliosRENNEVOPh21MRPlugin.AddToClipboard(objDragData)
    End Sub

    ''' <summary>
    ''' Check IsClipBoardDataMyDevice
    ''' </summary>
    ''' <param name="objDeviceManagementInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsClipBoardDataMyDevice(objDeviceManagementInfo As CDeviceManagementInfo) As Boolean Implements pluginAction.PluginImpl.pluginAction.IsClipBoardDataMyDevice
        ' Only MacAddress is compared; every other field of the two device management infos is
        ' ignored. Passing Nothing for the argument throws a NullReferenceException when its
        ' MacAddress is read.
        If Me.m_DeviceManagementInfo.MacAddress = objDeviceManagementInfo.MacAddress Then
            ' True means the package was stamped with this view's MAC address, which
            ' AddToClipboard does for every copy made here.
            Return True
        Else
            ' Any other MAC address, including data stamped by another device view, yields False.
            Return False
        End If
    End Function

#End Region
End Class
End Namespace
