' Stand-in for the device behind the maker's SDK DRADEVIO.bt.psa.v4.SdkLibV719 (VLAN part): a device
' with VLAN keeps a second address book (DeviceDataVLAN) whose slots are numbered after the first
' one's: speed dials from 2001, groups from 101, program keys from 401 (the numbers the plugin's VLAN
' screens and dialogs turn back into list positions). Its groups and program keys are loaded and
' written with the flags the VLAN screens read (VlanFlagsOf). It has no program page names (the plugin has no
' VLAN page-name screen; the VLAN program-key dialog shows a page name only when the book gives keys
' per page). Whether the device has VLAN on is what it holds (CDevice.IsVLANEnable, kept with its
' data; a new device has it off).
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace DRADEVIO.bt.psa.v4.SdkLibV719

    Partial Public NotInheritable Class CDeviceStore

        ''' <summary>The number before a VLAN address book list's first slot (0: a list numbered from 1 in both books).</summary>
        Private Shared Function VlanBaseOf(ByVal list As Object) As Integer
            If TypeOf list Is Device.Address.CAbbrCollection Then Return 2000
            If TypeOf list Is Device.Address.CGroupAbbrCollection Then Return Device.Address.CGroupAbbr.VlanBase
            If TypeOf list Is Device.Address.CProgramKeyCollection Then Return Device.Address.CProgramKey.VlanBase
            Return 0
        End Function

        ''' <summary>
        ''' The free, registered and deleted flags of a VLAN group or program key slot (numbered past
        ''' the list's VLAN base), as the VLAN screens name them (MfpGroupSettingVLAN: NeedDeleted,
        ''' Deleted, Virtual; MfpProgramKeySettingVLAN: Add, Change, Delete); Nothing for any other slot
        ''' (the VLAN speed dials go by the first book's flags).
        ''' </summary>
        Private Shared Function VlanFlagsOf(ByVal list As Object, ByVal number As Integer) As CEnumDefine.EEditFlag()
            If VlanBaseOf(list) = 0 OrElse number <= VlanBaseOf(list) Then Return Nothing
            If TypeOf list Is Device.Address.CGroupAbbrCollection Then Return {CEnumDefine.EEditFlag.NeedDeleted, CEnumDefine.EEditFlag.Deleted, CEnumDefine.EEditFlag.Virtual}
            If TypeOf list Is Device.Address.CProgramKeyCollection Then Return {CEnumDefine.EEditFlag.Add, CEnumDefine.EEditFlag.Change, CEnumDefine.EEditFlag.Delete}
            Return Nothing
        End Function

        ''' <summary>The number before a list's first slot: the VLAN book's base when the list holds a number past it.</summary>
        Private Shared Function FirstSlotOf(ByVal list As Object, ByVal byNumber As Dictionary(Of String, Object)) As Integer
            Dim base As Integer = VlanBaseOf(list)
            For Each no As String In byNumber.Keys
                Dim n As Integer
                If base > 0 AndAlso Integer.TryParse(no, n) AndAlso n > base Then Return base
            Next
            Return 0
        End Function

        ''' <summary>
        ''' Numbers the VLAN address books' slots after the first book's (a new device's VLAN book is a
        ''' copy of the first; a device file keeps no empty slot): a list holding no number past its
        ''' base gets its empty slots from base + 1.
        ''' </summary>
        Private Shared Sub NumberVlanSlots(ByVal dev As CDevice)
            For Each data As Device.CDeviceData In {dev.DeviceDataVLAN, dev.DeviceDataB01VLAN, dev.DeviceDataB02VLAN}
                If data Is Nothing Then Continue For
                data.Address.ProgramPageNameInf.ProgramKeyPerPage = ""
                data.Address.ProgramPageNameInf.ProgramPageNameList.Clear()
                For Each list As CDataCollection In New CDataCollection() {data.Address.AbbrCollection, data.Address.GroupAbbrCollection, data.Address.ProgramKeyCollection}
                    Dim byNumber As New Dictionary(Of String, Object)
                    For Each item As Object In CType(list, IList)
                        byNumber(NumberOf(item)) = item
                    Next
                    If FirstSlotOf(list, byNumber) > 0 Then Continue For
                    byNumber.Clear()
                    Dim base As Integer = VlanBaseOf(list)
                    For n As Integer = base + 1 To base + SlotCountOf(list)
                        byNumber(n.ToString()) = EmptySlot(list, n)
                    Next
                    FillSlots(list, byNumber)
                Next
            Next
        End Sub
    End Class
End Namespace
