Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Edits a packet filtering address range (MfpPacketFilteringSetting) on the copy the screen
    ''' hands in (EditAddressRangeInfo): one entry, or the shared values of several selected entries
    ''' (the screen then takes only the direction and policy from it).
    ''' </summary>
    Public Class FPacketFilteringSetting
        Inherits Common.FPropertyEdit

        Private myIsSingleEdit As Boolean
        Private myEditAddressRangeInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal blnSingleEdit As Boolean)
            MyBase.New(_ParameterInfo, "PacketFiltering_Edit")
            myIsSingleEdit = blnSingleEdit
        End Sub

        Public Property EditAddressRangeInfo() As DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange
            Get
                Return myEditAddressRangeInfo
            End Get
            Set(ByVal Value As DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange)
                myEditAddressRangeInfo = Value
                ClearEntries()
                AddEntry(If(myIsSingleEdit, "PacketFiltering_SingleEdit", "PacketFiltering_MultiEdit"), Value)
                ' the IPv4 range (start, end) is an object of its own: its own tab, for the one entry edited
                If myIsSingleEdit AndAlso Value IsNot Nothing Then AddEntry("PacketFiltering_IPv4Address", Value.IPv4Address)
            End Set
        End Property
    End Class
End Namespace
