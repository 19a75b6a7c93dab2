' Stand-in for the host program's part that hands the LDAP import verbs to the LDAP import library
' (003): it starts each job the way a caller starts it (fills the request, Execute, prints the Result).
'   Host LDAPImport servers                          LDAP directory list: add, edit, delete (kept in the registry)
'   Host LDAPImport abbr [free-from-first] [free-from-selected]
'                                                    import address-book entries (e-mail, fax or internet fax)
'   Host LDAPImport user [max] [server] [track] [known=name1,name2]
'                                                    import users; server = the device authenticates on a server,
'                                                    track = department accounts on with user authentication
'   Host LDAPImport track [max] [known=name1,name2]  import department accounts
' The server list lives where plugin 004 keeps it (LOCAL_MACHINE, SOFTWARE\DRADEVIO\PSDAV4\CORE);
' the environment variable DRADEVIO_LDAP_HKCU=1 puts it under CURRENT_USER instead.
Imports DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40
Imports DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant

Namespace Host
    Public Module LDAPImportVerbs
        Private Const REGISTRY_PATH As String = "SOFTWARE\DRADEVIO\PSDAV4\CORE"
        Private Const TITLE As String = "LDAP import"

        Public Function Run(args As String()) As Integer
            If args.Length = 0 Then
                Console.WriteLine("usage: Host LDAPImport servers | abbr [free-first] [free-selected] | user [max] [server] [track] [known=a,b] | track [max] [known=a,b]")
                Return 2
            End If
            Dim place = If(Environment.GetEnvironmentVariable("DRADEVIO_LDAP_HKCU") = "1", Fixed.ERegistryHKEYPlace.CURRENT_USER, Fixed.ERegistryHKEYPlace.LOCAL_MACHINE)
            Dim numbers = args.Skip(1).Where(Function(a) IsNumeric(a)).Select(Function(a) CInt(a)).ToList()
            Dim known = args.Where(Function(a) a.StartsWith("known=")).SelectMany(Function(a) a.Substring(6).Split(","c)).Where(Function(n) n <> "").ToList()

            If args(0) = "servers" Then
                Dim settings As New CLDAPImportServerSettingController(Nothing, TITLE, "", place, REGISTRY_PATH)
                settings.Execute()
                Return 0
            End If

            Dim importer As New CLDAPImportController()
            importer.Request.CommonSetting.MessageBoxTitle = TITLE
            importer.Request.CommonSetting.HelpPath = ""
            importer.Request.CommonSetting.RegistryHKEYPlace = place
            importer.Request.CommonSetting.RegistryPath = REGISTRY_PATH
            Select Case args(0)
                Case "abbr"
                    importer.Request.ImportItem = Fixed.EImportItem.ABBR
                    importer.Request.ImportLimitSetting.Limit = Fixed.ELimit.LIST_SELECT
                    importer.Request.ImportLimitSetting.ListStartRowCount = If(numbers.Count > 0, numbers(0), 100)
                    importer.Request.ImportLimitSetting.ListSelectRowCount = If(numbers.Count > 1, numbers(1), 0)
                    importer.Request.AbbrRequestItems.SendModeOptions.Email = True
                    importer.Request.AbbrRequestItems.SendModeOptions.Fax = True
                    importer.Request.AbbrRequestItems.SendModeOptions.IFax = True
                Case "user"
                    importer.Request.ImportItem = Fixed.EImportItem.USER
                    importer.Request.ImportLimitSetting.Limit = Fixed.ELimit.LIMIT_YES
                    importer.Request.ImportLimitSetting.LimitMaxRowCount = If(numbers.Count > 0, numbers(0), 1000)
                    importer.Request.UserRequestItems.AuthTypeServer = args.Contains("server")
                    importer.Request.UserRequestItems.TrackOnWith = args.Contains("track")
                    importer.Request.UserRequestItems.KeyList.AddRange(known)
                Case "track"
                    importer.Request.ImportItem = Fixed.EImportItem.TRACK
                    importer.Request.ImportLimitSetting.Limit = Fixed.ELimit.LIMIT_YES
                    importer.Request.ImportLimitSetting.LimitMaxRowCount = If(numbers.Count > 0, numbers(0), 1000)
                    importer.Request.TrackRequestItems.KeyList.AddRange(known)
                Case Else
                    Console.WriteLine("unknown verb: " & args(0))
                    Return 2
            End Select

            importer.Execute()

            Dim result = importer.Result
            Console.WriteLine("Status: " & result.Status.ToString())
            If result.Status <> Fixed.EStatus.OK Then Return 1
            Console.WriteLine("LimitListSelect: " & result.LimitListSelect.ToString())
            If result.ServerAddress <> "" Then Console.WriteLine("ServerAddress: " & result.ServerAddress)
            For Each entries In {result.DeviceData.AbbrCollection, result.DeviceData.UserCollection, result.DeviceData.TrackCollection}
                For Each entry As System.Collections.Hashtable In entries
                    Console.WriteLine(String.Join("  ", entry.Keys.Cast(Of Object)().OrderBy(Function(k) CInt(k)).
                        Select(Function(k) k.ToString() & "=" & If(TypeOf entry(k) Is Byte(), CType(entry(k), Byte()).Length & " bytes", Convert.ToString(entry(k))))))
                Next
            Next
            If args(0) = "abbr" Then
                Console.WriteLine("AbbrAutoChange: NameMaxLength=" & result.AbbrAutoChange.NameMaxLength & " EmailExtraction=" & result.AbbrAutoChange.EmailExtraction & " FaxCut=" & result.AbbrAutoChange.FaxCut)
            End If
            Return 0
        End Function
    End Module
End Namespace
