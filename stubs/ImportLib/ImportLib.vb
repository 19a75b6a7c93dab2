' Stand-in for the maker's import libraries FileImportLib, FileImportLibV32, FileImportLibV40, OldDeviceFileImport
' and DeviceImportLib (this one source is compiled into each, under the library's namespace as root namespace): the request a plugin fills, the
' controller that runs the import, and the result it reads. file import: a "file" import reads a
' CSV file (first line: the names of the columns; each entry comes back as a Hashtable keyed by the
' library's EAbbrKey / EUserKey / ETrackKey for the columns so named, and as a V719 item whose members
' named by the columns' dotted paths, e.g. SendConfiguration.AddressInfo.MailAddress, are filled),
' a "device" import reads another device of the stand-in device
' (SdkLibV719). The entries come back as a V719 device (Result.DataObject, and by its key).
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports V719 = DRADEVIO.bt.psa.v4.DataObjectV719

Namespace Constant.Fixed
        ''' <summary>Each library names the outcomes its own way; every name of one outcome has its value.</summary>
        Public Enum EStatus
            Success = 0
            OK = 0
            Succeed = 0
            ySuccess = 0
            Successful = 0
            ESTATUS_SUCCESS = 0
            Cancel = 1
            CancelByUser = 1
            yCancel = 1
            Canceld = 1
            CanceldFileLoad = 1
            ESTATUS_CANCEL = 1
            NG = 2
            FAILED = 2
            yError = 2
            Failure = 2
            NgResourceUnknown = 2
            ESTATUS_FAILED = 2
            FileFormatError = 3
            ERROR_FILE_FORMAT = 3
            OtherFormatFile = 3
            FileEmpty = 4
            ERROR_FILE_EMPTY = 4
            EmptyFile = 4
            NoFileData = 4
            FileDataNothing = 5
            ERROR_FILE_DATA_NOTHING = 5
            NullDataFile = 5
            NothingData = 5
            FileNothing = 6
            ERROR_FILE_SELECT = 6
            UnselectedFile = 6
            FileUsing = 7
            ERROR_FILE_USING = 7
            UnexportFile = 7
            OnUsingDataImportFile = 7
            FilePasswordError = 8
            ERROR_FILE_UNMATCH_PASSWORD = 8
            UnmatchPasswordFile = 8
            UnmatchDataPasswordError = 8
            UnsuportedFormat = 9
            ERROR_FILE_UNSUPORTED_FORMAT = 9
            UnsupportFormatFile = 9
            UnsuportedFileDataError = 9
        End Enum
        Public Enum ELimit
            All
            Non
            LimitRowCount
            ySelect
            yMaxRow
            IgnoreLimit
            Valid
            ELIMIT_COMP
            ELIMIT_UNCOMP
        End Enum
        ''' <summary>Where imported entries go: from the head of the list, or from the selected row (each name of one has its value).</summary>
        Public Enum ELimitListSelect
            StartRow = 0
            Non = 0
            All = 0
            yStartRow = 0
            [Off] = 0
            ELIMITLISTSELECT_COMP = 0
            Head = 0
            [Select] = 1
            LimitCountFromSelectedRow = 1
            ySelectRow = 1
            [On] = 1
            ELIMITLISTSELECT_SELECTROW = 1
        End Enum
        Public Enum EImportItem
            All
            Address
            TrackMode
            AbbrOnly
            Abbr
            Track
            Users
            EIMPORT_ITEM_ABBR
            EIMPORT_ITEM_USER
            EIMPORT_ITEM_TRACK
            Abbreviation
        End Enum
        Public Enum EFileClass
            Hdd
            Bin
            v200
            v212
            BinaryFile
            EFILECLASS_DEVICE_BIN
        End Enum
        Public Enum ESendMode
            Email
            Smb
            Non
            Unknown
            Fax
            IFax
            Ftp
            IPAddressFax
            Box
            WebDav
            IPFaxT38
            IPFax
            [None]
        End Enum
        Public Enum EAuthType
            Device
            Server
            DeviceAndServer
            NoUse
            [Nothing]
        End Enum
        Public Enum ETrackType
            Un
            [ON]
            ID
            Pw
            US
            UserName_Password
            Track_Password
            Password
            [Nothing]
        End Enum
        Public Enum EAbbrKey
            SendMode
            AbbrNo
            Name
            MailAddress
            Fax
            IFax
            FolderPath
            FolderFullPath
            LoginName
            Password
            FTPServer
            FTPFolder
            FTPLoginName
            FTPPassword
            FaxDirectHost
            FaxDirectPortNo
            WebDAVServer
            WebDAVFolder
            WebDAVLoginName
            WebDAVPassword
            FaxIP_LineSet
            FaxIP_TransMethod
            FaxIP_Direct_AddressURI
            FaxIP_Direct_Port
            FaxIP_Server_SipName
            FaxIP_ConnMode
            EditFlag
            SearchKey
            AbbrObject
            Mode
            NumberD
            Email
            SmbHost
            SmbPath
            SmbUserName
            SmbPassword
            FtpHost
            FtpPath
            FtpUserName
            IPAddressFaxHost
            IPAddressFaxPort
            WebDAVHost
            WebDAVPath
            WebDAVUserName
            IPFaxT38SetLineSetting
            IPFaxT38TransmissionMethod
            IPFaxT38DirectIPAddressURI
            IPFaxT38DirectPortNumber
            IPFaxT38SipServerSipUserName
            IPFaxT38ConnectionMode
            [Edit]
            Abbr
            FtpPort
            WebDAVPort
            eName
            eSendMode
            eSearchKey
            eToMailAddress
            eCertBinaryFile
            eCertFileSize
            eAddressType
            EABBRKEY_NAME
            EABBRKEY_SENDMODE
            EABBRKEY_SEARCHKEY
            EABBRKEY_TO
            EABBRKEY_CERTDATA
            EABBRKEY_CERTSIZE
            EABBRKEY_ADDTYPE
            EABBRKEY_FAX
            EABBRKEY_IFAXADDRESS
            No
            EmailAddress
            FaxNumber
            IFaxAddress
            SmbServerName
            SmbFolder
            FTPServerName
            IpAddressNumber
            WebDavServerName
            IPFaxT38LineSetting
            IPFaxT38DirectMethodIPAddressURI
            IPFaxT38DirectMethodPortNumber
            IPFaxT38SipServerMethodSipUserName
            objAbbr
        End Enum
        Public Enum EUserKey
            UserName
            Password
            Email
            TrackingID
            [Delete]
            ObjUser
            IcCard
            ServerName
            CardType
            EUSERKEY_USERNAME
            EUSERKEY_PASSWORD
            EUSERKEY_ADDRESS
            EUSERKEY_TRACKNAME
            UserPassword
            UserMailAddress
            TrackName
            EditFlag
            User
            CardInfo
        End Enum
        Public Enum ETrackKey
            TrackName
            TrackPassword
            TrackID
            EditFlg
            SrcData
            ETRACKKEY_TRACKNAME
            ETRACKKEY_TRACKPASSWORD
            ETRACKKEY_TRACKINFO
            TrackInfo
            EditFlag
            Track
        End Enum
        Public Enum ECardType
            LeastRecentlyUsed
            ExtraCardType_143
            USB_CARDTYPE
            ExtraCardType_117
            [NONE]
            AsukaCBPRLG
            FelicaPrivate
            Felica
            Mifare
            FcfCampus
            FcfGeneral
            Ssfc
            Hid
            HidIClass
            MifarePid
            Multiple
            Android
            ExtraCardType_120
            ExtraCardType_121
            ExtraCardType_122
            Multi
            MifareID
            HIDICodeOrHIDICLASS
            [Private]
            AndroidHCE
            ExtraCardType_100
            ExtraCardType_101
            ExtraCardType_102
            ExtraCardType_103
            ExtraCardType_104
            ExtraCardType_105
            ExtraCardType_106
            ExtraCardType_107
            ExtraCardType_108
            ExtraCardType_109
            ExtraCardType_110
            ExtraCardType_111
            ExtraCardType_112
            ExtraCardType_113
            ExtraCardType_114
            ExtraCardType_115
            ExtraCardType_116
            ExtraCardType_118
            ExtraCardType_119
            ExtraCardType_123
            ExtraCardType_124
            ExtraCardType_125
            ExtraCardType_126
            ExtraCardType_127
            ExtraCardType_128
            ExtraCardType_129
            ExtraCardType_130
            ExtraCardType_131
            ExtraCardType_132
            ExtraCardType_133
            ExtraCardType_134
            ExtraCardType_135
            ExtraCardType_136
            ExtraCardType_137
            ExtraCardType_138
            ExtraCardType_139
            ExtraCardType_140
            ExtraCardType_141
            ExtraCardType_142
            ExtraCardType_144
            ExtraCardType_145
            ExtraCardType_146
            ExtraCardType_147
            ExtraCardType_148
            ExtraCardType_149
            ExtraCardType_150
            ExtraCardType_151
            ExtraCardType_152
            ExtraCardType_153
            ExtraCardType_154
            ExtraCardType_155
            ExtraCardType_156
            ExtraCardType_157
            ExtraCardType_158
            ExtraCardType_159
            ExtraCardType_160
            ExtraCardType_161
            ExtraCardType_162
            ExtraCardType_163
            ExtraCardType_164
            ExtraCardType_165
            ExtraCardType_166
            ExtraCardType_167
            ExtraCardType_168
            ExtraCardType_169
            ExtraCardType_170
            ExtraCardType_171
            ExtraCardType_172
            ExtraCardType_173
            ExtraCardType_174
            ExtraCardType_175
            ExtraCardType_176
            ExtraCardType_177
            ExtraCardType_178
            ExtraCardType_179
            ExtraCardType_180
            ExtraCardType_181
            ExtraCardType_182
            ExtraCardType_183
            ExtraCardType_184
            ExtraCardType_185
            ExtraCardType_186
            ExtraCardType_187
            ExtraCardType_188
            ExtraCardType_189
            ExtraCardType_190
            ExtraCardType_191
            ExtraCardType_192
            ExtraCardType_193
            ExtraCardType_194
            ExtraCardType_195
            ExtraCardType_196
            ExtraCardType_197
            ExtraCardType_198
            ExtraCardType_199
            ExtraCardType_200
            ExtraCardType_201
            ExtraCardType_202
            ExtraCardType_203
            ExtraCardType_204
            ExtraCardType_205
            ExtraCardType_206
            ExtraCardType_207
            ExtraCardType_208
            ExtraCardType_209
            ExtraCardType_210
            ExtraCardType_211
            ExtraCardType_212
            ExtraCardType_213
            ExtraCardType_214
            ExtraCardType_215
            ExtraCardType_216
            ExtraCardType_217
            ExtraCardType_218
            ExtraCardType_219
            ExtraCardType_220
            ExtraCardType_221
            ExtraCardType_222
            ExtraCardType_223
            ExtraCardType_224
            ExtraCardType_225
            ExtraCardType_226
            ExtraCardType_227
            ExtraCardType_228
            ExtraCardType_229
            ExtraCardType_230
            ExtraCardType_231
            ExtraCardType_232
            ExtraCardType_233
            ExtraCardType_234
            ExtraCardType_235
            ExtraCardType_236
            ExtraCardType_237
            ExtraCardType_238
            ExtraCardType_239
            ExtraCardType_240
            ExtraCardType_241
            ExtraCardType_242
            ExtraCardType_243
            ExtraCardType_244
            ExtraCardType_245
            ExtraCardType_246
            ExtraCardType_247
            ExtraCardType_248
            ExtraCardType_249
            ExtraCardType_250
            ExtraCardType_251
            ExtraCardType_252
            ExtraCardType_253
            ExtraCardType_254
            ExtraCardType_255
        End Enum
End Namespace

Namespace Data.Info.Parameter
    Public Class CCommonSetting
        Public Property ParentForm As Form
        Public Property MessageBoxTitle As String = ""
        Public Property HelpPath As String = ""
        Public Property IsJapan As Boolean
    End Class

    ''' <summary>Imported entries, one Hashtable each, keyed by the library's EAbbrKey / EUserKey / ETrackKey.</summary>
    Public Class CDeviceData
        Public Property AbbrCollection As New ArrayList
        Public Property UserCollection As New ArrayList
        Public Property TrackCollection As New ArrayList
        Public Property TrackType As Object
        Public Property AuthType As Object
    End Class
End Namespace

Namespace Data
    Public Class CImportLimitSetting
        Public Property Limit As Constant.Fixed.ELimit
        Public Property ListStartRowCount As Integer
        Public Property ListSelectRowCount As Integer
        Public Property LimitMaxRowCount As Integer
    End Class

    Public Class CSendModeOptions
        Public Property Email As Boolean = True
        Public Property IFax As Boolean = True
        Public Property Fax As Boolean = True
        Public Property FAX2Support As Boolean
        Public Property Ftp As Boolean = True
        Public Property Smb As Boolean = True
        Public Property WebDav As Boolean = True
        Public Property IPAddressFax As Boolean = True
        Public Property IPFaxT38 As Boolean = True
        Public Property Scanner As Boolean
        Public Property IsJapan As Boolean
    End Class

    Public Class CAbbrRequestItems
        Public Property SendModeOptions As New CSendModeOptions
        Public Property AutoChange As Boolean
    End Class

    Public Class CUserRequestItems
        Public Property TrackOnWith As Boolean
        Public Property KeyList As New ArrayList
        Public Property AuthTypeServer As Boolean
    End Class

    Public Class CTrackRequestItems
        Public Property TrackTypePassword As Boolean
        Public Property KeyList As New ArrayList
    End Class

    Public Class CImportData
        Public Property DeviceData As New Info.Parameter.CDeviceData
    End Class

    Public Class CRequest
        Public Property CommonSetting As New Info.Parameter.CCommonSetting
        Public Property ImportLimitSetting As New CImportLimitSetting
        Public Property ImportItem As Constant.Fixed.EImportItem
        Public Property AbbrRequestItems As New CAbbrRequestItems
        Public Property UserRequestItems As New CUserRequestItems
        Public Property TrackRequestItems As New CTrackRequestItems
        Public Property ImportData As New CImportData
        ''' <summary>The data version's key of the device the entries are for (the plugin hands its CDevice.Key).</summary>
        Public Property VersionKey As Object = ""
        Public Property IsPKIMode As Boolean
        ''' <summary>Card imports: the card type the card IDs are for, and whether card IDs are read.</summary>
        Public Property CardType As Constant.Fixed.ECardType
        Public Property IsImportCardId As Boolean
        ''' <summary>The file to read (file imports); asked for with a dialog when empty.</summary>
        Public Property FileName As String = ""
        ''' <summary>The device to read (device import); asked for when empty.</summary>
        Public Property HostAddress As String = ""

        ''' <summary>Takes over the same-named settings of another import library's request.</summary>
        Public Sub SetV3DataObject(ByVal source As Object)
            CImportCommon.CopySameNamed(source, Me)
        End Sub
    End Class

    Public Class CResult
        Private ReadOnly m_Devices As New Dictionary(Of String, Object)
        Public Property Status As Constant.Fixed.EStatus
        Public Property LimitListSelect As Constant.Fixed.ELimitListSelect
        Public Property FileClass As Constant.Fixed.EFileClass
#If FILE_IMPORT_V2 Then
        Public Property DataObject As DRADEVIO.bt.psa.v2.DataObject.CDevice
#Else
        Public Property DataObject As Object
#End If
        Public Property DeviceData As New Info.Parameter.CDeviceData

        Public Function ContainsDevice(ByVal key As Object) As Boolean
            Return m_Devices.ContainsKey(Convert.ToString(key))
        End Function

        Public Function GetDevice(ByVal key As Object) As Object
            Dim d As Object = Nothing
            m_Devices.TryGetValue(Convert.ToString(key), d)
            Return d
        End Function

        Public Sub AddDevice(ByVal device As DRADEVIO.bt.psa.v2.DataObject.IDevice)
            m_Devices(Convert.ToString(device.Key())) = device
        End Sub

        Public Sub SetV3DataObject(ByVal source As Object)
            CImportCommon.CopySameNamed(source, Me)
            ' The entries come keyed by the other library's key enums; this library reads them by its own.
            DeviceData.AbbrCollection = CImportCommon.OwnKeys(DeviceData.AbbrCollection, GetType(Constant.Fixed.EAbbrKey))
            DeviceData.UserCollection = CImportCommon.OwnKeys(DeviceData.UserCollection, GetType(Constant.Fixed.EUserKey))
            DeviceData.TrackCollection = CImportCommon.OwnKeys(DeviceData.TrackCollection, GetType(Constant.Fixed.ETrackKey))
            Dim r As Object = source
            If r IsNot Nothing AndAlso r.GetType().GetMethod("GetDevice") IsNot Nothing Then
                Dim key As String = Convert.ToString(New V719.CDevice().Key())
                If CBool(CallByName(r, "ContainsDevice", CallType.Method, key)) Then m_Devices(key) = CallByName(r, "GetDevice", CallType.Method, key)
            End If
        End Sub
    End Class

    ''' <summary>A file that can not be imported, with the status that tells why.</summary>
    Friend Class CImportFileException
        Inherits Exception
        Public ReadOnly Status As Constant.Fixed.EStatus
        Public Sub New(ByVal _Status As Constant.Fixed.EStatus)
            MyBase.New(_Status.ToString())
            Status = _Status
        End Sub
    End Class

    Friend NotInheritable Class CImportCommon
        ''' <summary>Copies the same-named readable values of source into target (objects member by member).</summary>
        Public Shared Sub CopySameNamed(ByVal source As Object, ByVal target As Object)
            If source Is Nothing OrElse target Is Nothing Then Return
            For Each p As MemberInfo In V719.CDataObjectUtil.ValueMembers(target.GetType())
                Dim sp As MemberInfo = V719.CDataObjectUtil.ValueMember(source.GetType(), p.Name)
                If sp Is Nothing OrElse (TypeOf sp Is PropertyInfo AndAlso (Not CType(sp, PropertyInfo).CanRead OrElse CType(sp, PropertyInfo).GetIndexParameters().Length > 0)) Then Continue For
                Dim v As Object = V719.CDataObjectUtil.ValueOf(sp, source)
                If v Is Nothing Then Continue For
                Dim t As Type = V719.CDataObjectUtil.TypeOfValue(p)
                If t.IsAssignableFrom(v.GetType()) Then
                    V719.CDataObjectUtil.SetValueOf(p, target, v)
                ElseIf t.IsEnum Then
                    Dim names As String() = [Enum].GetNames(t)
                    Dim n As String = v.ToString()
                    If names.Contains(n, StringComparer.OrdinalIgnoreCase) Then V719.CDataObjectUtil.SetValueOf(p, target, [Enum].Parse(t, n, True))
                ElseIf t.IsClass AndAlso t IsNot GetType(String) Then
                    CopySameNamed(v, V719.CDataObjectUtil.ValueOf(p, target))
                End If
            Next
        End Sub

        ''' <summary>A column named "path|Key" fills the item's member at path and the entry's Key; a plain name is both.</summary>
        Public Shared Function ColumnPath(ByVal column As String) As String
            Return column.Split("|"c)(0).Trim()
        End Function

        Public Shared Function ColumnKey(ByVal column As String) As String
            Dim parts As String() = column.Split("|"c)
            Return parts(parts.Length - 1).Trim()
        End Function

        Private Const AddressInfo As String = "SendConfiguration.AddressInfo."

        ''' <summary>The address list export's columns from the fourth on, in its order, each block led by its send mode.</summary>
        Private Shared ReadOnly AbbrTabColumns As String()() = {
            New String() {"Fax", AddressInfo & "FaxMode.PhoneNumber|Fax"},
            New String() {"IPAddressFax", AddressInfo & "IPAddressFaxMode.Host|IPAddressFaxHost", AddressInfo & "IPAddressFaxMode.PortNo|IPAddressFaxPort"},
            New String() {"Ifax", AddressInfo & "IfaxMode.ToInfo|IFax"},
            New String() {"Email", AddressInfo & "EmailMode.ToInfo|Email"},
            New String() {"Smb", AddressInfo & "SmbMode.Host|SmbHost", AddressInfo & "SmbMode.Folder|SmbPath", AddressInfo & "SmbMode.User|SmbUserName", AddressInfo & "SmbMode.Password|SmbPassword"},
            New String() {"Ftp", AddressInfo & "FtpServerMode.Address|FtpHost", AddressInfo & "FtpServerMode.Folder|FtpPath", AddressInfo & "FtpServerMode.PortNo|FtpPort", AddressInfo & "FtpServerMode.User|FtpUserName", AddressInfo & "FtpServerMode.Password|FtpPassword"},
            New String() {"WebDav", AddressInfo & "WebDavMode.Address|WebDAVHost", AddressInfo & "WebDavMode.Folder|WebDAVPath", AddressInfo & "WebDavMode.PortNo|WebDAVPort", AddressInfo & "WebDavMode.User|WebDAVUserName", AddressInfo & "WebDavMode.Password|WebDAVPassword"},
            New String() {"IPFaxT38", AddressInfo & "IPFaxT38.LineSetting|IPFaxT38SetLineSetting", AddressInfo & "IPFaxT38.TransmissionMethod|IPFaxT38TransmissionMethod", AddressInfo & "IPFaxT38.DirectMethod.IPAddressURI|IPFaxT38DirectIPAddressURI", AddressInfo & "IPFaxT38.DirectMethod.PortNumber|IPFaxT38DirectPortNumber", AddressInfo & "IPFaxT38.SipServerMethod.SipUserName|IPFaxT38SipServerSipUserName", AddressInfo & "IPFaxT38.ConnectionMode|IPFaxT38ConnectionMode"},
            New String() {"Box", AddressInfo & "BoxMode.Name|BoxName"}}

        Private Shared ReadOnly LimitNames As String() = {"TotalPrint", "ColorPrint", "BwPrint"}

        ''' <summary>
        ''' The columns of a plugin's list export (tab text) in their fixed order, as "path|Key":
        ''' address (name, send mode, search key, then each send mode's columns), user (name, the
        ''' server name when the file has that column, mail address) and track (name, or password
        ''' and name), each followed by the three print limits and whether each is on; the
        ''' counters after the limits are not imported.
        ''' </summary>
        Public Shared Function TabTextColumns(ByVal kind As String, ByVal count As Integer, ByVal trackPassword As Boolean) As List(Of String)
            Dim ret As New List(Of String)
            Dim owner As String = "TrackSetting."
            If kind.Contains("user") Then
                owner = "AuthUserSetting."
                ret.Add("AuthUserSetting.UserName|UserName")
                ' The user export has 43 columns (name, address, three limits, 38 counters), one more with the server name.
                If count > 43 Then ret.Add("AuthUserSetting.ServerName|ServerName")
                ret.Add("AuthUserSetting.Address|Email")
            ElseIf kind.Contains("track") Then
                If trackPassword Then ret.AddRange({"TrackSetting.TrackPassword|TrackPassword", "TrackSetting.TrackInfo|TrackID"}) Else ret.Add("TrackSetting.TrackName|TrackName")
            Else
                ret.AddRange({"Name|Name", AddressInfo & "SendMode|Mode", "SearchKey|SearchKey"})
                For Each block As String() In AbbrTabColumns
                    ret.AddRange(block.Skip(1))
                Next
                Return ret
            End If
            For Each n As String In LimitNames
                ret.Add(owner & n & ".Limit")
            Next
            For Each n As String In LimitNames
                ret.Add(owner & n & ".IsLimitOn")
            Next
            Return ret
        End Function

        ''' <summary>
        ''' One row of a list export, its values in the order of TabTextColumns. An address row's
        ''' send mode (the export writes its display text) is the block of columns the row fills;
        ''' a limit that is no number (the export's "no limit" text) is off.
        ''' </summary>
        Public Shared Function TabTextRow(ByVal kind As String, ByVal line As String, ByVal columns As List(Of String)) As List(Of String)
            Dim f As List(Of String) = line.Split(ControlChars.Tab).ToList()
            If kind.Contains("user") OrElse kind.Contains("track") Then
                Dim first As Integer = columns.Count - 2 * LimitNames.Length
                Dim ret As List(Of String) = f.Take(first).ToList()
                Dim onOff As New List(Of String)
                For i As Integer = first To first + LimitNames.Length - 1
                    Dim n As Long
                    Dim value As String = If(i < f.Count, f(i), "")
                    Dim isOn As Boolean = Long.TryParse(value, n)
                    ret.Add(If(isOn, value, ""))
                    onOff.Add(isOn.ToString())
                Next
                ret.AddRange(onOff)
                Return ret
            End If
            Dim col As Integer = 3
            Dim mode As String = ""
            For Each block As String() In AbbrTabColumns
                For c As Integer = col To Math.Min(col + block.Length - 2, f.Count - 1)
                    If mode = "" AndAlso f(c) <> "" Then mode = block(0)
                Next
                col += block.Length - 1
            Next
            If f.Count > 1 Then f(1) = mode
            ' The box column reads "ID:Name" when the box has an ID.
            If mode = "Box" AndAlso f.Count > 28 AndAlso f(28).Contains(":") Then f(28) = f(28).Substring(f(28).IndexOf(":"c) + 1)
            Return f
        End Function

        ''' <summary>The entries again, each keyed by keyType's member of the same name (a send mode value likewise becomes this library's).</summary>
        Public Shared Function OwnKeys(ByVal rows As ArrayList, ByVal keyType As Type) As ArrayList
            Dim ret As New ArrayList
            For Each row As Object In rows
                Dim table As Hashtable = TryCast(row, Hashtable)
                If table Is Nothing Then
                    ret.Add(row)
                    Continue For
                End If
                Dim own As New Hashtable
                For Each e As DictionaryEntry In table
                    Dim key As Object = e.Key
                    If key IsNot Nothing AndAlso key.GetType().IsEnum AndAlso key.GetType() IsNot keyType AndAlso [Enum].IsDefined(keyType, key.ToString()) Then key = [Enum].Parse(keyType, key.ToString())
                    Dim value As Object = e.Value
                    If value IsNot Nothing AndAlso value.GetType().IsEnum AndAlso value.GetType().Name = "ESendMode" AndAlso value.GetType() IsNot GetType(Constant.Fixed.ESendMode) Then value = EnumValue(GetType(Constant.Fixed.ESendMode), value.ToString())
                    own(key) = value
                Next
                ret.Add(own)
            Next
            Return ret
        End Function

        ''' <summary>The enum value of the first of the names the enum has.</summary>
        Public Shared Function EnumValue(ByVal t As Type, ParamArray names As String()) As Object
            For Each n As String In names
                For Each e As String In [Enum].GetNames(t)
                    If String.Equals(e, n, StringComparison.OrdinalIgnoreCase) Then Return [Enum].Parse(t, e)
                Next
            Next
            Return [Enum].ToObject(t, 0)
        End Function

        Public Shared Function SplitCsv(ByVal line As String) As List(Of String)
            Dim ret As New List(Of String)
            Dim sb As New System.Text.StringBuilder
            Dim inQ As Boolean = False
            Dim i As Integer = 0
            While i < line.Length
                Dim c As Char = line(i)
                If inQ Then
                    If c = """"c AndAlso i + 1 < line.Length AndAlso line(i + 1) = """"c Then
                        sb.Append(""""c) : i += 1
                    ElseIf c = """"c Then
                        inQ = False
                    Else
                        sb.Append(c)
                    End If
                ElseIf c = """"c Then
                    inQ = True
                ElseIf c = ","c Then
                    ret.Add(sb.ToString()) : sb.Clear()
                Else
                    sb.Append(c)
                End If
                i += 1
            End While
            ret.Add(sb.ToString())
            Return ret
        End Function

        ''' <summary>Sets the member at a dotted path (objects on the way must exist).</summary>
        Public Shared Sub SetPath(ByVal item As Object, ByVal path As String, ByVal value As String)
            Dim parts As String() = path.Split("."c)
            Dim o As Object = item
            For i As Integer = 0 To parts.Length - 2
                Dim p0 As MemberInfo = V719.CDataObjectUtil.ValueMember(o.GetType(), parts(i))
                If p0 Is Nothing Then Return
                o = V719.CDataObjectUtil.ValueOf(p0, o)
                If o Is Nothing Then Return
            Next
            Dim p As MemberInfo = V719.CDataObjectUtil.ValueMembers(o.GetType()).FirstOrDefault(Function(m) m.Name = parts(parts.Length - 1))
            If p Is Nothing Then Return
            Dim t As Type = V719.CDataObjectUtil.TypeOfValue(p)
            If t Is GetType(String) Then
                V719.CDataObjectUtil.SetValueOf(p, o, value)
            ElseIf t.IsEnum Then
                V719.CDataObjectUtil.SetValueOf(p, o, EnumValue(t, value))
            ElseIf t Is GetType(Boolean) Then
                V719.CDataObjectUtil.SetValueOf(p, o, value.Equals("true", StringComparison.OrdinalIgnoreCase) OrElse value = "1" OrElse value.Equals("on", StringComparison.OrdinalIgnoreCase))
            ElseIf value <> "" Then
                V719.CDataObjectUtil.SetValueOf(p, o, Convert.ChangeType(value, t, Globalization.CultureInfo.InvariantCulture))
            End If
        End Sub
    End Class
End Namespace

#If DEVICE_IMPORT Then
    Public Class CDeviceImportController
#ElseIf OLD_DEVICE_IMPORT Then
    Public Class COldDeviceFileImportController
#Else
    Public Class CFileImportController
#End If
        Private m_Rows As New Data.Info.Parameter.CDeviceData
        Public Property Request As New Data.CRequest
        Public Property Result As New Data.CResult

        Private m_ReadDevice As V719.CDevice
        Private m_FileName As String = ""

        ''' <summary>
        ''' Asks for the file to import (Request.FileName when set) and reads it into importData;
        ''' False when none was chosen. Execute then imports that file.
        ''' </summary>
        Public Function setImportFile(ByVal parentForm As Form, ByVal importData As Data.CImportData) As Boolean
            Request.CommonSetting.ParentForm = If(parentForm, Request.CommonSetting.ParentForm)
            Try
                m_ReadDevice = ReadFile()
            Catch ex As Data.CImportFileException
                ' A file was chosen; Execute tells why it can not be imported.
                Return True
            End Try
            If m_ReadDevice Is Nothing Then Return False
            If importData IsNot Nothing Then importData.DeviceData = m_Rows
            Return True
        End Function

        Public Function Execute(ByVal _Request As Data.CRequest) As Data.CResult
            Request = _Request
            Return Execute()
        End Function

        ''' <summary>Runs the import and returns its Result; Result.Status tells success, cancel or failure.</summary>
        Public Function Execute() As Data.CResult
            Result = New Data.CResult
            Try
                #If DEVICE_IMPORT Then
                Dim device As V719.CDevice = If(m_ReadDevice, ReadDevice())
#Else
                ' A file chosen by setImportFile is read again here, under the request the plugin has handed over since (kind, limits).
                Dim device As V719.CDevice = ReadFile()
#End If
                If device Is Nothing Then
                    Result.Status = Constant.Fixed.EStatus.Cancel
                    Return Result
                End If
                device.DeviceDataB02 = device.DeviceData.Copy()
#If FILE_IMPORT_V2 Then
                ' This library hands its entries over in the V20 format (its own data version).
                Dim deviceV20 As DRADEVIO.bt.psa.v2.DataObject.CDevice = CType(DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV20.CConvertDevice.DeviceToV20(device), DRADEVIO.bt.psa.v2.DataObject.CDevice)
                Result.DataObject = deviceV20
                Result.AddDevice(deviceV20)
#Else
                Result.DataObject = device
#End If
                Result.AddDevice(device)
                Result.DeviceData = m_Rows
                Dim selectRow As Boolean = Request.ImportLimitSetting.Limit.ToString().IndexOf("select", StringComparison.OrdinalIgnoreCase) >= 0
                Result.LimitListSelect = If(selectRow, Constant.Fixed.ELimitListSelect.Select, Constant.Fixed.ELimitListSelect.Head)
                Result.Status = Constant.Fixed.EStatus.Success
            Catch ex As Data.CImportFileException
#If OLD_DEVICE_IMPORT Then
                ' This library tells only success, cancel and failure.
                Result.Status = Constant.Fixed.EStatus.Failed
#Else
                Result.Status = ex.Status
#End If
            Catch ex As IOException
                Result.Status = Constant.Fixed.EStatus.Failed
            Catch ex As FormatException
                Result.Status = Constant.Fixed.EStatus.FileFormatError
            End Try
            Return Result
        End Function

        ''' <summary>How many entries the request's limit lets in.</summary>
        Private Function RowLimit() As Integer
            Dim lim As String = Request.ImportLimitSetting.Limit.ToString().ToLowerInvariant()
            If (lim.Contains("max") OrElse lim.Contains("rowcount")) AndAlso Request.ImportLimitSetting.LimitMaxRowCount > 0 Then Return Request.ImportLimitSetting.LimitMaxRowCount
            If lim.Contains("select") AndAlso Request.ImportLimitSetting.ListSelectRowCount > 0 Then Return Request.ImportLimitSetting.ListSelectRowCount
            Return Integer.MaxValue
        End Function

        Private Function ReadFile() As V719.CDevice
            m_Rows = New Data.Info.Parameter.CDeviceData
            Dim file As String = If(String.IsNullOrEmpty(Request.FileName), m_FileName, Request.FileName)
            If String.IsNullOrEmpty(file) Then
                Using dlg As New OpenFileDialog With {.Filter = "List file (*.txt;*.csv)|*.txt;*.csv|All files (*.*)|*.*"}
                    If dlg.ShowDialog(Request.CommonSetting.ParentForm) <> DialogResult.OK Then Return Nothing
                    file = dlg.FileName
                End Using
            End If
            m_FileName = file
            Dim lines As String() = IO.File.ReadAllLines(file, System.Text.Encoding.UTF8).Where(Function(l) l.Trim() <> "").ToArray()
            If lines.Length = 0 Then Throw New Data.CImportFileException(Constant.Fixed.EStatus.FileEmpty)
            If lines.Length = 1 Then Throw New Data.CImportFileException(Constant.Fixed.EStatus.FileDataNothing)
            Dim kind As String = Request.ImportItem.ToString().ToLowerInvariant()
            ' A tab-separated file is a plugin's own list export, whose columns stand in a fixed order.
            Dim tabText As Boolean = lines(0).Contains(vbTab)
            Dim header As List(Of String) = If(tabText, Data.CImportCommon.TabTextColumns(kind, lines(0).Split(ControlChars.Tab).Length, Request.TrackRequestItems.TrackTypePassword), Data.CImportCommon.SplitCsv(lines(0)))
            If Not (kind.Contains("abbr") OrElse kind.Contains("address") OrElse kind.Contains("user") OrElse kind.Contains("track")) Then
                kind = If(header(0).StartsWith("AuthUserSetting"), "user", If(header(0).StartsWith("Track"), "track", "abbr"))
            End If
            Dim keyType As Type = If(kind.Contains("user"), GetType(Constant.Fixed.EUserKey), If(kind.Contains("track"), GetType(Constant.Fixed.ETrackKey), GetType(Constant.Fixed.EAbbrKey)))
            ' A file none of whose columns is an entry's column is not a list of such entries.
            If Not header.Any(Function(h) [Enum].GetNames(keyType).Contains(Data.CImportCommon.ColumnKey(h), StringComparer.OrdinalIgnoreCase)) Then Throw New Data.CImportFileException(Constant.Fixed.EStatus.FileFormatError)
            Dim device As New V719.CDevice
            Dim limit As Integer = RowLimit()
            Dim n As Integer = 0
            For Each line As String In lines.Skip(1)
                If line.Trim() = "" Then Continue For
                If n >= limit Then Exit For
                Dim f As List(Of String) = If(tabText, Data.CImportCommon.TabTextRow(kind, line, header), Data.CImportCommon.SplitCsv(line))
                Dim item As Object
                Dim row As New Hashtable
                For c As Integer = 0 To Math.Min(header.Count, f.Count) - 1
                    Dim name As String = Data.CImportCommon.ColumnKey(header(c))
                    If Not [Enum].GetNames(keyType).Contains(name, StringComparer.OrdinalIgnoreCase) Then Continue For
                    Dim key As Object = [Enum].Parse(keyType, name, True)
                    If name.Equals("SendMode", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("Mode", StringComparison.OrdinalIgnoreCase) Then
                        row(key) = Data.CImportCommon.EnumValue(GetType(Constant.Fixed.ESendMode), f(c))
                    Else
                        row(key) = f(c)
                    End If
                Next
                If kind.Contains("user") Then
                    m_Rows.UserCollection.Add(row)
                ElseIf kind.Contains("track") Then
                    m_Rows.TrackCollection.Add(row)
                Else
                    m_Rows.AbbrCollection.Add(row)
                End If
                If kind.Contains("user") Then
                    item = New V719.Device.UserAuth.CUserInfo
                    device.DeviceData.Authentication.UserCollection.Add(CType(item, V719.Device.UserAuth.CUserInfo))
                ElseIf kind.Contains("track") Then
                    item = New V719.Device.UserAuth.CTrackInfo
                    device.DeviceData.Authentication.TrackCollection.Add(CType(item, V719.Device.UserAuth.CTrackInfo))
                Else
                    item = New V719.Device.Address.CAbbr
                    device.DeviceData.Address.AbbrCollection.Add(CType(item, V719.Device.Address.CAbbr))
                End If
                For c As Integer = 0 To Math.Min(header.Count, f.Count) - 1
                    Data.CImportCommon.SetPath(item, Data.CImportCommon.ColumnPath(header(c)), f(c))
                Next
                n += 1
            Next
            Return device
        End Function

#If DEVICE_IMPORT Then
        ''' <summary>
        ''' The entries of the requested kind (departments, users or address entries) the device at
        ''' Request.HostAddress holds, up to the request's limit; names in the request's KeyList
        ''' (already on the target) and address entries of a send mode the request leaves out are left out.
        ''' </summary>
        Private Function ReadDevice() As V719.CDevice
            Dim host As String = Request.HostAddress
            If String.IsNullOrEmpty(host) Then host = Interaction.InputBox("Address of the device to import from", Request.CommonSetting.MessageBoxTitle, "127.0.0.1")
            If String.IsNullOrEmpty(host) Then Return Nothing
            If Not DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Exists(host) Then Throw New IOException("no device at " & host)
            Dim source As V719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Load(host)
            Dim device As New V719.CDevice
            Dim kind As String = Request.ImportItem.ToString().ToLowerInvariant()
            Dim limit As Integer = RowLimit()
            If kind.Contains("track") Then
                For Each t As V719.Device.UserAuth.CTrackInfo In source.DeviceData.Authentication.TrackCollection
                    If device.DeviceData.Authentication.TrackCollection.Count >= limit Then Exit For
                    If t.TrackSetting.TrackName = "" OrElse Request.TrackRequestItems.KeyList.Contains(t.TrackSetting.TrackName) Then Continue For
                    device.DeviceData.Authentication.TrackCollection.Add(t.Copy())
                Next
            ElseIf kind.Contains("user") Then
                For Each u As V719.Device.UserAuth.CUserInfo In source.DeviceData.Authentication.UserCollection
                    If device.DeviceData.Authentication.UserCollection.Count >= limit Then Exit For
                    If u.AuthUserSetting.UserName = "" OrElse Request.UserRequestItems.KeyList.Contains(u.AuthUserSetting.UserName) Then Continue For
                    device.DeviceData.Authentication.UserCollection.Add(u.Copy())
                Next
            Else
                For Each a As V719.Device.Address.CAbbr In source.DeviceData.Address.AbbrCollection
                    If device.DeviceData.Address.AbbrCollection.Count >= limit Then Exit For
                    If a.Name = "" Then Continue For
                    ' A send mode the target does not take (the request's send mode options) is left out.
                    Dim modeOption As PropertyInfo = GetType(Data.CSendModeOptions).GetProperty(a.SendConfiguration.AddressInfo.SendMode, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                    If modeOption IsNot Nothing AndAlso Not CBool(modeOption.GetValue(Request.AbbrRequestItems.SendModeOptions, Nothing)) Then Continue For
                    device.DeviceData.Address.AbbrCollection.Add(a.Copy())
                Next
            End If
            Return device
        End Function
#End If
    End Class
