' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement (host interface library):
' what plugin 001 reads there besides what the other plugin reads.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

    Partial Public Class CLoadConfig
        ''' <summary>True while the function has never been loaded or written (no last access date).</summary>
        Public ReadOnly Property IsNoAccess As Boolean
            Get
                Return LastAccessDate = DateTime.MinValue
            End Get
        End Property
    End Class
End Namespace
