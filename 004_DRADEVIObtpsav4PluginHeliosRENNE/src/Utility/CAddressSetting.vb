' Resets the entries of an address object (abbreviated entries, group entries and program keys) to
' their defaults and sets each reset entry's edit flag to say whether it now needs an Add or a
' Modify. AllClear runs one loop per collection, and the three loops apply the same rules. Each
' loop reads a parallel original collection at the same position as the edited item, so both
' collections must stay aligned index for index. UpdateSmbData separately normalises the SMB host
' name to upper case.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine

Namespace Utility
Public Class CAddressSetting
    ''' <summary>
    ''' Update All to Default
    ''' </summary>
    Public Shared Sub AllClear(ByVal objAddress As CAddress, ByVal objOriginalAddress As CAddress)
        '処理できる全てをもう一度initializeする
        Call AllClearAbbr(objAddress.AbbrCollection, objOriginalAddress.AbbrCollection)
        Call AllClearGroupAbbr(objAddress.GroupAbbrCollection, objOriginalAddress.GroupAbbrCollection)
        Call AllClearProgramKey(objAddress.ProgramKeyCollection, objOriginalAddress.ProgramKeyCollection)
    End Sub

    ''' <summary>
    ''' Walks the edited collection while nCount tracks the position. The original collection is
    ''' read at that same index, so it must hold at least as many items as the edited one.
    ''' </summary>
    Private Shared Sub AllClearAbbr(ByVal objAbbrCollection As CAbbrCollection, ByVal objAbbrOriginalCollection As CAbbrCollection)
        Dim nCount As Int32 = 0
        For Each objAbbr As Address.CAbbr In objAbbrCollection
            'IsError or IsEntry
            If objAbbr.IsError Then
                Call objAbbr.SetDefault(False)
                ' An entry in error is always reset. Its flag comes from the original entry at
                ' that position: if the original was registered (IsEntry), the flag is Modify; if
                ' it was empty, the flag is Add.
                If objAbbrOriginalCollection(nCount).IsEntry Then
                    objAbbr.EditFlag = EEditFlag.Modify
                Else
                    objAbbr.EditFlag = EEditFlag.Add
                End If
            Else
                ' A non-error entry is reset only if it is registered. An empty entry keeps its
                ' current flag and data.
                If objAbbr.IsEntry Then
                    Call objAbbr.SetDefault(False)
                    ' A registered entry that was pending Delete becomes Add after the reset. Any
                    ' other flag becomes Modify.
                    If objAbbr.EditFlag = EEditFlag.Delete Then
                        objAbbr.EditFlag = EEditFlag.Add
                    Else
                        objAbbr.EditFlag = EEditFlag.Modify
                    End If
                End If
            End If
            ' nCount advances for every item, including skipped empty ones, so the lookups into
            ' the original collection stay aligned.
            nCount += 1
        Next
    End Sub

    ''' <summary>
    ''' Applies the same reset and flag rules as AllClearAbbr, here to group entries.
    ''' </summary>
    Private Shared Sub AllClearGroupAbbr(ByVal objGroupAbbrCollection As CGroupAbbrCollection, ByVal objGroupAbbrOriginalCollection As CGroupAbbrCollection)
        Dim nCount As Int32 = 0
        For Each objGroupAbbr As Address.CGroupAbbr In objGroupAbbrCollection
            'IsError or IsEntry
            If objGroupAbbr.IsError Then
                Call objGroupAbbr.SetDefault(False)
                If objGroupAbbrOriginalCollection(nCount).IsEntry Then
                    objGroupAbbr.EditFlag = EEditFlag.Modify
                Else
                    objGroupAbbr.EditFlag = EEditFlag.Add
                End If
            Else
                If objGroupAbbr.IsEntry Then
                    Call objGroupAbbr.SetDefault(False)
                    If objGroupAbbr.EditFlag = EEditFlag.Delete Then
                        objGroupAbbr.EditFlag = EEditFlag.Add
                    Else
                        objGroupAbbr.EditFlag = EEditFlag.Modify
                    End If
                End If
            End If
            nCount += 1
        Next
    End Sub

    ''' <summary>
    ''' Applies the same reset and flag rules as AllClearAbbr, here to program keys.
    ''' </summary>
    Private Shared Sub AllClearProgramKey(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal objProgramKeyOriginalCollection As CProgramKeyCollection)
        Dim nCount As Int32 = 0
        For Each objProgramKey As Address.CProgramKey In objProgramKeyCollection
            'IsError or IsEntry
            If objProgramKey.IsError Then
                Call objProgramKey.SetDefault(False)
                If objProgramKeyOriginalCollection(nCount).IsEntry Then
                    objProgramKey.EditFlag = EEditFlag.Modify
                Else
                    objProgramKey.EditFlag = EEditFlag.Add
                End If
            Else
                If objProgramKey.IsEntry Then
                    Call objProgramKey.SetDefault(False)
                    If objProgramKey.EditFlag = EEditFlag.Delete Then
                        objProgramKey.EditFlag = EEditFlag.Add
                    Else
                        objProgramKey.EditFlag = EEditFlag.Modify
                    End If
                End If
            End If
            nCount += 1
        Next
    End Sub

    ''' <summary>
    ''' Replaces only the SMB host, in place, with its upper-case form. The other SMB settings are
    ''' left unchanged.
    ''' </summary>
    Public Shared Sub UpdateSmbData(ByVal oAddressinfo As CAddressInfo)
        oAddressinfo.SmbMode.Host = CStringUtil.ConvertToUpper(oAddressinfo.SmbMode.Host)
    End Sub

End Class
End Namespace
