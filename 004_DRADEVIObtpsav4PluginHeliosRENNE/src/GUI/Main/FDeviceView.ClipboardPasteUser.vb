' Reads user-authentication entries pasted from the clipboard and returns them as a V719
' CUserInfoCollection, converting from whichever older format the copied data carries.
' ClipBoardPasteUser first reloads the application options into the form's m_AppOption field. It
' then takes one CDragData from GetFromClipboard and tests its version keys in a fixed sequence,
' newest first, handing the first match to that version's converter under DataConvertV719. The
' converters read m_AppOption, and the newer ones also read m_DeviceInfo.IsMonoMachine, so both
' fields are state this method depends on, and m_AppOption is overwritten on every call. Data that
' matches no key goes through a V20 conversion of V2Data, and only that path or a swallowed
' failure reaches the AllToMonochrom update before the collection is returned.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.FinisherInfo
Imports System.Data
Imports CommonClass
Imports System.Drawing
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth

Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits System.Windows.Forms.Form
    Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction, DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction

#Region "Private Property"

#End Region


#Region "Implements"
    ''' <summary>
    ''' Returns the pasted user-authentication entries in the current V719 form. The result is never
    ''' Nothing. When the clipboard is empty, holds another kind of data, or reading or converting
    ''' it throws, an empty collection comes back.
    ''' </summary>
    Public Function ClipBoardPasteUser() As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
        ' Starts empty and is replaced only by an assignment that has already succeeded, so
        ' anything that throws inside the Try leaves this empty collection as the result.
        Dim userInfoCol As New CUserInfoCollection

        ' This runs before the Try, so a failure to load the options is not swallowed and reaches
        ' the caller.
        m_AppOption = DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.CreateInstance(GetAppOptionPath)

        ' One Try covers the clipboard read, every key test and every conversion, so a failure
        ' anywhere ends the search. A CType below throws an InvalidCastException when the object
        ' under a matched key is not the expected collection type, and that does not move on to
        ' the next version key but jumps straight to the empty Catch. Because m_AppOption is a
        ' form field, other code on the form sees the options just loaded even when the paste
        ' itself fails.
        Try
            ' The same data object serves every key test below, so the clipboard is read once per
            ' paste and all later decisions depend on what GetFromClipboard returned at this
            ' moment.
            Dim data As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData = GetFromClipboard()

            ' An empty clipboard is not treated as an error. The empty collection is returned.
            If data Is Nothing Then
                ' Returning from inside the Try also skips the monochrome step at the end, so the
                ' empty collection reaches the caller without passing through UpdateCollection.
                Return userInfoCol
            End If

            'クリップボードにコピーしたデータが異なる場合処理を抜ける
            If data.DataType <> DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData.ETransferDataType.User Then
                ' A transfer type other than User returns here before any version key is looked at,
                ' even if one would match.
                Return userInfoCol
            End If

            ' Each format is recognised by its VersionKey, and the first key found wins. If
            ' several formats are present, the one checked earliest is used. Data already in the
            ' current format needs no conversion and is only copied.
            If data.ContainsData(userInfoCol.VersionKey) Then
                ' Example: data copied from a V719 form carries userInfoCol.VersionKey, so GetData
                ' yields a V719 collection and CType only casts it. The caller receives the value
                ' Copy returns rather than the object stored in the data, and m_AppOption, though
                ' reloaded above, is not used on this path.
                userInfoCol = CType(data.GetData(userInfoCol.VersionKey), CUserInfoCollection).Copy
                ' This early return skips the monochrome step, so V719 data goes to the caller as
                ' Copy produced it even when IsMonoMachine is True.
                Return userInfoCol
            End If

            ' The instance is built only to read its VersionKey. The same pattern repeats for
            ' every older format: test the key, cast the stored object to that version's
            ' collection type, and convert it to V719 with the current options. Each branch
            ' returns from inside the Try, so the monochrome step at the end is not reached from
            ' here.
            Dim userInfoColV716 As New DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.CUserInfoCollection
            ' Example trace for data copied from a V74 form on a monochrome machine: the Nothing
            ' check and the User type check pass, and the V719, V716, V711, V79 and V77 keys are
            ' absent. The V74 key matches, so the V74 converter receives the collection,
            ' m_AppOption and True, and the branch returns without UpdateCollection ever being
            ' called.
            If data.ContainsData(userInfoColV716.VersionKey) Then
                ' From V716 down to V50, the converter receives IsMonoMachine as well as the
                ' options.
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V716toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV716.VersionKey),  _
                                         DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                ' Like every versioned branch, this return hands back the converted collection
                ' without the final AllToMonochrom pass, so for this group the device's monochrome
                ' flag reaches the data only through the converter argument.
                Return userInfoCol
            End If

            ' Every format tested before the match costs one throwaway instance, constructed only
            ' so its VersionKey can be read. For data in V23 form, one object of each type tested
            ' before V23 is created and discarded on the way down.
            Dim userInfoColV711 As New DRADEVIO.bt.psa.v4.DataObjectV711.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV711.VersionKey) Then
                ' The converter receives the object cast to the V711 type together with
                ' m_AppOption as loaded from GetAppOptionPath at the start of this call, so every
                ' conversion in one paste uses that same options object.
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V711toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV711.VersionKey),  _
                                         DRADEVIO.bt.psa.v4.DataObjectV711.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            ' Example of precedence: data carrying both the V79 and the V77 key is converted here
            ' by the V79 converter, and the V77 object is never read because this branch returns
            ' first.
            Dim userInfoColV79 As New DRADEVIO.bt.psa.v4.DataObjectV79.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV79.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V79toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV79.VersionKey),  _
                                         DRADEVIO.bt.psa.v4.DataObjectV79.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV77 As New DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV77.VersionKey) Then
                ' Copy is applied to the converter's result as well, so every branch hands the
                ' caller the value Copy returns, not the object the converter built.
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V77toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV77.VersionKey),  _
                                         DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV74 As New DRADEVIO.bt.psa.v4.DataObjectV74.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV74.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V74toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV74.VersionKey),  _
                                         DRADEVIO.bt.psa.v4.DataObjectV74.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV71 As New DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV71.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V71toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV71.VersionKey),  _
                                         DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            ' V70 is the last key whose name starts with V7. Data missing all of them continues to
            ' the V6-named keys below.
            Dim userInfoColV70 As New DRADEVIO.bt.psa.v4.DataObjectV70.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV70.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V70toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV70.VersionKey),  _
                                         DRADEVIO.bt.psa.v4.DataObjectV70.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            ' V613, V612 and V611 are tested before V67, so the order follows the sequence written
            ' here rather than a numeric reading of the names. Data carrying both a V611 and a V67
            ' key is converted as V611.
            Dim userInfoColV613 As New DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV613.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V613toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV613.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV612 As New DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV612.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V612toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV612.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV611 As New DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV611.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V611toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV611.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV67 As New DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV67.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V67toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV67.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            ' V66s is tested before V66, so data carrying both keys is converted by the V66stoV719
            ' converter and never by V66toV719.
            Dim userInfoColV66s As New DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV66s.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66stoV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV66s.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV66 As New DRADEVIO.bt.psa.v4.DataObjectV66.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV66.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV66.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV66.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            ' From here down to V60 the branches differ only in the data-object and converter
            ' namespaces they name. A new format in this group needs its own instance and key test
            ' at the position that gives it the intended precedence.
            Dim userInfoColV65 As New DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV65.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V65toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV65.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV64 As New DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV64.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V64toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV64.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV63 As New DRADEVIO.bt.psa.v4.DataObjectV63.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV63.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V63toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV63.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV63.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV62 As New DRADEVIO.bt.psa.v4.DataObjectV62.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV62.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V62toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV62.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV62.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV61 As New DRADEVIO.bt.psa.v4.DataObjectV61.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV61.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V61toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV61.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV61.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV60 As New DRADEVIO.bt.psa.v4.DataObjectV60.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV60.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V60toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV60.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV60.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            ' The V5-named keys whose converters take IsMonoMachine start here with V55 and run
            ' down to V50. The s-suffixed V5 keys are not among them and are tested only after
            ' V50.
            Dim userInfoColV55 As New DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV55.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V55toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV55.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV54 As New DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV54.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V54toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV54.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV53 As New DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV53.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V53toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV53.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            ' V521 is tested ahead of V52, so data carrying both keys is taken as V521.
            Dim userInfoColV521 As New DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV521.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V521toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV521.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV52 As New DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV52.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V52toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV52.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            Dim userInfoColV51 As New DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV51.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V51toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV51.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            ' V50 is the last key whose converter receives IsMonoMachine. Any match from here on
            ' is converted with m_AppOption alone.
            Dim userInfoColV50 As New DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV50.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V50toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV50.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CUserInfoCollection), m_AppOption, m_DeviceInfo.IsMonoMachine).Copy
                Return userInfoCol
            End If

            ' From V515s down to V23, the converters take only the options and no IsMonoMachine
            ' argument, and these branches also return before the monochrome step at the end.
            ' V515s is tested after V50, so the sequence does not follow version numbers strictly.
            Dim userInfoColV515s As New DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CUserInfoCollection
            ' Example: data carrying only the V515s key on a monochrome machine is converted here
            ' with m_AppOption alone and returned at once, so neither the converter nor
            ' UpdateCollection is given the monochrome flag for these entries.
            If data.ContainsData(userInfoColV515s.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V515stoV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV515s.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            Dim userInfoColV512s As New DRADEVIO.bt.psa.v4.DataObjectV512s.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV512s.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V512stoV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV512s.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV512s.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            ' V511s is the last s-suffixed key, and the non-suffixed V5 keys were all tested
            ' earlier, in the group above.
            Dim userInfoColV511s As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV511s.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V511stoV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV511s.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            ' V422 and V421 are tested before V42, so in this group as well a longer name is
            ' checked ahead of its shorter neighbour.
            Dim userInfoColV422 As New DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV422.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V422toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV422.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            Dim userInfoColV421 As New DRADEVIO.bt.psa.v4.DataObjectV421.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV421.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V421toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV421.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV421.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            ' The V4-named keys are split: V42 and V41 are tested here, while V401 and V40 come
            ' later, after V345 and V322 respectively.
            Dim userInfoColV42 As New DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV42.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V42toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV42.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            Dim userInfoColV41 As New DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV41.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V41toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV41.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            ' V345 is tested before V401, and V322 before V40. A new format must be inserted at
            ' the position that gives it the intended precedence, not by sorting on its number.
            Dim userInfoColV345 As New DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CUserInfoCollection
            ' Example: data carrying both the V345 and the V401 key is converted by the V345
            ' converter here, and the V401 object is never read.
            If data.ContainsData(userInfoColV345.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V345toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV345.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            Dim userInfoColV401 As New DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV401.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V401toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV401.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            Dim userInfoColV34 As New DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV34.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V34toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV34.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            ' Example: data carrying both the V322 and the V40 key is converted as V322, because
            ' the V40 test only runs when this one fails.
            Dim userInfoColV322 As New DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV322.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V322toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV322.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            Dim userInfoColV40 As New DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV40.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V40toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV40.VersionKey), _
                                         DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            ' V32 to V30 come from the v3 data-object namespace and V23 from v2. Their converters
            ' still live under DataConvertV719 like the others.
            Dim userInfoColV32 As New DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CUserInfoCollection
            ' The cast here targets the v3 CUserInfoCollection, so the object stored under the V32
            ' key has to be that v3 type. Any other type makes CType throw, and the whole paste
            ' then ends with the empty collection instead of trying V31 or older keys.
            If data.ContainsData(userInfoColV32.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V32toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV32.VersionKey), _
                                         DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            Dim userInfoColV31 As New DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV31.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V31toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV31.VersionKey), _
                                         DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            Dim userInfoColV30 As New DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV30.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V30toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV30.VersionKey), _
                                         DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            ' V23 is the last version key checked. Its type comes from the v2.DataObjectV23
            ' namespace, which is a different type from the v2.DataObject collection that the
            ' fallback below casts V2Data to.
            Dim userInfoColV23 As New DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CUserInfoCollection
            If data.ContainsData(userInfoColV23.VersionKey) Then
                userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V23toV719.UserAuth.CUser.CreateCollection(CType(data.GetData(userInfoColV23.VersionKey), _
                                         DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
                Return userInfoCol
            End If

            ' This is the fallback when no version key matched: V2Data is taken to be the oldest
            ' collection type. If it is not, the cast throws, the Catch below swallows it, and the
            ' empty collection carries on to the monochrome step. Unlike the branches above, this
            ' one does not return, so its result also passes through the monochrome step.
            userInfoCol = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CUser.CreateCollection(CType(data.V2Data, DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CUserInfoCollection), m_AppOption).Copy
        Catch

        End Try

        ' Reached only after the V20 fallback or after an exception was swallowed above. Every
        ' other path has already returned.
        If m_DeviceInfo.IsMonoMachine Then
            ' The flag read just above sits outside both Try blocks, so an exception from reading
            ' it reaches the caller. Example: when the V20 fallback produced entries and
            ' IsMonoMachine is True, those entries and m_AppOption go to UpdateCollection. With
            ' IsMonoMachine False, the collection is returned as the fallback or the empty start
            ' left it.
            Try
                ' The result is not reassigned, so any adjustment has to be made on the collection
                ' passed in. A failure here is swallowed, and the collection is returned in
                ' whatever state the call left it.
                DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.AllToMonochrom.UserAuth.CUser.UpdateCollection(userInfoCol, m_AppOption)
            Catch
            End Try
        End If

        ' Any exception swallowed in the first Try leaves the collection created at the start,
        ' because each assignment there is followed only by a Return or by the end of the Try. The
        ' caller therefore gets either a fully converted collection or the empty one, never a
        ' half-assigned result from the search, though UpdateCollection may still have changed it.
        Return userInfoCol

    End Function


#End Region

End Class
End Namespace
