' Resets the Abbr, GroupAbbr and ProgramKey entries of a CAddress to defaults and gives each one
' an edit flag, and upper-cases the SMB host of a CAddressInfo. AllClear hands each working
' collection and its counterpart from the original address to a private helper. Each helper walks
' the working collection and reads the original at the same position. So the two collections must
' be index-aligned, with the original holding an entry at every position the working one has.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common

Namespace Utility
Public Class CAddressSetting

#Region " ƒpƒuƒŠƒbƒNƒƒ\ƒbƒh "

    ''' <summary>
    ''' ƒAƒhƒŒƒXî•ñ‚ÌƒNƒŠƒA
    ''' </summary>
    ''' <param name="objAddress">[in,out] ƒAƒhƒŒƒXî•ñ</param>
    Public Overloads Shared Sub AllClear(ByVal objAddress As CAddress, ByVal objOriginalAddress As CAddress)
        ' The three calls are independent, and each pairs a working collection with the same kind
        ' of collection from the original address.
        AllClearAbbr(objAddress.AbbrCollection, objOriginalAddress.AbbrCollection)
        AllClearGroupAbbr(objAddress.GroupAbbrCollection, objOriginalAddress.GroupAbbrCollection)
        AllClearProgramKey(objAddress.ProgramKeyCollection, objOriginalAddress.ProgramKeyCollection)
    End Sub

    ''' <summary>
    ''' ƒAƒuƒŠƒXƒgîñ‚ÌƒNƒŠƒA
    ''' </summary>
    ''' <param name="objAbbrCollection">[in,out] ƒAƒuƒŠƒXƒgîñƒRƒŒƒNƒVƒ‡ƒ“</param>
    Private Overloads Shared Sub AllClearAbbr(ByVal objAbbrCollection As CAbbrCollection, ByVal objAbbrOriginalCollection As CAbbrCollection)
        ' i follows the For Each position so the original entry at the same index can be read.
        Dim i As Integer = 0
        For Each objAbbr As DataObjectV751.Device.Address.CAbbr In objAbbrCollection
            ' An entry in error is cleared whatever its state. Its flag then depends on the
            ' original: if an entry was registered there, clearing it changes stored data
            ' (Update); if not, nothing differs from the original (None).
            If objAbbr.IsError Then
                objAbbr.SetDefault(False)
                If objAbbrOriginalCollection(i).IsEntry Then
                    objAbbr.EditFlag = CEnumDefine.EEditFlag.Update
                Else
                    objAbbr.EditFlag = CEnumDefine.EEditFlag.None
                End If
            ElseIf objAbbr.IsEntry Then
                objAbbr.SetDefault(False)
                If objAbbr.EditFlag = CEnumDefine.EEditFlag.Add Then
                    objAbbr.EditFlag = CEnumDefine.EEditFlag.None
                Else
                    objAbbr.EditFlag = CEnumDefine.EEditFlag.Update
                End If
            End If
            ' i advances for every element, including untouched ones, so it stays aligned with the
            ' original.
            i += 1
        Next
    End Sub

    ''' <summary>
    ''' ƒOƒ‹[ƒvƒAƒuƒŠƒXƒgîñ‚ÌƒNƒŠƒA
    ''' </summary>
    ''' <param name="objGroupAbbrCollection">[in/out] ƒOƒ‹[ƒvƒAƒuƒŠƒXƒgîñ</param>
    Private Overloads Shared Sub AllClearGroupAbbr(ByVal objGroupAbbrCollection As CGroupAbbrCollection, ByVal objGroupAbbrOriginalCollection As CGroupAbbrCollection)
        ' Same rules as AllClearAbbr, applied to group entries and their original counterparts.
        Dim i As Integer = 0
        For Each objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr In objGroupAbbrCollection
            If objGroupAbbr.IsError Then
                objGroupAbbr.SetDefault(False)
                If objGroupAbbrOriginalCollection(i).IsEntry Then
                    objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Update
                Else
                    objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.None
                End If
            ElseIf objGroupAbbr.IsEntry Then
                objGroupAbbr.SetDefault(False)
                If objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Add Then
                    objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.None
                Else
                    objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Update
                End If
            End If
            i += 1
        Next
    End Sub

    ''' <summary>
    ''' ƒvƒƒOƒ‰ƒ€ƒL[îñ‚ÌƒNƒŠƒA
    ''' </summary>
    ''' <param name="objProgramKeyCollection">[in,out] ƒvƒƒOƒ‰ƒ€ƒL[îñƒRƒŒƒNƒVƒ‡ƒ“</param>
    Private Overloads Shared Sub AllClearProgramKey(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal objProgramKeyOriginalCollection As CProgramKeyCollection)
        ' Same rules as AllClearAbbr, applied to program-key entries.
        Dim i As Integer = 0
        For Each objProgramKey As DataObjectV751.Device.Address.CProgramKey In objProgramKeyCollection
            If objProgramKey.IsError Then
                objProgramKey.SetDefault(False)
                If objProgramKeyOriginalCollection(i).IsEntry Then
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.Update
                Else
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.None
                End If
            ElseIf objProgramKey.IsEntry Then
                objProgramKey.SetDefault(False)
                If objProgramKey.EditFlag = CEnumDefine.EEditFlag.Add Then
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.None
                Else
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.Update
                End If
            End If
            i += 1
        Next
    End Sub

    Public Shared Sub UpdateSmbData(ByVal oAddressinfo As CAddressInfo)
        ' Replaces the host in place with its upper-case form.
        oAddressinfo.SmbMode.Host = CStringUtil.ConvertToUpper(oAddressinfo.SmbMode.Host)
    End Sub

#End Region
End Class
End Namespace
