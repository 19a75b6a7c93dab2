Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
    ''' <summary>
    ''' Edits one PFS (correspondent address) entry of the PFS list (UCtlAdminListPfs) on the copy the
    ''' list hands in (EditIpsecPfsInfo).
    ''' </summary>
    Public Class FPfsSetting
        Inherits Common.FPropertyEdit

        Private myEditIpsecPfsInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo

        Public Sub New(ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_ParameterInfo, "Ipsec_Item_Pfs")
        End Sub

        Public Property EditIpsecPfsInfo() As DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo
            Get
                Return myEditIpsecPfsInfo
            End Get
            Set(ByVal Value As DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo)
                myEditIpsecPfsInfo = Value
                ClearEntries()
                AddEntry("Ipsec_Item_Pfs", Value)
            End Set
        End Property

        ''' <summary>The network settings the entry belongs to (as the list holds them).</summary>
        Public Property TcpipGeneral As DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral

        Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
            ' OK registers the slot, as the protocol assign dialog does (FProtocolAssign.GUIToObject).
            If Me.DialogResult = DialogResult.OK AndAlso myEditIpsecPfsInfo IsNot Nothing Then myEditIpsecPfsInfo.IsEntry = True
        End Sub
    End Class
End Namespace
