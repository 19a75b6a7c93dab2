' Stand-in for the card authentication plugin library (namespace DRADEVIO.bt.Library.UserAuth): the
' FCF general, FCF campus and SSFC card plugins' conversion of card data read from a file (512
' characters) into the form the device keeps (a 32-character header naming the card kind and the
' data length, then the data; the plugin cuts the header off again when it writes a file).
Namespace DRADEVIO.bt.Library.UserAuth

    Friend Module CCardDataFormat
        Function ToDAFormat(ByVal kind As Integer, ByVal fileData As String) As String
            If fileData Is Nothing OrElse fileData.Length <> 512 Then Return ""
            Return (kind.ToString("X2") & fileData.Length.ToString("X4")).PadRight(32, "0"c) & fileData
        End Function
    End Module

    Public NotInheritable Class CFcfGenericCardPlugin
        Public Shared Function GetGeneralCardDataDAFormat(ByVal originalData As String) As String
            Return CCardDataFormat.ToDAFormat(1, originalData)
        End Function
    End Class

    Public NotInheritable Class CFcfCampusCardPlugin
        Public Shared Function GetCampusCardDataDAFormat(ByVal originalData As String) As String
            Return CCardDataFormat.ToDAFormat(2, originalData)
        End Function
    End Class

    Public NotInheritable Class CSsfcCard
        Public Shared Function GetSsfcCardDataDAFormat(ByVal originalData As String) As String
            Return CCardDataFormat.ToDAFormat(3, originalData)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.Library.UserAuth
    ''' <summary>A card reader plugin; it is installed when the setting DRADEVIO_CARD_PLUGINS names its kind.</summary>
    Public MustInherit Class CCardReaderPluginBase
        Protected MustOverride ReadOnly Property Kind As String

        Public ReadOnly Property IsInstalled As Boolean
            Get
                Dim setting As String = If(Environment.GetEnvironmentVariable("DRADEVIO_CARD_PLUGINS"), "")
                Return setting.Split(","c).Any(Function(x) x.Trim().Equals(Kind, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class CLegicPidCardPlugin
        Inherits CCardReaderPluginBase
        Protected Overrides ReadOnly Property Kind As String
            Get
                Return "LegicPid"
            End Get
        End Property
    End Class

    Public Class CMifarePidCardPlugin
        Inherits CCardReaderPluginBase
        Protected Overrides ReadOnly Property Kind As String
            Get
                Return "MifarePid"
            End Get
        End Property
    End Class

    Public Class CICCardPlugin
        Inherits CCardReaderPluginBase
        Protected Overrides ReadOnly Property Kind As String
            Get
                Return "ICCard"
            End Get
        End Property
    End Class
End Namespace
