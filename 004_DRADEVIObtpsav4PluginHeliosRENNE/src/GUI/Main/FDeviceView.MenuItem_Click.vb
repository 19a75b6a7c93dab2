' Pastes account-tracking settings from the clipboard into the device view and converts data in
' any recognised older format into the V7.19 collection that ClipBoardPasteTrack returns. The
' method reloads the application options, reads the clipboard through GetFromClipboard, and tests
' the data for one version key after another. The first matching key sends the data to the
' UnityToUnity converter for that version. Most converters receive the device's IsMonoMachine flag
' and return at once. Only the untagged V2.0 fallback, or a swallowed failure, reaches
' AllToMonochrom, which uses the freshly loaded options. m_DeviceInfo must be set before the call,
' because it is read both inside the guarded block and after it.
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports DRADEVIO.bt.psa.v4.Plugin.InterfaceDefine.Device.AuthInfo
Imports DRADEVIO.bt.psa.v4.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Device.AuthInfo
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Device
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.MenuController
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer
Imports DRADEVIO.bt.psa.v2.DataObject
Imports DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth
Imports DRADEVIO.bt.psa.v2.Common
Imports DRADEVIO.bt.psa.v1.Common.FileSystemMng
Imports DRADEVIO.bt.psda.pluginAction

Namespace GUI.Main


    Partial Public Class FDeviceView
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Reads account-tracking settings from the clipboard and returns them as a V7.19
        ''' collection. Failures while reading or converting the clipboard data are swallowed rather
        ''' than raised to the caller.
        ''' </summary>
        Public Function ClipBoardPasteTrack() As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection

            ' Returned unchanged when the clipboard holds nothing usable or a conversion fails, so
            ' callers get an empty collection rather than Nothing in those cases.
            Dim pasteInfo As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection()

            ' The option file is reloaded on every paste, replacing any earlier instance. It is
            ' consumed only by the monochrome update near the end.
            m_AppOption = CAppOption.CreateInstance(GetAppOptionPath())

            ' CAppOption.CreateInstance runs above this block, so a failure there reaches the
            ' caller instead of being swallowed. Inside the block, every assignment to pasteInfo
            ' is followed directly by a Return. Because of this, when an exception drops to the
            ' empty Catch, pasteInfo is always still the empty collection created at the top.
            Try
                ' A failure inside GetFromClipboard is caught by the same handler. The result is
                ' the empty collection, as with a Nothing result, but this path does not skip the
                ' monochrome step the way the Nothing check does.
                Dim dragData As CDragData = GetFromClipboard()
                ' Null clipboard data is not an error. It returns the empty collection directly
                ' and skips the monochrome step.
                If dragData Is Nothing Then Return pasteInfo
                ' Clipboard data of any type other than Track is ignored the same way.
                If dragData.DataType <> CDragData.ETransferDataType.Track Then Return pasteInfo

                ' Version keys are tried in a fixed sequence, and the first key found wins. If the
                ' clipboard carries several formats, only the first match in this sequence is
                ' read. The sequence is not strictly numeric: V515s, V512s and V511s follow V50,
                ' V345 precedes V401, and V322 precedes V40. Moving a block changes which format
                ' is chosen when more than one is present.
                If dragData.ContainsData(pasteInfo.VersionKey) Then
                    ' The data is already in the current format, so no conversion runs.
                    ' IsMonoMachine is not consulted on this path.
                    pasteInfo = DirectCast(dragData.GetData(pasteInfo.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection).Copy
                    ' Data tagged with the current key stops here after the first of 43
                    ' ContainsData checks, and no older key instance is built. A V2.3 paste, by
                    ' contrast, constructs 42 key instances before it matches.
                    Return pasteInfo
                End If

                ' This instance exists only to read its VersionKey. Every older version below
                ' follows the same pattern.
                Dim keyV716 As New DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.CTrackInfoCollection()
                ' ContainsData and GetData use the same key, so once this check passes the branch
                ' ends in either a Return or an exception. A failed cast or conversion here jumps
                ' to the Catch, and the older keys below are never tried.
                If dragData.ContainsData(keyV716.VersionKey) Then
                    ' IsMonoMachine is handed to the converter because this branch returns before
                    ' the monochrome update at the end.
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V716toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV716.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    ' On a monochrome device, this V7.16 data is adjusted only by whatever the
                    ' converter does with the True flag. It is not adjusted by AllToMonochrom with
                    ' m_AppOption.
                    Return pasteInfo
                End If

                ' V7.11 is tested only when the V7.16 key was absent. For example, data that
                ' carries both the V7.16 and V7.11 keys is read through the V7.16 converter, and
                ' this block is never reached.
                Dim keyV711 As New DRADEVIO.bt.psa.v4.DataObjectV711.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV711.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V711toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV711.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV711.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' Each key instance is built just before its own check, so the work grows with the
                ' age of the data. Counting the current-format check, the V7.9 test is the fourth
                ' ContainsData call.
                Dim keyV79 As New DRADEVIO.bt.psa.v4.DataObjectV79.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV79.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V79toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV79.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV79.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' Each block calls a converter named for its source version, here V77toV719, and
                ' passes it the object cast to that same version's collection type.
                Dim keyV77 As New DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV77.VersionKey) Then
                    ' The DirectCast target must be the type stored under the key just tested. If
                    ' the stored object is of another type, InvalidCastException reaches the Catch
                    ' and the paste yields the empty collection.
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V77toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV77.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' V7.4 sits between V7.7 and V7.1. A new version's block must go at the point
                ' where its key should win over every later key, because a match returns at once.
                Dim keyV74 As New DRADEVIO.bt.psa.v4.DataObjectV74.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV74.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V74toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV74.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV74.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' The key instance is a fresh, empty collection used only for its VersionKey.
                ' Nothing else reads it after the check.
                Dim keyV71 As New DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV71.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V71toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV71.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' V7.0 is the last 7.x key. Together with V7.19 and V7.16 through V7.1, it
                ' completes eight 7.x checks before any 6.x key is tried.
                Dim keyV70 As New DRADEVIO.bt.psa.v4.DataObjectV70.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV70.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V70toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV70.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV70.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' The 6.x keys start here. Within this group the higher minor number is tested
                ' first: V6.13, V6.12 and V6.11 come before V6.7, and V6.7 comes before the V6.6
                ' pair.
                Dim keyV613 As New DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV613.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V613toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV613.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV612 As New DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV612.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V612toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV612.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV611 As New DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV611.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V611toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV611.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV67 As New DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV67.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V67toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV67.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' The V6.6s key is tested before plain V6.6, so data that carries both is
                ' converted through V66stoV719.
                Dim keyV66s As New DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV66s.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66stoV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV66s.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' This block is reached only when neither the V6.6s key nor any newer key is
                ' present.
                Dim keyV66 As New DRADEVIO.bt.psa.v4.DataObjectV66.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV66.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV66.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV66.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV65 As New DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV65.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V65toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV65.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV64 As New DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV64.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V64toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV64.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV63 As New DRADEVIO.bt.psa.v4.DataObjectV63.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV63.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V63toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV63.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV63.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV62 As New DRADEVIO.bt.psa.v4.DataObjectV62.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV62.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V62toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV62.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV62.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV61 As New DRADEVIO.bt.psa.v4.DataObjectV61.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV61.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V61toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV61.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV61.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' V6.0 closes the twelve 6.x checks. A 5.x paste reaches the next block only after
                ' all twelve have failed.
                Dim keyV60 As New DRADEVIO.bt.psa.v4.DataObjectV60.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV60.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V60toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV60.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV60.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' The 5.x group runs V5.5, V5.4, V5.3, V5.21, V5.2, V5.1 and V5.0, then ends with
                ' the three s-suffixed keys.
                Dim keyV55 As New DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV55.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V55toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV55.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV54 As New DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV54.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V54toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV54.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV53 As New DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV53.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V53toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV53.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' V5.21 is tested before V5.2, so a collection tagged with both is read as V5.21.
                Dim keyV521 As New DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV521.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V521toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV521.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV52 As New DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV52.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V52toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV52.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV51 As New DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV51.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V51toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV51.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' Because V5.0 comes first, data that holds the V5.0 key together with any
                ' s-suffixed 5.x key is converted from V5.0, and the s-suffixed converter is never
                ' used for it.
                Dim keyV50 As New DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV50.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V50toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV50.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' The s-suffixed keys are tested in the order V5.15s, V5.12s, V5.11s. Each of
                ' their converters still receives IsMonoMachine.
                Dim keyV515s As New DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV515s.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V515stoV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV515s.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV512s As New DRADEVIO.bt.psa.v4.DataObjectV512s.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV512s.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V512stoV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV512s.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV512s.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV511s As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV511s.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V511stoV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV511s.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' The 4.x keys begin here with V4.22, V4.21, V4.2 and V4.1. V3.45 is placed before
                ' V4.01, and V3.4 and V3.22 are placed before V4.0.
                Dim keyV422 As New DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV422.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V422toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV422.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV421 As New DRADEVIO.bt.psa.v4.DataObjectV421.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV421.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V421toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV421.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV421.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV42 As New DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV42.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V42toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV42.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                Dim keyV41 As New DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV41.VersionKey) Then
                    ' This converter takes no IsMonoMachine argument. The same holds for V401, V34
                    ' and V40, and for the V3.x and V2.3 converters below.
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V41toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV41.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth.CTrackInfoCollection)).Copy
                    ' On a monochrome device, a V4.1 paste therefore returns with no device flag
                    ' passed to its converter, and this method does not apply AllToMonochrom to
                    ' it.
                    Return pasteInfo
                End If

                ' V3.45 is tested in the middle of the 4.x keys. Unlike V4.1, V4.01 and V3.4
                ' around it, its converter receives IsMonoMachine.
                Dim keyV345 As New DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV345.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V345toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV345.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' This block is reached only when every 7.x, 6.x and 5.x key, V4.22 through V4.1,
                ' and V3.45 are all absent.
                Dim keyV401 As New DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV401.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V401toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV401.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth.CTrackInfoCollection)).Copy
                    Return pasteInfo
                End If

                Dim keyV34 As New DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV34.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V34toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV34.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CTrackInfoCollection)).Copy
                    Return pasteInfo
                End If

                ' V3.22 is tested before V4.0 and is the last block that passes IsMonoMachine.
                ' Every conversion after it is called with the collection alone.
                Dim keyV322 As New DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV322.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V322toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV322.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth.CTrackInfoCollection), m_DeviceInfo.IsMonoMachine).Copy()
                    Return pasteInfo
                End If

                ' V4.0 is the last key taken from the v4 data-object namespace. The remaining
                ' keyed checks use the v3 and v2 namespaces.
                Dim keyV40 As New DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV40.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V40toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV40.VersionKey), DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth.CTrackInfoCollection)).Copy
                    Return pasteInfo
                End If

                '基準データ配置用のためAllV3.20の設定は無し

                Dim keyV32 As New DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CTrackInfoCollection()
                ' The V3.x key types come from the v3 namespace and V2.3 from v2. Their converters
                ' still produce V7.19 collections.
                If dragData.ContainsData(keyV32.VersionKey) Then
                    ' The cast here names the v3 V3.2 type. A stored object of any other type
                    ' throws, and the paste ends with the empty collection.
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V32toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV32.VersionKey), DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CTrackInfoCollection)).Copy
                    Return pasteInfo
                End If

                Dim keyV31 As New DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV31.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V31toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV31.VersionKey), DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CTrackInfoCollection)).Copy
                    Return pasteInfo
                End If

                Dim keyV30 As New DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV30.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V30toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV30.VersionKey), DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection)).Copy
                    Return pasteInfo
                End If

                ' V2.3 is the 43rd and last keyed check. If it fails, no further test is made
                ' before the untagged conversion below.
                Dim keyV23 As New DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection()
                If dragData.ContainsData(keyV23.VersionKey) Then
                    pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V23toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.GetData(keyV23.VersionKey), DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection)).Copy
                    Return pasteInfo
                End If

                ' No key is checked here. Anything that matched none of the keys above is treated
                ' as V2.0 data read from V2Data. If V2Data holds another type, DirectCast throws
                ' InvalidCastException. The empty Catch below absorbs it, and pasteInfo stays the
                ' empty collection.
                pasteInfo = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CTrack.CreateCollection(DirectCast(dragData.V2Data, DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfoCollection)).Copy
            Catch

            End Try


            ' Only the V2.0 fallback and a caught failure reach this step. Every versioned branch
            ' above returns from inside the Try first, so its result never passes through the
            ' monochrome update here. When a failure was caught, pasteInfo is still the empty
            ' collection, so a monochrome device updates an empty collection.
            If m_DeviceInfo.IsMonoMachine Then
                ' This handler is separate from the outer one, which has already closed. Without
                ' it, an exception from UpdateCollection would reach the caller.
                Try
                    ' The call is made for its effect on pasteInfo, and any return value is not
                    ' used. A failure here is ignored, and the collection is returned as it stood
                    ' before the call.
                    DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.AllToMonochrom.UserAuth.CTrack.UpdateCollection(pasteInfo, m_AppOption)
                Catch
                End Try
            End If

            ' The returned value depends on the path that reached this line. It is either the
            ' converted V2.0 data or the empty collection left after a caught failure. On a
            ' monochrome device, either one has first been passed to UpdateCollection.
            Return pasteInfo
        End Function

    End Class


End Namespace
