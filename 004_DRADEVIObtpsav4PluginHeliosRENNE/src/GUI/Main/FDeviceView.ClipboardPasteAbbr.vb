' Recovers an abbreviation collection from a clipboard transfer object and converts it to the V719
' data-object form. Each Imports alias names one data-object version, so the single method can
' build a probe of each version and ask the transfer object whether it holds data under that
' version's key. On a match, the method passes the stored collection through the matching
' DataConvertV719 converter. The checks run in a fixed sequence and the first hit returns. If no
' key matches, the V2 payload is converted as a last resort. Errors give an empty collection in
' release builds and propagate in debug builds.
Imports V2   = DRADEVIO.bt.psa.v2
Imports V719 = DRADEVIO.bt.psa.v4.DataObjectV719
Imports V716 = DRADEVIO.bt.psa.v4.DataObjectV716
Imports V711 = DRADEVIO.bt.psa.v4.DataObjectV711
Imports V79 = DRADEVIO.bt.psa.v4.DataObjectV79
Imports V77 = DRADEVIO.bt.psa.v4.DataObjectV77
Imports V74 = DRADEVIO.bt.psa.v4.DataObjectV74
Imports V71 = DRADEVIO.bt.psa.v4.DataObjectV71
Imports V70 = DRADEVIO.bt.psa.v4.DataObjectV70
Imports V613 = DRADEVIO.bt.psa.v4.DataObjectV613
Imports V612 = DRADEVIO.bt.psa.v4.DataObjectV612
Imports V611 = DRADEVIO.bt.psa.v4.DataObjectV611
Imports V67  = DRADEVIO.bt.psa.v4.DataObjectV67
Imports V66s = DRADEVIO.bt.psa.v4.DataObjectV66s
Imports V66  = DRADEVIO.bt.psa.v4.DataObjectV66
Imports V65  = DRADEVIO.bt.psa.v4.DataObjectV65
Imports V64  = DRADEVIO.bt.psa.v4.DataObjectV64
Imports V63  = DRADEVIO.bt.psa.v4.DataObjectV63
Imports V62  = DRADEVIO.bt.psa.v4.DataObjectV62
Imports V61  = DRADEVIO.bt.psa.v4.DataObjectV61
Imports V60  = DRADEVIO.bt.psa.v4.DataObjectV60
Imports V55  = DRADEVIO.bt.psa.v4.DataObjectV55
Imports V54  = DRADEVIO.bt.psa.v4.DataObjectV54
Imports V53  = DRADEVIO.bt.psa.v4.DataObjectV53
Imports V521 = DRADEVIO.bt.psa.v4.DataObjectV521
Imports V52  = DRADEVIO.bt.psa.v4.DataObjectV52
Imports V51  = DRADEVIO.bt.psa.v4.DataObjectV51
Imports V50  = DRADEVIO.bt.psa.v4.DataObjectV50
Imports V515s= DRADEVIO.bt.psa.v4.DataObjectV515s
Imports V512s = DRADEVIO.bt.psa.v4.DataObjectV512s
Imports V511s = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports V422 = DRADEVIO.bt.psa.v4.DataObjectV422
Imports V421 = DRADEVIO.bt.psa.v4.DataObjectV421
Imports V42  = DRADEVIO.bt.psa.v4.DataObjectV42
Imports V41  = DRADEVIO.bt.psa.v4.DataObjectV41
Imports V401 = DRADEVIO.bt.psa.v4.DataObjectV401
Imports V345 = DRADEVIO.bt.psa.v4.DataObjectV345
Imports V34  = DRADEVIO.bt.psa.v4.DataObjectV34
Imports V322 = DRADEVIO.bt.psa.v4.DataObjectV322
Imports V40  = DRADEVIO.bt.psa.v4.DataObjectV40
Imports V32  = DRADEVIO.bt.psa.v3.DataObjectV32
Imports V31  = DRADEVIO.bt.psa.v3.DataObjectV31
Imports V30  = DRADEVIO.bt.psa.v3.DataObjectV30
Imports V23  = DRADEVIO.bt.psa.v2.DataObjectV23
Imports INF  = DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface
Imports PLG  = DRADEVIO.bt.psda.pluginAction.PluginImpl

Namespace GUI.Main
Partial Public Class FDeviceView 
    Inherits System.Windows.Forms.Form
    Implements PLG.pluginAction
    Implements INF.IAction
    Implements IDisposable

#Region "Public method for clipboard-button"
    ''' <summary>
    ''' Produces the paste result for abbreviations from whatever version the clipboard object
    ''' carries. When the guard stops the paste, or a release-build exception is caught, callers
    ''' receive an empty V719 collection rather than Nothing. Otherwise they receive the first
    ''' version found, converted to V719.
    ''' </summary>
    Public Function ClipBoardPasteAbbr() As V719.Device.Address.CAbbrCollection
        ' Starts as an empty collection and is the value returned whenever the guard exits early
        ' or an exception is swallowed. Every later assignment happens only after its whole
        ' conversion expression has finished, so a failure part-way leaves this empty instance in
        ' place. It also serves as the probe for the first, exact-version key.
        Dim cData As New V719.Device.Address.CAbbrCollection
        Try
            ' All of the up to 43 ContainsData queries below, and the final V2 fallback, read from
            ' this one transfer object.
            Dim odata As V2.Plugin.InterfaceDefine.Transfer.CDragData = GetFromClipboard()
            ' Guard: Nothing, or a transfer of any data type other than Abbreviation, ends the
            ' paste with the empty collection. No key lookup or conversion is attempted in that
            ' case.
            If odata Is Nothing OrElse odata.DataType <> V2.Plugin.InterfaceDefine.Transfer.CDragData.ETransferDataType.Abbreviation Then Return cData
            ' Exact match with the target version: the stored object needs no converter, and only
            ' Copy is applied before returning.
            If odata.ContainsData(cData.VersionKey) Then
                ' DirectCast needs the stored object to be this V719 collection type or derived
                ' from it. Otherwise InvalidCastException is raised and handled by the Catch.
                cData = DirectCast(odata.GetData(cData.VersionKey), V719.Device.Address.CAbbrCollection).Copy
                Return cData
            End If
            ' V3.16対応
            Dim VCData As New V716.Device.Address.CAbbrCollection
            ' Each VCData probe is constructed only to read its VersionKey. It is never filled or
            ' returned, so a full miss allocates one throwaway collection per version checked.
            If odata.ContainsData(VCData.VersionKey) Then
                ' Pattern repeated in every block below: fetch the object stored under the probe's
                ' key, and cast it to that version's collection type. Then convert it with the
                ' converter named after the same version, apply Copy, and return at once, skipping
                ' every later check.
                cData = DataConvertV719.UnityToUnity.V716toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData.VersionKey), V716.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V3.11対応
            Dim VCData11 As New V711.Device.Address.CAbbrCollection
            ' Order decides which payload wins. If the object holds both V716 and V711 keys, the
            ' V716 branch above has already returned, so the V711 data is never read.
            If odata.ContainsData(VCData11.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V711toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData11.VersionKey), V711.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            '_20130321_MUJ1871_連携情報_Version-check
            ' V3.01対応
            Dim VCData79 As New V79.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData79.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V79toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData79.VersionKey), V79.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' SMARTSDK
            ' V2.70～V2.79対応
            Dim VCData77 As New V77.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData77.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V77toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData77.VersionKey), V77.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V2.4X対応
            Dim VCData74 As New V74.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData74.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V74toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData74.VersionKey), V74.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V2.0X～V2.54対応
            Dim VCData71 As New V71.Device.Address.CAbbrCollection
            ' When changing a block, keep the probe type, the DirectCast target type and the
            ' converter's source version consistent. A mismatched cast only fails at run time and
            ' lands in the Catch, which hides it in release builds.
            If odata.ContainsData(VCData71.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V71toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData71.VersionKey), V71.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V2.00～V2.10対応
            Dim VCData70 As New V70.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData70.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V70toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData70.VersionKey), V70.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.48対応
            Dim VCData613 As New V613.Device.Address.CAbbrCollection
            ' V613, V612 and V611 are probed in descending order, so a transfer carrying more than
            ' one of them resolves to the highest of the three.
            If odata.ContainsData(VCData613.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V613toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData613.VersionKey), V613.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.47対応
            Dim VCData612 As New V612.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData612.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V612toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData612.VersionKey), V612.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.46対応
            Dim VCData611 As New V611.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData611.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V611toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData611.VersionKey), V611.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.45対応
            Dim VCData67 As New V67.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData67.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V67toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData67.VersionKey), V67.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.44s対応
            Dim VCData66s As New V66s.Device.Address.CAbbrCollection
            ' The s-suffixed V66s key is tested before the plain V66 key, so a transfer holding
            ' both resolves to V66s.
            If odata.ContainsData(VCData66s.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V66stoV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData66s.VersionKey), V66s.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.44対応
            Dim VCData66 As New V66.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData66.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V66toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData66.VersionKey), V66.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If

            ' V1.43対応
            Dim VCData65 As New V65.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData65.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V65toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData65.VersionKey), V65.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' Helios-Lite20対応
            Dim VCData64 As New V64.Device.Address.CAbbrCollection
            ' V64 sits between V65 and V63 in this chain. Its position only matters when a
            ' transfer carries more than one of these keys.
            If odata.ContainsData(VCData64.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V64toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData64.VersionKey), V64.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.42対応
            Dim VCData63 As New V63.Device.Address.CAbbrCollection
            ' Worked trace: a transfer carrying only the V63 key fails the sixteen ContainsData
            ' checks from V719 through V64, matches here on the seventeenth, and returns the
            ' V63toV719 result.
            If odata.ContainsData(VCData63.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V63toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData63.VersionKey), V63.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.41対応
            Dim VCData62 As New V62.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData62.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V62toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData62.VersionKey), V62.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.40対応
            Dim VCData61 As New V61.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData61.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V61toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData61.VersionKey), V61.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.3対応
            Dim VCData60 As New V60.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData60.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V60toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData60.VersionKey), V60.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            'i-Option対応
            Dim VCData55 As New V55.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData55.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V55toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData55.VersionKey), V55.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If

            ' V1.2対応
            Dim VCData54 As New V54.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData54.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V54toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData54.VersionKey), V54.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.13対応
            Dim VCData53 As New V53.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData53.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V53toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData53.VersionKey), V53.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.11対応
            Dim VCData521 As New V521.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData521.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V521toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData521.VersionKey), V521.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.10対応
            Dim VCData52 As New V52.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData52.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V52toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData52.VersionKey), V52.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.07対応
            Dim VCData51 As New V51.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData51.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V51toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData51.VersionKey), V51.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.06対応
            Dim VCData50 As New V50.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData50.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V50toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData50.VersionKey), V50.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.05GA-s対応
            Dim VCData515s As New V515s.Device.Address.CAbbrCollection
            ' The s-suffixed V515s, V512s and V511s keys follow V50 and precede V422. A transfer
            ' carrying V50 as well as any of them therefore resolves to V50.
            If odata.ContainsData(VCData515s.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V515stoV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData515s.VersionKey), V515s.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.05-s対応
            Dim VCData512s As New V512s.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData512s.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V512stoV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData512s.VersionKey), V512s.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.04対応
            Dim VCData511s As New V511s.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData511s.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V511stoV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData511s.VersionKey), V511s.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.02対応
            Dim VCData422 As New V422.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData422.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V422toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData422.VersionKey), V422.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.016対応
            Dim VCData421 As New V421.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData421.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V421toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData421.VersionKey), V421.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.011対応
            Dim VCData42 As New V42.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData42.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V42toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData42.VersionKey), V42.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V1.01対応
            Dim VCData41 As New V41.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData41.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V41toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData41.VersionKey), V41.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V3.45対応
            Dim VCData345 As New V345.Device.Address.CAbbrCollection
            ' From here the sequence no longer follows descending alias numbers: V345, V401, V34,
            ' V322 and V40 follow V41. For example, a transfer with both V401 and V40 keys
            ' resolves to V401, but one with both V345 and V401 resolves to V345.
            If odata.ContainsData(VCData345.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V345toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData345.VersionKey), V345.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V4.01対応
            Dim VCData401 As New V401.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData401.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V401toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData401.VersionKey), V401.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V3.4対応
            Dim VCData34 As New V34.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData34.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V34toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData34.VersionKey), V34.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            'Windows対応
            Dim VCData322 As New V322.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData322.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V322toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData322.VersionKey), V322.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V4.00,V3.41ないし3.44対応
            Dim VCData40 As New V40.Device.Address.CAbbrCollection
            ' Inserting a new block anywhere in this chain gives its key priority over every key
            ' probed after it and leaves it behind every key probed before it.
            If odata.ContainsData(VCData40.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V40toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData40.VersionKey), V40.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V3.16対応
            Dim VCData32 As New V32.Device.Address.CAbbrCollection
            ' The remaining four probes use the v3- and v2-namespace types. Each still has its own
            ' converter to V719, so they follow the same fetch, cast, convert and copy pattern.
            If odata.ContainsData(VCData32.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V32toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData32.VersionKey), V32.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V3.11対応
            Dim VCData31 As New V31.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData31.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V31toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData31.VersionKey), V31.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V3.00対応
            Dim VCData30 As New V30.Device.Address.CAbbrCollection
            If odata.ContainsData(VCData30.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V30toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData30.VersionKey), V30.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If
            ' V2.00～V2.3x対応
            Dim VCData23 As New V23.Device.Address.CAbbrCollection
            ' Last keyed check, the 43rd in the chain. If it also fails, the V2Data property is
            ' cast to the V2 collection type and converted through V20toV719 unconditionally. A
            ' transfer with no recognised version key therefore still yields a result from its V2
            ' payload, and a cast or conversion failure there goes to the Catch.
            If odata.ContainsData(VCData23.VersionKey) Then
                cData = DataConvertV719.UnityToUnity.V23toV719.Address.CAbbr.CreateCollection(DirectCast(odata.GetData(VCData23.VersionKey), V23.Device.Address.CAbbrCollection)).Copy()
                Return cData
            End If

            ' 色々変わっているのでV2.0Xベースを先に解釈し、最後にV2.3xデフォルトに変換する
            cData = DataConvertV719.UnityToUnity.V20toV719.Address.CAbbr.CreateCollection(DirectCast(odata.V2Data, V2.DataObject.Device.Address.CAbbrCollection)).Copy()
        Catch ex As Exception
#If DEBUG Then
            ' In debug builds the exception propagates to the caller of ClipBoardPasteAbbr. In
            ' other builds the Catch body is empty, so the error is swallowed and execution
            ' continues to the final Return with cData still holding the empty collection created
            ' at the start.
            Throw ex
#End If
        End Try
        ' Reached by two paths only. One follows a successful V2 fallback conversion and returns
        ' its result. The other follows a swallowed exception and returns the empty initial
        ' collection. Every keyed match has already returned inside the Try.
        Return cData
    End Function

#End Region

End Class
End Namespace
