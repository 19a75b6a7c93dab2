' Counterpart of plugin 004's dialog of the same name, on V751 data objects.
Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
    ''' <summary>
    ''' Edits one PFS (correspondent address) entry of the PFS list (UCtlAdminListPfs) on the copy the
    ''' list hands in (EditIpsecPfsInfo).
    ''' </summary>
    Public Class FPfsSetting
        Inherits Common.FPropertyEdit

        Private myEditIpsecPfsInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, Optional ByVal blnIsSparrowDevice As Boolean = False)
            MyBase.New(_ParameterInfo, "Ipsec_Item_Pfs")
        End Sub

        Public Property EditIpsecPfsInfo() As DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo
            Get
                Return myEditIpsecPfsInfo
            End Get
            Set(ByVal Value As DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo)
                myEditIpsecPfsInfo = Value
                ClearEntries()
                AddEntry("Ipsec_Item_Pfs", Value)
            End Set
        End Property

        ''' <summary>The network settings the entry belongs to (as the list holds them).</summary>
        Public Property TcpipGeneral As DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral
    End Class
End Namespace
