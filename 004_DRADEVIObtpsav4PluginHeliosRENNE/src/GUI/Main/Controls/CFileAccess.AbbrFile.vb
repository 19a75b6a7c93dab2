' Imports address-book (Abbr) entries from a file into the connected device's V719 address list,
' and returns a message tag for the outcome, where an empty tag means success. The file is read
' first through the parent form with a FileImportLib request, and that request and its result are
' mirrored into FileImportLibV40 objects. When the first pass reports Failed, the device data
' found in the result is converted to V719. Each of its entries becomes a Hashtable keyed by
' EAbbrKey, and the V40 controller then imports those tables. On Succeed, the tables or whole
' CAbbr objects are rebuilt into V719 entries, adjusted through option dialogs and send-mode
' conversions, and merged into objDeviceInfo through CAbbr.AddressAbbr. Device capabilities come
' from myParameterInfo, while the dialogs, the first import and the PKI flag come from
' myParentForm.
Imports DRADEVIO.bt.psa.v2.Library
Imports DRADEVIO.bt.psa.v3.Library
Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Main.Controls
    Partial Public Class CFileAccess
        ' **************************************************************************************************
        ' Method   : Public Function LoadAbbrFromFile(
        '   ByVal intListStartRowCount As Integer,
        '   ByVal intListSelectRowCount As Integer,
        '   ByRef objDeviceInfo As CDevice,
        '   ByVal intSelectRow As Integer,
        '   ByVal oAppOption As Plugin.InterfaceDefine.AppOption.CAppOption
        ' ) As String
        ' Date     : 2011/08/01(Monday)
        ' Comment  : Abbr.読み込み
        ' Argument : intListStartRowCount As Integer ' 追加するStartRowCount
        '            intListSelectRowCount As Integer    追加するSelectedRows
        '            objDeviceInfo As CDevice            追加するCDevice.
        '            intSelectRow As Integer             選択したRowCount
        ' Return   : メッセージのタグ
        ' **************************************************************************************************
        Public Function LoadAbbrFromFile(ByVal intListStartRowCount As Integer, ByVal intListSelectRowCount As Integer, _
                                         ByRef objDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice, ByVal intSelectRow As Integer, _
                                         ByVal oAppOption As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption) As String
            ' FileImportLib用のインスタンス
            Dim objRequest As New FileImportLib.Data.CRequest
            ' Filled by the parent form's import below. Every later lookup of versioned device
            ' data (ContainsDevice, GetDevice, DataObject) reads from this object, not from
            ' resultV3.
            Dim objResult As FileImportLib.Data.CResult


            ' Gets objRequest's settings through SetV3DataObject, and on the Failed path the
            ' per-entry tables are added to it. It is the only input that controller.Execute
            ' receives.
            Dim requestV3 As New FileImportLibV40.Data.CRequest
            ' Starts as a new object and is filled from objResult. On the Failed path it is
            ' replaced by the controller's return when a version key exists. Its Status,
            ' LimitListSelect, FileClass and DeviceData drive everything after the first Select.
            Dim resultV3 As New FileImportLibV40.Data.CResult

            ' Used only in the Failed case and only when objRequest.VersionKey is non-empty; on
            ' every other path it is never executed.
            Dim controller As New FileImportLibV40.CFileImportController
            ' Stays 0 unless the result's list limit is LimitCountFromSelectedRow.
            Dim intSelectrowConvert As Integer = 0

            ' Returned as it stands: empty after a successful merge, otherwise the tag of a
            ' message resource chosen in the second Select.
            Dim msgTag As String = ""

            ' 共通設定
            setCommonSetting(objRequest.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            ' インポート制限設定
            ' ファイル読込の場合はダイアログで選択する為、すべてでよい
            objRequest.ImportLimitSetting.Limit = FileImportLib.Constant.Fixed.ELimit.All
            ' Passed through as given. The start row used when adding entries comes from
            ' intSelectRow, not from these counts.
            objRequest.ImportLimitSetting.ListStartRowCount = intListStartRowCount
            objRequest.ImportLimitSetting.ListSelectRowCount = intListSelectRowCount

            ' 読み込む要素
            objRequest.ImportItem = FileImportLib.Constant.Fixed.EImportItem.AbbrOnly

            ' アドレス帳用のオプション設定
            objRequest.AbbrRequestItems.SendModeOptions.Email = myParameterInfo.IsSupportEmail(objDeviceInfo)
            ' Each send-mode flag comes from the device's own capability check, so the first
            ' import knows which address types this device accepts. The Fax, FTP and SMB checks
            ' are called with an empty string as their second argument; the Email and IFax checks
            ' take the device alone.
            objRequest.AbbrRequestItems.SendModeOptions.IFax = myParameterInfo.IsSupportIfax(objDeviceInfo)
            objRequest.AbbrRequestItems.SendModeOptions.Fax = myParameterInfo.IsSupportFax(objDeviceInfo, "")
            objRequest.AbbrRequestItems.SendModeOptions.Ftp = myParameterInfo.IsSupportFtp(objDeviceInfo, "")
            objRequest.AbbrRequestItems.SendModeOptions.Smb = myParameterInfo.IsSupportSmb(objDeviceInfo, "")
            ' AutoChange is fixed to False for every call of this method instead of being read
            ' from the device like the flags above.
            objRequest.AbbrRequestItems.AutoChange = False

            ' 機種設定情報
            objRequest.VersionKey = objDeviceInfo.Key()

            ' These three send-mode options are set on the V3 request only. The first import pass,
            ' run through the parent form, sees only the options set on objRequest above.
            requestV3.AbbrRequestItems.SendModeOptions.IPAddressFax = myParameterInfo.IsSupportIPAddressFax(objDeviceInfo)
            requestV3.AbbrRequestItems.SendModeOptions.WebDav = myParameterInfo.IsSupportWebDAV(objDeviceInfo)
            requestV3.AbbrRequestItems.SendModeOptions.IPFaxT38 = myParameterInfo.IsSupportIPFaxT38(objDeviceInfo)
            ' FileImportExecute has to run before the two SetV3DataObject calls below, because
            ' resultV3 is filled from the objResult this call returns. Moving those calls above it
            ' would leave resultV3 without the first pass's status.
            objResult = myParentForm.FileImportExecute(objRequest)
            ' The V3 request and result are filled from the first pass. The Select below branches
            ' on the status taken over from objResult.
            requestV3.SetV3DataObject(objRequest)
            resultV3.SetV3DataObject(objResult)

            ' The same PKI flag decides below whether SMB credentials go into the tables.
            requestV3.IsPKIMode = myParentForm.PKIModeRuning

            ' フォームに読み込んだデータを登録する
            Dim objData3_200 As New DRADEVIO.bt.psa.v2.DataObjectV23.CDevice
            ' These empty CDevice instances supply their version's Key() for the ContainsDevice
            ' checks and hold the copied data of that version. Only objData4_19 carries converted
            ' data on.
            Dim objData4_01 As New DRADEVIO.bt.psa.v4.DataObjectV401.CDevice
            ' Target of every branch of the first Select. The Failed branches assign its
            ' DeviceDataB02 and the Succeed case its DeviceData. Most Failed branches then hand
            ' this object to MakeAbbrHash.
            Dim objData4_19 As New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
            Dim objData4_16 As New DRADEVIO.bt.psa.v4.DataObjectV716.CDevice
            Dim objData4_11 As New DRADEVIO.bt.psa.v4.DataObjectV711.CDevice
            Dim objData4_9 As New DRADEVIO.bt.psa.v4.DataObjectV79.CDevice
            Dim objData4_7 As New DRADEVIO.bt.psa.v4.DataObjectV77.CDevice
            Dim objData4_4 As New DRADEVIO.bt.psa.v4.DataObjectV74.CDevice
            Dim objData4_1 As New DRADEVIO.bt.psa.v4.DataObjectV71.CDevice
            Dim objData4_0 As New DRADEVIO.bt.psa.v4.DataObjectV70.CDevice
            Dim objData3_13 As New DRADEVIO.bt.psa.v4.DataObjectV613.CDevice
            Dim objData3_12 As New DRADEVIO.bt.psa.v4.DataObjectV612.CDevice
            Dim objData3_11 As New DRADEVIO.bt.psa.v4.DataObjectV611.CDevice
            Dim objData2_7 As New DRADEVIO.bt.psa.v4.DataObjectV67.CDevice
            Dim objData2_66s As New DRADEVIO.bt.psa.v4.DataObjectV66s.CDevice
            Dim objData2_66 As New DRADEVIO.bt.psa.v4.DataObjectV66.CDevice
            Dim objData2_65 As New DRADEVIO.bt.psa.v4.DataObjectV65.CDevice
            Dim objData2_64 As New DRADEVIO.bt.psa.v4.DataObjectV64.CDevice
            Dim objData2_63 As New DRADEVIO.bt.psa.v4.DataObjectV63.CDevice
            Dim objData2_62 As New DRADEVIO.bt.psa.v4.DataObjectV62.CDevice
            Dim objData2_61 As New DRADEVIO.bt.psa.v4.DataObjectV61.CDevice
            Dim objData2_60 As New DRADEVIO.bt.psa.v4.DataObjectV60.CDevice
            Dim objData1_5 As New DRADEVIO.bt.psa.v4.DataObjectV55.CDevice
            Dim objData1_4 As New DRADEVIO.bt.psa.v4.DataObjectV54.CDevice
            ' The ContainsDevice checks below use the Key() of each object's declared type, so the
            ' version matched follows the type and not the variable name. For example, objData4_20
            ' is a V422 device and objData3_0 is a V40 device.
            Dim objData4_20 As New DRADEVIO.bt.psa.v4.DataObjectV422.CDevice
            Dim objDataV421 As New DRADEVIO.bt.psa.v4.DataObjectV421.CDevice
            Dim objData4_2 As New DRADEVIO.bt.psa.v4.DataObjectV42.CDevice
            Dim objDataV41 As New DRADEVIO.bt.psa.v4.DataObjectV41.CDevice
            Dim objData3_5 As New DRADEVIO.bt.psa.v4.DataObjectV345.CDevice
            Dim objData3_4 As New DRADEVIO.bt.psa.v4.DataObjectV34.CDevice
            Dim objData3_2_2 As New DRADEVIO.bt.psa.v4.DataObjectV322.CDevice
            Dim objData3_0 As New DRADEVIO.bt.psa.v4.DataObjectV40.CDevice
            ' These three device types come from the v3 library and objData3_200 from v2; the rest
            ' are v4 types. All of them are looked up through the same ContainsDevice and
            ' GetDevice calls on objResult.
            Dim objData3_2 As New DRADEVIO.bt.psa.v3.DataObjectV32.CDevice
            Dim objData3_1 As New DRADEVIO.bt.psa.v3.DataObjectV31.CDevice
            Dim objData3_0_3 As New DRADEVIO.bt.psa.v3.DataObjectV30.CDevice
            Dim objData1_3 As New DRADEVIO.bt.psa.v4.DataObjectV53.CDevice
            Dim objData1_2_1 As New DRADEVIO.bt.psa.v4.DataObjectV521.CDevice
            Dim objData1_2 As New DRADEVIO.bt.psa.v4.DataObjectV52.CDevice
            Dim objData1_1 As New DRADEVIO.bt.psa.v4.DataObjectV51.CDevice
            Dim objData1_0 As New DRADEVIO.bt.psa.v4.DataObjectV50.CDevice
            Dim objData5_15_S As New DRADEVIO.bt.psa.v4.DataObjectV515s.CDevice
            Dim objData5_12_S As New DRADEVIO.bt.psa.v4.DataObjectV512s.CDevice
            Dim objData5_11_S As New DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
            ' Declared without New. It is created just before the second Select and collects the
            ' V719 entries that are finally merged into the device.
            Dim objData4_19_Work As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
            ' Only Failed and Succeed are handled here. Any other first-pass status, such as
            ' Cancel or EmptyFile, passes unchanged to the second Select, which turns it into a
            ' message tag.
            Select Case resultV3.Status
                ' On Failed, the result may still hold device data of a version listed below. The
                ' ElseIf chain picks one version, turns its entries into EAbbrKey tables in
                ' requestV3, and then lets the V40 controller import them.
                Case FileImportLibV40.Constant.Fixed.EStatus.Failed
                    ' The branches are tried in this order, and only the first key found in the
                    ' result is used. This first branch checks the connected device's own key. It
                    ' casts that data straight to the V719 CDevice without conversion, so it
                    ' relies on that key belonging to a V719 device.
                    If objResult.ContainsDevice(objDeviceInfo.Key()) Then
                        ' The entries are read from what Copy returns, not from the result's own
                        ' DeviceDataB02.
                        objData4_19.DeviceDataB02 = CType(objResult.GetDevice(objDeviceInfo.Key()), DRADEVIO.bt.psa.v4.DataObjectV719.CDevice).DeviceDataB02.Copy()
                        ' Each entry of the copied V719 data becomes one table, in collection
                        ' order, and the tables keep that order in requestV3. SendMode is read
                        ' through ToUpper in every test below, so it must not be Nothing for an
                        ' entry that reaches this loop.
                        For Each record As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr In objData4_19.DeviceDataB02.Address.AbbrCollection
                            ' A fresh table per entry. Hashtable.Add throws on a repeated key;
                            ' each EAbbrKey below is added once per table, and the two SMB
                            ' credential keys at most once.
                            Dim table = New Hashtable
                            ' The mode text is compared in upper case, so "Email", "EMAIL" and
                            ' "email" all map to ESendMode.Email. Any text not listed maps to
                            ' ESendMode.Unknown.
                            If record.SendConfiguration.AddressInfo.SendMode.ToUpper = "EMAIL" Then
                                ' Keys are stored as boxed EAbbrKey values. The second pass reads
                                ' them with row(EAbbrKey.X), which matches only keys of that enum
                                ' type, so a boxed Integer of the same number would not be found.
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Email)
                            ElseIf record.SendConfiguration.AddressInfo.SendMode.ToUpper = "FAX" Then
                                ' The texts are compared for equality, not by prefix, so "FAX" and
                                ' "IFAX" never overlap. A SendMode of "IFax" upper-cases to
                                ' "IFAX", fails the "FAX" test and stores ESendMode.IFax.
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Fax)
                            ElseIf record.SendConfiguration.AddressInfo.SendMode.ToUpper = "IFAX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.IFax)
                            ElseIf record.SendConfiguration.AddressInfo.SendMode.ToUpper = "SMB" Then
                                ' For example, "smb" and "Smb" both become "SMB" and store
                                ' ESendMode.Smb. The second pass later writes the send mode back
                                ' as "Smb".
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Smb)
                            ElseIf record.SendConfiguration.AddressInfo.SendMode.ToUpper = "FTP" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Ftp)
                            ElseIf record.SendConfiguration.AddressInfo.SendMode.ToUpper = "IPADDRESSFAX" Then
                                ' Because every test is an exact match, the position of
                                ' IPADDRESSFAX, BOX, WEBDAV and IPFAXT38 in this chain does not
                                ' change which value is stored.
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.IPAddressFax)
                            ElseIf record.SendConfiguration.AddressInfo.SendMode.ToUpper = "BOX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Box)
                            ElseIf record.SendConfiguration.AddressInfo.SendMode.ToUpper = "WEBDAV" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.WebDav)
                            ElseIf record.SendConfiguration.AddressInfo.SendMode.ToUpper = "IPFAXT38" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.IPFaxT38)
                            Else
                                ' Unknown is stored for any unlisted text, including an empty
                                ' SendMode. The mode scan after the import ignores Unknown, so
                                ' such an entry never causes the option dialog to open.
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Unknown)
                            End If
                            ' All remaining fields are stored whatever the entry's mode, so a Fax
                            ' entry's table also holds its SMB, FTP and WebDAV values. The second
                            ' pass reads only the fields that belong to the row's own mode.
                            table.Add(CType(EAbbrKey.NumberD, EAbbrKey), record.AbbrNo)
                            table.Add(CType(EAbbrKey.Name, EAbbrKey), record.Name)
                            table.Add(CType(EAbbrKey.Email, EAbbrKey), record.SendConfiguration.AddressInfo.EmailMode.ToInfo)
                            table.Add(CType(EAbbrKey.Fax, EAbbrKey), record.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
                            table.Add(CType(EAbbrKey.IFax, EAbbrKey), record.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
                            ' SMB host and folder are stored in every case, PKI or not. Only the
                            ' SMB user name and password below depend on PKI mode.
                            table.Add(CType(EAbbrKey.SmbHost, EAbbrKey), record.SendConfiguration.AddressInfo.SmbMode.Host)
                            table.Add(CType(EAbbrKey.SmbPath, EAbbrKey), record.SendConfiguration.AddressInfo.SmbMode.Folder)
                            ' In PKI mode the SMB user name and password are left out of the
                            ' table. A missing key reads back from a Hashtable as Nothing, and
                            ' Convert.ToString turns that into an empty string. If such a row
                            ' reaches the SMB case below, its user and password are set empty.
                            If Not myParentForm.PKIModeRuning Then
                                table.Add(CType(EAbbrKey.SmbUserName, EAbbrKey), record.SendConfiguration.AddressInfo.SmbMode.User)
                                table.Add(CType(EAbbrKey.SmbPassword, EAbbrKey), record.SendConfiguration.AddressInfo.SmbMode.Password)
                            End If
                            ' FTP user name and password are stored even while PKI mode runs,
                            ' because the PKI rule covers SMB credentials only.
                            table.Add(CType(EAbbrKey.FtpHost, EAbbrKey), record.SendConfiguration.AddressInfo.FtpServerMode.Address)
                            table.Add(CType(EAbbrKey.FtpPath, EAbbrKey), record.SendConfiguration.AddressInfo.FtpServerMode.Folder)
                            table.Add(CType(EAbbrKey.FtpUserName, EAbbrKey), record.SendConfiguration.AddressInfo.FtpServerMode.User)
                            table.Add(CType(EAbbrKey.FtpPassword, EAbbrKey), record.SendConfiguration.AddressInfo.FtpServerMode.Password)
                            table.Add(CType(EAbbrKey.IPAddressFaxHost, EAbbrKey), record.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
                            ' The port is stored as the entry holds it. The second pass keeps the
                            ' SetDefault port when this value reads back as an empty string.
                            table.Add(CType(EAbbrKey.IPAddressFaxPort, EAbbrKey), record.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)
                            table.Add(CType(EAbbrKey.WebDAVHost, EAbbrKey), record.SendConfiguration.AddressInfo.WebDavMode.Address)
                            table.Add(CType(EAbbrKey.WebDAVPath, EAbbrKey), record.SendConfiguration.AddressInfo.WebDavMode.Folder)
                            table.Add(CType(EAbbrKey.WebDAVUserName, EAbbrKey), record.SendConfiguration.AddressInfo.WebDavMode.User)
                            table.Add(CType(EAbbrKey.WebDAVPassword, EAbbrKey), record.SendConfiguration.AddressInfo.WebDavMode.Password)
                            ' The stored line setting is used only when the device supports fax
                            ' multiple lines; otherwise the second pass writes "LineNotUsed" in
                            ' its place.
                            table.Add(CType(EAbbrKey.IPFaxT38SetLineSetting, EAbbrKey), record.SendConfiguration.AddressInfo.IPFaxT38.LineSetting)
                            table.Add(CType(EAbbrKey.IPFaxT38TransmissionMethod, EAbbrKey), record.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod)
                            table.Add(CType(EAbbrKey.IPFaxT38DirectIPAddressURI, EAbbrKey), record.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI)
                            table.Add(CType(EAbbrKey.IPFaxT38DirectPortNumber, EAbbrKey), record.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber)
                            table.Add(CType(EAbbrKey.IPFaxT38SipServerSipUserName, EAbbrKey), record.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName)
                            table.Add(CType(EAbbrKey.IPFaxT38ConnectionMode, EAbbrKey), record.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)
                            table.Add(CType(EAbbrKey.Edit, EAbbrKey), record.EditFlag)
                            ' The search key is later copied into every non-bin entry, whatever
                            ' its send mode.
                            table.Add(CType(EAbbrKey.SearchKey, EAbbrKey), record.SearchKey)
                            ' The whole CAbbr is kept under EAbbrKey.Abbr. The loop that adds
                            ' bin-file entries reads it back from this key as-is instead of
                            ' rebuilding it field by field.
                            table.Add(CType(EAbbrKey.Abbr, EAbbrKey), record)

                            ' Each table goes into the V3 request, which controller.Execute reads
                            ' below.
                            requestV3.ImportData.DeviceData.AbbrCollection.Add(table)
                        Next
                    ElseIf objResult.ContainsDevice(objData4_16.Key()) Then
                        ' GetDevice's object is cast to the V716 type, so a key match on an object
                        ' of another type would throw InvalidCastException. Copy is taken before
                        ' conversion, and the converter reads the copy held by objData4_16.
                        objData4_16.DeviceDataB02 = CType(objResult.GetDevice(objData4_16.Key()), DRADEVIO.bt.psa.v4.DataObjectV716.CDevice).DeviceDataB02.Copy

                        ' Most converters are passed the device's mono-machine flag. The V41,
                        ' V401, V34, V40, V32 and V31 converters are called without it.
                        objData4_19.DeviceDataB02 = V716toV719.CConvertDevice.DataDatatoV719(objData4_16.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        ' MakeAbbrHash turns the converted V719 data into per-entry tables here.
                        ' The current-device and v2 branches build their tables inline instead.
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            ' All branches append to the same requestV3 collection, but only one
                            ' ElseIf runs, so the tables always come from a single version.
                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)

                        Next

                    ElseIf objResult.ContainsDevice(objData4_11.Key()) Then
                        ' Tested only after the current device's key and the V716 key were not
                        ' found. The steps are those of the V716 branch, with the V711 converter.
                        objData4_11.DeviceDataB02 = CType(objResult.GetDevice(objData4_11.Key()), DRADEVIO.bt.psa.v4.DataObjectV711.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V711toV719.CConvertDevice.DataDatatoV719(objData4_11.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)

                        Next

                    ElseIf objResult.ContainsDevice(objData4_9.Key()) Then
                        ' Each of these branches has the same three steps: Copy the versioned
                        ' data, convert it to V719 with the app options and the mono-machine flag,
                        ' then append MakeAbbrHash's tables. A change to how tables are made has
                        ' to be repeated in every branch.
                        objData4_9.DeviceDataB02 = CType(objResult.GetDevice(objData4_9.Key()), DRADEVIO.bt.psa.v4.DataObjectV79.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V79toV719.CConvertDevice.DataDatatoV719(objData4_9.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)

                        Next

                    ElseIf objResult.ContainsDevice(objData4_7.Key()) Then
                        ' objData4_19.DeviceDataB02 is overwritten by each conversion. Since only
                        ' one ElseIf runs, it ends up holding the data of the single version
                        ' found.
                        objData4_7.DeviceDataB02 = CType(objResult.GetDevice(objData4_7.Key()), DRADEVIO.bt.psa.v4.DataObjectV77.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V77toV719.CConvertDevice.DataDatatoV719(objData4_7.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)

                        Next
                    ElseIf objResult.ContainsDevice(objData4_4.Key()) Then
                        objData4_4.DeviceDataB02 = CType(objResult.GetDevice(objData4_4.Key()), DRADEVIO.bt.psa.v4.DataObjectV74.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V74toV719.CConvertDevice.DataDatatoV719(objData4_4.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)

                        Next
                    ElseIf objResult.ContainsDevice(objData4_1.Key()) Then
                        ' V71 and V70 are tested after V74 and before the V6x keys. The order of
                        ' the ElseIf tests decides the version when a result contains more than
                        ' one key.
                        objData4_1.DeviceDataB02 = CType(objResult.GetDevice(objData4_1.Key()), DRADEVIO.bt.psa.v4.DataObjectV71.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V71toV719.CConvertDevice.DataDatatoV719(objData4_1.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData4_0.Key()) Then
                        objData4_0.DeviceDataB02 = CType(objResult.GetDevice(objData4_0.Key()), DRADEVIO.bt.psa.v4.DataObjectV70.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V70toV719.CConvertDevice.DataDatatoV719(objData4_0.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_13.Key()) Then
                        ' V613, V612 and V611 come next. Like the V7x converters, their converters
                        ' are called with the mono-machine flag.
                        objData3_13.DeviceDataB02 = CType(objResult.GetDevice(objData3_13.Key()), DRADEVIO.bt.psa.v4.DataObjectV613.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V613toV719.CConvertDevice.DataDatatoV719(objData3_13.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_12.Key()) Then
                        objData3_12.DeviceDataB02 = CType(objResult.GetDevice(objData3_12.Key()), DRADEVIO.bt.psa.v4.DataObjectV612.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V612toV719.CConvertDevice.DataDatatoV719(objData3_12.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_11.Key()) Then
                        objData3_11.DeviceDataB02 = CType(objResult.GetDevice(objData3_11.Key()), DRADEVIO.bt.psa.v4.DataObjectV611.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V611toV719.CConvertDevice.DataDatatoV719(objData3_11.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData2_7.Key()) Then
                        ' V67 is tested before V66s and V66, and V66s before V66, so a result
                        ' holding both the V66s and V66 keys is read as V66s.
                        objData2_7.DeviceDataB02 = CType(objResult.GetDevice(objData2_7.Key()), DRADEVIO.bt.psa.v4.DataObjectV67.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V67toV719.CConvertDevice.DataDatatoV719(objData2_7.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData2_66s.Key()) Then
                        objData2_66s.DeviceDataB02 = CType(objResult.GetDevice(objData2_66s.Key()), DRADEVIO.bt.psa.v4.DataObjectV66s.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V66stoV719.CConvertDevice.DataDatatoV719(objData2_66s.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData2_66.Key()) Then
                        objData2_66.DeviceDataB02 = CType(objResult.GetDevice(objData2_66.Key()), DRADEVIO.bt.psa.v4.DataObjectV66.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V66toV719.CConvertDevice.DataDatatoV719(objData2_66.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData2_65.Key()) Then
                        objData2_65.DeviceDataB02 = CType(objResult.GetDevice(objData2_65.Key()), DRADEVIO.bt.psa.v4.DataObjectV65.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V65toV719.CConvertDevice.DataDatatoV719(objData2_65.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData2_64.Key()) Then
                        objData2_64.DeviceDataB02 = CType(objResult.GetDevice(objData2_64.Key()), DRADEVIO.bt.psa.v4.DataObjectV64.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V64toV719.CConvertDevice.DataDatatoV719(objData2_64.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData2_63.Key()) Then
                        objData2_63.DeviceDataB02 = CType(objResult.GetDevice(objData2_63.Key()), DRADEVIO.bt.psa.v4.DataObjectV63.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V63toV719.CConvertDevice.DataDatatoV719(objData2_63.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData2_62.Key()) Then
                        objData2_62.DeviceDataB02 = CType(objResult.GetDevice(objData2_62.Key()), DRADEVIO.bt.psa.v4.DataObjectV62.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V62toV719.CConvertDevice.DataDatatoV719(objData2_62.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData2_61.Key()) Then
                        objData2_61.DeviceDataB02 = CType(objResult.GetDevice(objData2_61.Key()), DRADEVIO.bt.psa.v4.DataObjectV61.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V61toV719.CConvertDevice.DataDatatoV719(objData2_61.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData2_60.Key()) Then
                        objData2_60.DeviceDataB02 = CType(objResult.GetDevice(objData2_60.Key()), DRADEVIO.bt.psa.v4.DataObjectV60.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V60toV719.CConvertDevice.DataDatatoV719(objData2_60.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData1_5.Key()) Then
                        ' The V5x keys are tested after all V6x keys, in the order V55, V54, V53,
                        ' V521, V52, V51, then V50.
                        objData1_5.DeviceDataB02 = CType(objResult.GetDevice(objData1_5.Key()), DRADEVIO.bt.psa.v4.DataObjectV55.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V55toV719.CConvertDevice.DataDatatoV719(objData1_5.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData1_4.Key()) Then
                        objData1_4.DeviceDataB02 = CType(objResult.GetDevice(objData1_4.Key()), DRADEVIO.bt.psa.v4.DataObjectV54.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V54toV719.CConvertDevice.DataDatatoV719(objData1_4.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData1_3.Key()) Then
                        objData1_3.DeviceDataB02 = CType(objResult.GetDevice(objData1_3.Key()), DRADEVIO.bt.psa.v4.DataObjectV53.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V53toV719.CConvertDevice.DataDatatoV719(objData1_3.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData1_2_1.Key()) Then
                        objData1_2_1.DeviceDataB02 = CType(objResult.GetDevice(objData1_2_1.Key()), DRADEVIO.bt.psa.v4.DataObjectV521.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V521toV719.CConvertDevice.DataDatatoV719(objData1_2_1.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData1_2.Key()) Then
                        objData1_2.DeviceDataB02 = CType(objResult.GetDevice(objData1_2.Key()), DRADEVIO.bt.psa.v4.DataObjectV52.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V52toV719.CConvertDevice.DataDatatoV719(objData1_2.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData1_1.Key()) Then
                        objData1_1.DeviceDataB02 = CType(objResult.GetDevice(objData1_1.Key()), DRADEVIO.bt.psa.v4.DataObjectV51.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V51toV719.CConvertDevice.DataDatatoV719(objData1_1.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData1_0.Key()) Then
                        objData1_0.DeviceDataB02 = CType(objResult.GetDevice(objData1_0.Key()), DRADEVIO.bt.psa.v4.DataObjectV50.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V50toV719.CConvertDevice.DataDatatoV719(objData1_0.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData5_15_S.Key()) Then
                        ' The V515s, V512s and V511s keys are tested only after every plain V5x
                        ' key.
                        objData5_15_S.DeviceDataB02 = CType(objResult.GetDevice(objData5_15_S.Key()), DRADEVIO.bt.psa.v4.DataObjectV515s.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V515stoV719.CConvertDevice.DataDatatoV719(objData5_15_S.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData5_12_S.Key()) Then
                        objData5_12_S.DeviceDataB02 = CType(objResult.GetDevice(objData5_12_S.Key()), DRADEVIO.bt.psa.v4.DataObjectV512s.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V512stoV719.CConvertDevice.DataDatatoV719(objData5_12_S.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData5_11_S.Key()) Then
                        objData5_11_S.DeviceDataB02 = CType(objResult.GetDevice(objData5_11_S.Key()), DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V511stoV719.CConvertDevice.DataDatatoV719(objData5_11_S.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData4_20.Key()) Then
                        ' V422, V421, V42, V41 and V401 are tested after the V5x and 's' versions,
                        ' so the chain is not in version-number order. Adding a version means
                        ' choosing its place in this sequence.
                        objData4_20.DeviceDataB02 = CType(objResult.GetDevice(objData4_20.Key()), DRADEVIO.bt.psa.v4.DataObjectV422.CDevice).DeviceDataB02.Copy


                        objData4_19.DeviceDataB02 = V422toV719.CConvertDevice.DataDatatoV719(objData4_20.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objDataV421.Key()) Then
                        objDataV421.DeviceDataB02 = CType(objResult.GetDevice(objDataV421.Key()), DRADEVIO.bt.psa.v4.DataObjectV421.CDevice).DeviceDataB02.Copy


                        objData4_19.DeviceDataB02 = V421toV719.CConvertDevice.DataDatatoV719(objDataV421.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData4_2.Key()) Then
                        objData4_2.DeviceDataB02 = CType(objResult.GetDevice(objData4_2.Key()), DRADEVIO.bt.psa.v4.DataObjectV42.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V42toV719.CConvertDevice.DataDatatoV719(objData4_2.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objDataV41.Key()) Then
                        objDataV41.DeviceDataB02 = CType(objResult.GetDevice(objDataV41.Key()), DRADEVIO.bt.psa.v4.DataObjectV41.CDevice).DeviceDataB02.Copy
                        'これは分岐にさせておかないとだめ
                        objData4_19.DeviceDataB02 = V41toV719.CConvertDevice.DataDatatoV719(objDataV41.DeviceDataB02,
                                                                                      oAppOption)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData4_01.Key()) Then
                        objData4_01.DeviceDataB02 = CType(objResult.GetDevice(objData4_01.Key()), DRADEVIO.bt.psa.v4.DataObjectV401.CDevice).DeviceDataB02.Copy
                        'これは分岐にさせておかないとだめ
                        objData4_19.DeviceDataB02 = V401toV719.CConvertDevice.DataDatatoV719(objData4_01.DeviceDataB02,
                                                                                      oAppOption)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_5.Key()) Then
                        ' V345 is tested before V34, and V322 after both of them.
                        objData3_5.DeviceDataB02 = CType(objResult.GetDevice(objData3_5.Key()), DRADEVIO.bt.psa.v4.DataObjectV345.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V345toV719.CConvertDevice.DataDatatoV719(objData3_5.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_4.Key()) Then
                        objData3_4.DeviceDataB02 = CType(objResult.GetDevice(objData3_4.Key()), DRADEVIO.bt.psa.v4.DataObjectV34.CDevice).DeviceDataB02.Copy

                        ' This converter is called with the app options only, without the
                        ' mono-machine flag.
                        objData4_19.DeviceDataB02 = V34toV719.CConvertDevice.DataDatatoV719(objData3_4.DeviceDataB02,
                                                                                      oAppOption)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_2_2.Key()) Then
                        objData3_2_2.DeviceDataB02 = CType(objResult.GetDevice(objData3_2_2.Key()), DRADEVIO.bt.psa.v4.DataObjectV322.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V322toV719.CConvertDevice.DataDatatoV719(objData3_2_2.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_0.Key()) Then
                        objData3_0.DeviceDataB02 = CType(objResult.GetDevice(objData3_0.Key()), DRADEVIO.bt.psa.v4.DataObjectV40.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V40toV719.CConvertDevice.DataDatatoV719(objData3_0.DeviceDataB02,
                                                                                      oAppOption)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_2.Key()) Then
                        ' From here the device types come from the v3 library. The casts below use
                        ' those v3 types, while the converters still return V719 data into
                        ' objData4_19.
                        objData3_2.DeviceDataB02 = CType(objResult.GetDevice(objData3_2.Key()), DRADEVIO.bt.psa.v3.DataObjectV32.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V32toV719.CConvertDevice.DataDatatoV719(objData3_2.DeviceDataB02,
                                                                                      oAppOption)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_1.Key()) Then
                        objData3_1.DeviceDataB02 = CType(objResult.GetDevice(objData3_1.Key()), DRADEVIO.bt.psa.v3.DataObjectV31.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V31toV719.CConvertDevice.DataDatatoV719(objData3_1.DeviceDataB02,
                                                                                      oAppOption)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_0_3.Key()) Then

                        ' The V30 converter receives the mono-machine flag, unlike the V32 and V31
                        ' converters just above.
                        objData3_0_3.DeviceDataB02 = CType(objResult.GetDevice(objData3_0_3.Key()), DRADEVIO.bt.psa.v3.DataObjectV30.CDevice).DeviceDataB02.Copy

                        objData4_19.DeviceDataB02 = V30toV719.CConvertDevice.DataDatatoV719(objData3_0_3.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)
                        For Each objAbbrHashtable As Hashtable In MakeAbbrHash(objData4_19).AbbrCollection

                            requestV3.ImportData.DeviceData.AbbrCollection.Add(objAbbrHashtable)
                        Next
                    ElseIf objResult.ContainsDevice(objData3_200.Key()) Then
                        ' Tested after all v3 and v4 keys and before the fallback on the result's
                        ' own DataObject key. The cast requires the v2 V23 device type.
                        objData3_200.DeviceDataB02 = CType(objResult.GetDevice(objData3_200.Key()), DRADEVIO.bt.psa.v2.DataObjectV23.CDevice).DeviceDataB02.Copy
                        ' Converted with the mono-machine flag. objData4_19 then holds the data
                        ' that the loop below walks.
                        objData4_19.DeviceDataB02 = V23toV719.CConvertDevice.DataDatatoV719(objData3_200.DeviceDataB02,
                                                                                      oAppOption, objDeviceInfo.IsMonoMachine)

                        ' This loop repeats the field mapping of the first branch key for key,
                        ' including the PKI rule. A change to the table layout has to be made in
                        ' all three inline loops and kept in step with MakeAbbrHash.
                        For Each objAbbr As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr In objData4_19.DeviceDataB02.Address.AbbrCollection

                            ' A fresh table per entry. Hashtable.Add would throw on a duplicate
                            ' key, and no key is added twice here.
                            Dim table = New Hashtable
                            ' Uses the same upper-case comparison as the first branch: "webdav"
                            ' becomes "WEBDAV" and stores ESendMode.WebDav, and unlisted text
                            ' stores Unknown.
                            If objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "EMAIL" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Email)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "FAX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Fax)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "IFAX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.IFax)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "SMB" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Smb)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "FTP" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Ftp)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "IPADDRESSFAX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.IPAddressFax)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "BOX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Box)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "WEBDAV" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.WebDav)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "IPFAXT38" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.IPFaxT38)
                            Else
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Unknown)
                            End If

                            ' NumberD takes the entry's AbbrNo. The remaining keys follow the same
                            ' order and sources as in the first branch.
                            table.Add(CType(EAbbrKey.NumberD, EAbbrKey), objAbbr.AbbrNo)
                            table.Add(CType(EAbbrKey.Name, EAbbrKey), objAbbr.Name)
                            table.Add(CType(EAbbrKey.Email, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo)
                            table.Add(CType(EAbbrKey.Fax, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
                            table.Add(CType(EAbbrKey.IFax, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
                            table.Add(CType(EAbbrKey.SmbHost, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.SmbMode.Host)
                            table.Add(CType(EAbbrKey.SmbPath, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder)
                            ' Same PKI rule as in the first branch: SMB user name and password are
                            ' left out while PKI mode is running.
                            If Not myParentForm.PKIModeRuning Then
                                table.Add(CType(EAbbrKey.SmbUserName, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.SmbMode.User)
                                table.Add(CType(EAbbrKey.SmbPassword, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.SmbMode.Password)
                            End If
                            table.Add(CType(EAbbrKey.FtpHost, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address)
                            table.Add(CType(EAbbrKey.FtpPath, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder)
                            table.Add(CType(EAbbrKey.FtpUserName, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User)
                            table.Add(CType(EAbbrKey.FtpPassword, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password)
                            table.Add(CType(EAbbrKey.IPAddressFaxHost, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
                            table.Add(CType(EAbbrKey.IPAddressFaxPort, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)
                            table.Add(CType(EAbbrKey.WebDAVHost, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address)
                            table.Add(CType(EAbbrKey.WebDAVPath, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder)
                            table.Add(CType(EAbbrKey.WebDAVUserName, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.WebDavMode.User)
                            table.Add(CType(EAbbrKey.WebDAVPassword, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password)
                            table.Add(CType(EAbbrKey.IPFaxT38SetLineSetting, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.LineSetting)
                            table.Add(CType(EAbbrKey.IPFaxT38TransmissionMethod, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod)
                            table.Add(CType(EAbbrKey.IPFaxT38DirectIPAddressURI, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI)
                            table.Add(CType(EAbbrKey.IPFaxT38DirectPortNumber, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber)
                            table.Add(CType(EAbbrKey.IPFaxT38SipServerSipUserName, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName)
                            table.Add(CType(EAbbrKey.IPFaxT38ConnectionMode, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)
                            table.Add(CType(EAbbrKey.Edit, EAbbrKey), objAbbr.EditFlag)
                            table.Add(CType(EAbbrKey.SearchKey, EAbbrKey), objAbbr.SearchKey)
                            ' For a bin file, this CAbbr object is the one the second pass adds to
                            ' the work list, so its converted fields are used exactly as they are.
                            table.Add(CType(EAbbrKey.Abbr, EAbbrKey), objAbbr)

                            ' Appended to the same requestV3 collection that controller.Execute
                            ' reads.
                            requestV3.ImportData.DeviceData.AbbrCollection.Add(table)
                        Next
                    ElseIf objResult.ContainsDevice(objResult.DataObject.Key()) Then
                        ' This branch matches on the key of the result's own DataObject rather
                        ' than on a fixed version. The cast requires that object to be a v2
                        ' DataObject.CDevice. Copy is applied to the converted data here, not to
                        ' the source data.
                        objData4_19.DeviceDataB02 = V20toV719.CConvertDevice.DataDatatoV719(
                                        CType(objResult.GetDevice(objResult.DataObject.Key), DRADEVIO.bt.psa.v2.DataObject.CDevice).DeviceDataB02,
                                        oAppOption, objDeviceInfo.IsMonoMachine).Copy()

                        ' Walks the converted data; each entry becomes one table, in collection
                        ' order.
                        For Each objAbbr As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr In objData4_19.DeviceDataB02.Address.AbbrCollection

                            ' New table per entry, filled with the same keys as in the first
                            ' branch.
                            Dim table = New Hashtable
                            ' Same mode mapping as above. For example, "IPFaxT38" upper-cases to
                            ' "IPFAXT38" and stores ESendMode.IPFaxT38.
                            If objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "EMAIL" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Email)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "FAX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Fax)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "IFAX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.IFax)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "SMB" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Smb)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "FTP" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Ftp)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "IPADDRESSFAX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.IPAddressFax)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "BOX" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Box)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "WEBDAV" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.WebDav)
                            ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "IPFAXT38" Then
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.IPFaxT38)
                            Else
                                table.Add(CType(EAbbrKey.Mode, EAbbrKey), ESendMode.Unknown)
                            End If

                            ' Identity, addresses and credentials follow. Every key except the two
                            ' SMB credentials is added unconditionally.
                            table.Add(CType(EAbbrKey.NumberD, EAbbrKey), objAbbr.AbbrNo)
                            table.Add(CType(EAbbrKey.Name, EAbbrKey), objAbbr.Name)
                            table.Add(CType(EAbbrKey.Email, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo)
                            table.Add(CType(EAbbrKey.Fax, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
                            table.Add(CType(EAbbrKey.IFax, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
                            table.Add(CType(EAbbrKey.SmbHost, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.SmbMode.Host)
                            table.Add(CType(EAbbrKey.SmbPath, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder)
                            ' Same PKI rule: SMB user name and password are left out while PKI
                            ' mode is running.
                            If Not myParentForm.PKIModeRuning Then
                                table.Add(CType(EAbbrKey.SmbUserName, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.SmbMode.User)
                                table.Add(CType(EAbbrKey.SmbPassword, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.SmbMode.Password)
                            End If
                            table.Add(CType(EAbbrKey.FtpHost, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address)
                            table.Add(CType(EAbbrKey.FtpPath, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder)
                            table.Add(CType(EAbbrKey.FtpUserName, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User)
                            table.Add(CType(EAbbrKey.FtpPassword, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password)
                            table.Add(CType(EAbbrKey.IPAddressFaxHost, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
                            table.Add(CType(EAbbrKey.IPAddressFaxPort, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)
                            table.Add(CType(EAbbrKey.WebDAVHost, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address)
                            table.Add(CType(EAbbrKey.WebDAVPath, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder)
                            table.Add(CType(EAbbrKey.WebDAVUserName, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.WebDavMode.User)
                            table.Add(CType(EAbbrKey.WebDAVPassword, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password)
                            table.Add(CType(EAbbrKey.IPFaxT38SetLineSetting, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.LineSetting)
                            table.Add(CType(EAbbrKey.IPFaxT38TransmissionMethod, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod)
                            table.Add(CType(EAbbrKey.IPFaxT38DirectIPAddressURI, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI)
                            table.Add(CType(EAbbrKey.IPFaxT38DirectPortNumber, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber)
                            table.Add(CType(EAbbrKey.IPFaxT38SipServerSipUserName, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName)
                            table.Add(CType(EAbbrKey.IPFaxT38ConnectionMode, EAbbrKey), objAbbr.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)
                            table.Add(CType(EAbbrKey.Edit, EAbbrKey), objAbbr.EditFlag)
                            table.Add(CType(EAbbrKey.SearchKey, EAbbrKey), objAbbr.SearchKey)
                            table.Add(CType(EAbbrKey.Abbr, EAbbrKey), objAbbr)

                            ' Once this loop ends, the If below decides whether the controller
                            ' ever sees these tables.
                            requestV3.ImportData.DeviceData.AbbrCollection.Add(table)
                        Next
                    End If
                    ' With no version key, the collected tables are never handed to the controller
                    ' and the status becomes OtherFormatFile. If none of the branches above
                    ' matched, the controller still runs, with no tables added here.
                    If objRequest.VersionKey Is Nothing OrElse "".Equals(objRequest.VersionKey) Then
                        ' The second Select turns OtherFormatFile into Message_FailedFileFormat,
                        ' and no entry is added to the device.
                        resultV3.Status = FileImportLibV40.Constant.Fixed.EStatus.OtherFormatFile
                    Else
                        ' From here resultV3 is the controller's own result. Its Status,
                        ' LimitListSelect, FileClass and DeviceData replace the values taken over
                        ' from objResult, and a Failed status from the controller ends as
                        ' Message_FailedDataLoad.
                        resultV3 = controller.Execute(requestV3)
                    End If
                ' When the first import already succeeded, the controller is not run. The second
                ' Select then works on resultV3 as filled from objResult.
                Case FileImportLibV40.Constant.Fixed.EStatus.Succeed
                    ' This path writes objData4_19.DeviceData, not DeviceDataB02 as the Failed
                    ' branches do. The conversion treats objResult.DataObject.DeviceData as v2
                    ' data, and Copy is applied to the converted result.
                    objData4_19.DeviceData =
                          V20toV719.CConvertDevice.DataDatatoV719(objResult.DataObject.DeviceData, oAppOption,
                                                                                     objDeviceInfo.IsMonoMachine).Copy()

            End Select

            ' 戻り値
            objData4_19_Work = New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
            ' Second Select on the final status. Succeed builds and merges the entries; each other
            ' listed status only chooses a message tag.
            Select Case resultV3.Status
                ' Reached either through the controller's Succeed on the Failed path, or through
                ' the first pass's Succeed taken over into resultV3.
                Case FileImportLibV40.Constant.Fixed.EStatus.Succeed
                    ' 選択開始行対応：ファイル取込
                    Select Case resultV3.LimitListSelect
                        Case ELimitListSelect.All
                            ' A LimitListSelect value matching neither Case also keeps the initial
                            ' 0.
                            intSelectrowConvert = 0
                        ' For example, with intSelectRow 5 the value 5 is handed to AddressAbbr as
                        ' the start row; under All the start row is 0.
                        Case ELimitListSelect.LimitCountFromSelectedRow
                            intSelectrowConvert = intSelectRow
                    End Select


                    'ＣＳＶファイル取込
                    Dim ipFaxFlg As Boolean = False
                    ' These flags are set only by the scan below, and each stays False when no row
                    ' needs it.
                    Dim ipAddressFaxFlg As Boolean = False
                    Dim ftpFlg As Boolean = False
                    Dim webDavFlg As Boolean = False
                    ' MFP is kept unless the option dialog is accepted with DeviceType 1. The
                    ' value only affects IP address fax rows.
                    Dim TargetModelTypeFax As TargetModelType = TargetModelType.MFP
                    ' The FTP and WebDAV option flags stay False when the dialog is not shown, for
                    ' example for a bin file or a list with no FTP or WebDAV rows. Such rows are
                    ' then built with passive, proxy and SSL turned off.
                    Dim FtpPassiveFlg As Boolean = False
                    Dim FtpProxyFlg As Boolean = False
                    Dim webDocSslFlg As Boolean = False
                    Dim webDocProxyFlg As Boolean = False


                    ' This first pass only records which send modes occur, so the dialog asks only
                    ' for the options those modes need.
                    For Each row As Object In resultV3.DeviceData.AbbrCollection
                        ' Convert.ToInt32 turns the boxed ESendMode value under the Mode key into
                        ' its number. A row without a Mode key reads back as Nothing, which
                        ' Convert.ToInt32 turns into 0.
                        Select Case Convert.ToInt32(CType(row, Hashtable)(EAbbrKey.Mode))
                            Case ESendMode.IPFax
                                ipFaxFlg = True
                            Case ESendMode.IPAddressFax
                                ipAddressFaxFlg = True
                            Case ESendMode.Ftp
                                ' FTP and WebDAV rows set flags that are passed to the option
                                ' dialog. Email, Fax, IFax, SMB, Box, IPFaxT38 and Unknown rows
                                ' set none.
                                ftpFlg = True
                            Case ESendMode.WebDav
                                webDavFlg = True
                        End Select
                    Next

                    ' The option dialog opens at most once per import. It opens only when some row
                    ' uses IP fax, IP address fax, FTP or WebDAV and the file is not a loaded bin
                    ' file. Bin-file entries are taken whole below, so these options would not be
                    ' applied to them.
                    If (ipFaxFlg Or ipAddressFaxFlg Or ftpFlg Or webDavFlg) And Not IsLoadedBinFile(resultV3.FileClass) Then
                        ' The four flags are passed to the dialog, so it is built for the modes
                        ' this file actually uses.
                        Dim ifod As New FFileImportOptionSetting(myParameterInfo, ipFaxFlg, ipAddressFaxFlg, ftpFlg, webDavFlg)
                        ' Only OK applies the choices; any other dialog result cancels the whole
                        ' import.
                        If ifod.ShowDialog(myParentForm) = Windows.Forms.DialogResult.OK Then
                            ' Only DeviceType 1 switches IP address fax entries to
                            ' TargetModelType.Other; any other value keeps MFP.
                            If ifod.DeviceType = 1 Then
                                TargetModelTypeFax = TargetModelType.Other
                            End If
                            ' One choice applies to every FTP row in the file, and the WebDAV
                            ' choices to every WebDAV row, so different rows cannot get different
                            ' settings.
                            FtpPassiveFlg = ifod.FtpPASV
                            FtpProxyFlg = ifod.FtpProxy
                            webDocSslFlg = ifod.WebDAVSsl
                            webDocProxyFlg = ifod.WebDAVProxy
                        Else
                            msgTag = "Message_CancelDataLoad"
                            ' Exit Select leaves the Select on resultV3.Status, so cancelling the
                            ' option dialog returns Message_CancelDataLoad before any entry is
                            ' built or added to the device's address book.
                            Exit Select
                        End If
                    End If
                    ' The second pass builds one V719 CAbbr per row into objData4_19_Work, in row
                    ' order.
                    For Each row As Hashtable In resultV3.DeviceData.AbbrCollection
                        ' A new entry per row, so no two rows share one CAbbr instance.
                        Dim objAbbr As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr
                        ' Rows from a non-bin file start from SetDefault(True), and only the
                        ' fields of their own send mode are filled. A mode with no Case here, such
                        ' as Box or Unknown, keeps the default send mode and gets only its name
                        ' and search key.
                        If Not IsLoadedBinFile(resultV3.FileClass) Then

                            objAbbr.SetDefault(True)
                            ' Convert.ToString turns a missing or Nothing name into an empty
                            ' string instead of failing.
                            objAbbr.Name = Convert.ToString(row(EAbbrKey.Name))
                            'Address
                            Select Case Convert.ToInt32(row(EAbbrKey.Mode))
                                ' The numeric Mode picks the Case, and the string written back is
                                ' mixed-case; for example, ESendMode.IFax is written as "Ifax".
                                ' When such an entry is turned into a table again, ToUpper makes
                                ' it "IFAX" and it maps back to ESendMode.IFax.
                                Case ESendMode.Email
                                    objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
                                    objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = Convert.ToString(row(EAbbrKey.Email))
                                Case ESendMode.Fax
                                    objAbbr.SendConfiguration.AddressInfo.SendMode = "Fax"
                                    ' Only the fax number is taken; the other address fields keep
                                    ' their SetDefault values.
                                    objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = Convert.ToString(row(EAbbrKey.Fax))
                                Case ESendMode.IFax
                                    objAbbr.SendConfiguration.AddressInfo.SendMode = "Ifax"
                                    objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo = Convert.ToString(row(EAbbrKey.IFax))
                                Case ESendMode.Smb
                                    objAbbr.SendConfiguration.AddressInfo.SendMode = "Smb"
                                    objAbbr.SendConfiguration.AddressInfo.SmbMode.Host = Convert.ToString(row(EAbbrKey.SmbHost))
                                    objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder = Convert.ToString(row(EAbbrKey.SmbPath))
                                    objAbbr.SendConfiguration.AddressInfo.SmbMode.User = Convert.ToString(row(EAbbrKey.SmbUserName))
                                    objAbbr.SendConfiguration.AddressInfo.SmbMode.Password = Convert.ToString(row(EAbbrKey.SmbPassword))
                                Case ESendMode.Ftp
                                    objAbbr.SendConfiguration.AddressInfo.SendMode = "Ftp"
                                    ' FTP rows take host, folder and credentials from the row, and
                                    ' the passive and proxy choices from the option dialog.
                                    objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address = Convert.ToString(row(EAbbrKey.FtpHost))
                                    objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder = Convert.ToString(row(EAbbrKey.FtpPath))
                                    ' An empty or missing port keeps the port set by SetDefault
                                    ' instead of writing an empty string.
                                    If Convert.ToString(row(EAbbrKey.FtpPort)) <> "" Then
                                        objAbbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo = Convert.ToString(row(EAbbrKey.FtpPort))
                                    End If
                                    objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User = Convert.ToString(row(EAbbrKey.FtpUserName))
                                    objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password = Convert.ToString(row(EAbbrKey.FtpPassword))
                                    ' Both values are False when the dialog was not shown.
                                    objAbbr.SendConfiguration.AddressInfo.FtpServerMode.IsPassive = FtpPassiveFlg
                                    objAbbr.SendConfiguration.AddressInfo.FtpServerMode.IsProxy = FtpProxyFlg
                                Case ESendMode.IPAddressFax
                                    objAbbr.SendConfiguration.AddressInfo.SendMode = "IPAddressFax"
                                    ' The host is read as text; Convert.ToString gives an empty
                                    ' string for a missing host.
                                    objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host = Convert.ToString(row(EAbbrKey.IPAddressFaxHost))
                                    Dim value As String = Convert.ToString(row(EAbbrKey.IPAddressFaxPort))
                                    ' As with FTP, an empty or missing port keeps the default from
                                    ' SetDefault.
                                    If value <> "" Then
                                        objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo = value
                                    End If
                                    ' The model is stored as the enum name: "MFP" by default, or
                                    ' "Other" when the dialog returned DeviceType 1.
                                    objAbbr.FaxConfiguration.NetworkFaxMode.Model = TargetModelTypeFax.ToString()
                                Case ESendMode.WebDav
                                    ' WebDAV rows mirror the FTP case: address, folder, optional
                                    ' port and credentials come from the row, and SSL and proxy
                                    ' come from the dialog.
                                    objAbbr.SendConfiguration.AddressInfo.SendMode = "WebDav"
                                    objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address = Convert.ToString(row(EAbbrKey.WebDAVHost))
                                    objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder = Convert.ToString(row(EAbbrKey.WebDAVPath))
                                    Dim portNumber As String = Convert.ToString(row(EAbbrKey.WebDAVPort))
                                    ' An empty or missing WebDAV port keeps the default from
                                    ' SetDefault.
                                    If portNumber <> "" Then objAbbr.SendConfiguration.AddressInfo.WebDavMode.PortNo = portNumber
                                    objAbbr.SendConfiguration.AddressInfo.WebDavMode.User = Convert.ToString(row(EAbbrKey.WebDAVUserName))
                                    objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password = Convert.ToString(row(EAbbrKey.WebDAVPassword))
                                    ' webDocSslFlg and webDocProxyFlg hold the dialog's WebDAV
                                    ' choices, or False when it was not shown.
                                    objAbbr.SendConfiguration.AddressInfo.WebDavMode.IsSsl = webDocSslFlg
                                    objAbbr.SendConfiguration.AddressInfo.WebDavMode.IsProxy = webDocProxyFlg
                                Case ESendMode.IPFaxT38
                                    ' The line setting depends on the device; the other T.38
                                    ' fields are copied from the row as text.
                                    objAbbr.SendConfiguration.AddressInfo.SendMode = "IPFaxT38"
                                    ' On a device without fax multi-line support, the line setting
                                    ' from the file is discarded and "LineNotUsed" is written.
                                    If (CheckFaxMultiLineSupport(objDeviceInfo)) Then
                                        ' The device supports multiple fax lines, so the file's
                                        ' setting is kept as it is.
                                        objAbbr.SendConfiguration.AddressInfo.IPFaxT38.LineSetting = Convert.ToString(row(EAbbrKey.IPFaxT38SetLineSetting))
                                    Else
                                        objAbbr.SendConfiguration.AddressInfo.IPFaxT38.LineSetting = "LineNotUsed"
                                    End If
                                    ' Transmission method, direct address and port, SIP user name
                                    ' and connection mode are copied as text without checks, and a
                                    ' missing key becomes an empty string.
                                    objAbbr.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod = Convert.ToString(row(EAbbrKey.IPFaxT38TransmissionMethod))
                                    objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI = Convert.ToString(row(EAbbrKey.IPFaxT38DirectIPAddressURI))
                                    objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber = Convert.ToString(row(EAbbrKey.IPFaxT38DirectPortNumber))
                                    objAbbr.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName = Convert.ToString(row(EAbbrKey.IPFaxT38SipServerSipUserName))
                                    objAbbr.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode = Convert.ToString(row(EAbbrKey.IPFaxT38ConnectionMode))
                            End Select
                            ' The search key is copied for every non-bin row, whatever its send
                            ' mode.
                            objAbbr.SearchKey = Convert.ToString(row(EAbbrKey.SearchKey))
                            ' Entries are appended in row order, so the work list follows the
                            ' order of resultV3's rows.
                            objData4_19_Work.DeviceData.Address.AbbrCollection.Add(objAbbr)

                        Else
                            'V3用の全データを入れる
                            objData4_19_Work.DeviceData.Address.AbbrCollection.Add(CType(row(EAbbrKey.Abbr), DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr))
                        End If
                    Next

                    ' The item conversion runs only for devices outside the Japan market area. It
                    ' runs on the whole list, before the SIP fax and PKI conversions.
                    If objDeviceInfo.WhatIsMyMarketArea <> MarketAreaType.Japan Then
                        ' Bin-file entries are included: the conversion sees the whole work list
                        ' as built, including entries taken unchanged from the file.
                        CAbbr.ConvertItemData(objData4_19_Work.DeviceData.Address.AbbrCollection)
                    End If

                    'ファイル内のデータにFAX送信
                    If Not resultV3.FileClass = EFileClass.v200 AndAlso
                       Not resultV3.FileClass = EFileClass.v212 AndAlso
                       objDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.IsFaxTypeSipFax AndAlso
                       objData4_19_Work.DeviceData.Address.AbbrCollection.Count > 0 AndAlso
                       objData4_19_Work.DeviceData.Address.AbbrCollection(0).WhatIsMySendMode = SendModeType.Fax Then

                        ' Reached only for files other than v200 and v212, on a device set to SIP
                        ' fax, when the first imported entry is Fax. AndAlso runs the Count > 0
                        ' test before index 0 is read, so an empty list never opens this dialog.
                        ' Only the first entry decides, but the chosen conversion applies to the
                        ' whole list.
                        Dim ifod As New FFaxOptionSetting(myParameterInfo)
                        ' Only OK goes on to read the chosen mode and device type.
                        If ifod.ShowDialog(myParentForm) = Windows.Forms.DialogResult.OK Then
                            ' Both choices are read from the dialog; deviceType matters only when
                            ' the chosen mode converts the list.
                            Dim sendMode As SendModeType = ifod.SendMode
                            Dim deviceType As TargetModelType = ifod.DeviceType
                            ' Only an IP fax T.38 choice converts the entries. Any other choice
                            ' keeps them as Fax, and the import goes on.
                            If SendModeType.IPFaxT38 = sendMode Then
                                ' Every entry in the work list is passed, not only the Fax ones.
                                ' How non-Fax entries are treated is decided inside
                                ' ConvertSendMode.
                                CAbbr.ConvertSendMode(objData4_19_Work.DeviceData.Address.AbbrCollection, sendMode, deviceType)
                            End If
                        Else
                            msgTag = "Message_CancelDataLoad"
                            ' This Exit Select also leaves the status Select. The entries already
                            ' built in objData4_19_Work are dropped and AddressAbbr is never
                            ' called, so the device's address book stays as it was.
                            Exit Select
                        End If
                    End If

                    '暗号化メール送信機能が使用中の場合にファイル取込みで形式SMB→暗号化送信、形式Email→メール送信として取り込む
                    If resultV3.FileClass = EFileClass.v200 AndAlso myParentForm.PKIModeRuning Then
                        ' Runs after the SIP fax step and only for v200 files, which the SIP fax
                        ' step never handles.
                        Call CAbbr.ConvertSendMode4PKI(objData4_19_Work.DeviceData.Address.AbbrCollection)
                    End If

                    ' フォームに登録する
                    If CAbbr.AddressAbbr(objData4_19_Work.DeviceData.Address.AbbrCollection,
                                         objDeviceInfo.DeviceData.Address.AbbrCollection,
                                         intSelectrowConvert, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo),
                                         objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction,
                                         objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting) > 0 Then
                        ' A positive return from AddressAbbr counts as success and leaves the
                        ' message tag empty; zero or less gives Message_FailedDataLoad. The start
                        ' row passed in is 0 unless the list limit was LimitCountFromSelectedRow.
                        msgTag = ""
                    Else
                        ' This is the same tag as a Failed status, so the caller cannot tell a
                        ' failed merge from a failed import by the tag alone.
                        msgTag = "Message_FailedDataLoad"
                    End If
                ' Cancel can come from the first pass or from the controller. It gives the same
                ' tag as cancelling either option dialog.
                Case FileImportLibV40.Constant.Fixed.EStatus.Cancel
                    msgTag = "Message_CancelDataLoad"
                ' Failed reaches this Case only from the controller. On the Failed path, the
                ' status is either replaced by the controller's result or set to OtherFormatFile.
                Case FileImportLibV40.Constant.Fixed.EStatus.Failed
                    msgTag = "Message_FailedDataLoad"
                ' EmptyFile, NullDataFile and the remaining statuses each map to their own tag and
                ' add nothing to the device.
                Case FileImportLibV40.Constant.Fixed.EStatus.EmptyFile
                    msgTag = "Message_FailedFileEmpty"
                Case FileImportLibV40.Constant.Fixed.EStatus.NullDataFile
                    msgTag = "Message_FailedFileDataNothing"
                ' Also reached when the Failed path found no version key in objRequest.
                Case FileImportLibV40.Constant.Fixed.EStatus.OtherFormatFile
                    msgTag = "Message_FailedFileFormat"
                Case FileImportLibV40.Constant.Fixed.EStatus.UnselectedFile
                    msgTag = "Message_FailedFileSelect"
                Case FileImportLibV40.Constant.Fixed.EStatus.UnexportFile
                    msgTag = "Message_FailedFileUsing"
                Case FileImportLibV40.Constant.Fixed.EStatus.UnmatchPasswordFile
                    msgTag = "Message_FailedFileUnmatchPassword"
                Case FileImportLibV40.Constant.Fixed.EStatus.UnsupportFormatFile
                    msgTag = "Message_FailedFileUnsuportedFormat"

            End Select

            ' An empty tag means success. A status with no Case above also returns an empty tag.
            Return msgTag
        End Function

    End Class
End Namespace
