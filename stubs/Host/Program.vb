' Stand-in for the host program: the program's start. It hands each verb to the module of the part
' it names (Host.<Part>Verbs.Run), which does what the real host does for that part.
Namespace Host
    Public Module Program
        Public Function Main(ByVal args As String()) As Integer
            ' The host's installation provides its per-user data folders, where the libraries keep their files
            ' (Sdk2Com stages package and attachment files in <maker>\PSDA\Systemdata\data, under both of the
            ' maker's names that its code uses): made here at start.
            For Each maker As String In {"DRADEVIO", "SYVOZA JALNEVO"}
                IO.Directory.CreateDirectory(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), maker, "PSDA", "Systemdata", "data"))
            Next
            If args.Length = 0 Then
                Console.WriteLine("usage: Host <part> <verb> [arguments]   parts: " &
                    String.Join(", ", GetType(Program).Assembly.GetTypes().
                        Where(Function(t) t.Name.EndsWith("Verbs")).
                        Select(Function(t) t.Name.Substring(0, t.Name.Length - 5))))
                Return 2
            End If
            Dim verbs As Type = GetType(Program).Assembly.GetTypes().
                FirstOrDefault(Function(t) String.Equals(t.Name, args(0) & "Verbs", StringComparison.OrdinalIgnoreCase))
            If verbs Is Nothing Then
                Console.WriteLine("unknown part: " & args(0))
                Return 2
            End If
            Return CInt(verbs.GetMethod("Run").Invoke(Nothing, New Object() {args.Skip(1).ToArray()}))
        End Function
    End Module
End Namespace
