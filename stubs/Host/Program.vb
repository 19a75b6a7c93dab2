' Stand-in for the host program: the program's start. It hands each verb to the module of the part
' it names (Host.<Part>Verbs.Run), which does what the real host does for that part.
Namespace Host
    Public Module Program
        Public Function Main(ByVal args As String()) As Integer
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
