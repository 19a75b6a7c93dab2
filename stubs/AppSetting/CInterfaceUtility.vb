' Stand-in for DRADEVIO.bt.psa.v2.Library.AppSetting.CInterfaceUtility (host settings library), the part plugin 001 calls:
' the name of a new log file for one device operation.
Namespace DRADEVIO.bt.psa.v2.Library.AppSetting

    Public Class CInterfaceUtility
        ''' <summary>Folder the operation logs go to: "Log" under the application folder.</summary>
        Public Shared ReadOnly Property LogFolder() As String
            Get
                Return System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log")
            End Get
        End Property

        ''' <summary>
        ''' A new log file name in LogFolder, made from the current time ("yyyyMMdd_HHmmss_fff.log").
        ''' When that name is already taken a counter is appended. The folder is created; the file is not.
        ''' </summary>
        Public Shared Function GetLogFileName() As String
            Dim folder As String = LogFolder
            System.IO.Directory.CreateDirectory(folder)
            Dim stem As String = DateTime.Now.ToString("yyyyMMdd_HHmmss_fff")
            Dim name As String = System.IO.Path.Combine(folder, stem & ".log")
            Dim n As Integer = 1
            While System.IO.File.Exists(name)
                name = System.IO.Path.Combine(folder, stem & "_" & n.ToString() & ".log")
                n += 1
            End While
            Return name
        End Function
    End Class

End Namespace
