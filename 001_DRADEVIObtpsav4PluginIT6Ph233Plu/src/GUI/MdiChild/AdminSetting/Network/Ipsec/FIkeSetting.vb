' Counterpart of plugin 004's dialog of the same name, on V751 data objects.
Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
    ''' <summary>
    ''' Edits the IKE settings of the IPsec list (UCtlAdminListIke): IKEv1 alone, or IKEv1 and
    ''' IKEv2, on the copies the list hands in (EditIkeInfoIke1 / EditIkeInfoIke2).
    ''' </summary>
    Public Class FIkeSetting
        Inherits Common.FPropertyEdit

        Private myIsIke1Only As Boolean
        Private myIsFipsMode As Boolean
        Private myIke1 As DataObjectV751.Device.AdminSetting.Network.CIke1
        Private myIke2 As DataObjectV751.Device.AdminSetting.Network.CIke2

        ''' <summary>blnIke1Only: only IKEv1 is edited. The device kinds name which device the list is for.</summary>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal blnIke1Only As Boolean, ByVal blnIsFipsMode As Boolean, _
                       ByVal blnIsSparrowDevice As Boolean, ByVal blnIsSparrowBKDevice As Boolean)
            MyBase.New(_ParameterInfo, "Ipsec_Item_Ike")
            myIsIke1Only = blnIke1Only
            myIsFipsMode = blnIsFipsMode
        End Sub

        Public Property EditIkeInfoIke1() As DataObjectV751.Device.AdminSetting.Network.CIke1
            Get
                Return myIke1
            End Get
            Set(ByVal Value As DataObjectV751.Device.AdminSetting.Network.CIke1)
                myIke1 = Value
                ShowEntries()
            End Set
        End Property

        Public Property EditIkeInfoIke2() As DataObjectV751.Device.AdminSetting.Network.CIke2
            Get
                Return myIke2
            End Get
            Set(ByVal Value As DataObjectV751.Device.AdminSetting.Network.CIke2)
                myIke2 = Value
                ShowEntries()
            End Set
        End Property

        ''' <summary>The network settings the entries belong to (as the list holds them).</summary>
        Public Property TcpipGeneral As DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral

        Private Sub ShowEntries()
            ClearEntries()
            AddEntry("Ipsec_Item_Ike1", myIke1)
            If Not myIsIke1Only Then AddEntry("Ipsec_Item_Ike2", myIke2)
        End Sub
    End Class
End Namespace
