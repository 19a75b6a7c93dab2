' Chooses which icon from an image list to show for an address-book entry. Each GetImageIndex
' overload handles one kind of entry: an abbreviated address, a group or a program key. Each
' checks the entry's edit flag first and looks at its send mode only when the entry is neither
' marked for deletion nor send-only. The result is a position in the list that Items exposes.
' Index 0 is the shared default, and ImageIndexNoEntry publishes that value so callers can compare
' against it.
Namespace GUI.Setting.Address.UserControl
Public Class UCtlIconListAddress

    ''' <summary>
    ''' Returns imgSendMode, the list that every GetImageIndex result indexes into, so the returned
    ''' numbers only mean something against this list's image order.
    ''' </summary>
    Public ReadOnly Property Items() As System.Windows.Forms.ImageList
        Get
            Return Me.imgSendMode
        End Get
    End Property

    ''' <summary>
    ''' Returns 0, the same index the overloads give for send-only entries and for send modes they
    ''' do not map.
    ''' </summary>
    Public ReadOnly Property ImageIndexNoEntry() As Integer
        Get
            Return UCtlIconListAddress.IMAGE_INDEX_NO_ENTRY
        End Get
    End Property


    ''' <summary>
    ''' These are positions in the image list. The overloads below refer to IMAGE_INDEX_DELETE by
    ''' name but return literal numbers everywhere else, so reordering the images means updating
    ''' both places.
    ''' </summary>
    Const IMAGE_INDEX_NO_ENTRY As Integer = 0
    Const IMAGE_INDEX_Box As Integer = 1
    Const IMAGE_INDEX_Fax As Integer = 2
    Const IMAGE_INDEX_Ftp As Integer = 3
    Const IMAGE_INDEX_Ifax As Integer = 4
    Const IMAGE_INDEX_Email As Integer = 5
    Const IMAGE_INDEX_Smb As Integer = 6
    Const IMAGE_INDEX_GroupFax As Integer = 7
    Const IMAGE_INDEX_GroupScan As Integer = 8
    Const IMAGE_INDEX_ProgramFax As Integer = 9
    Const IMAGE_INDEX_ProgramScan As Integer = 10
    Const IMAGE_INDEX_DELETE As Integer = 11
    Const IMAGE_INDEX_AbbrSipFax As Integer = 12
    Const IMAGE_INDEX_AbbrIPAddressFax As Integer = 13
    Const IMAGE_INDEX_ProgramSipFax As Integer = 14
    Const IMAGE_INDEX_ProgramIPAddressFax As Integer = 15
    Const IMAGE_INDEX_ProgramNO_ENTRY As Integer = 16
    Const IMAGE_INDEX_ProgramGroup As Integer = 17
    Const IMAGE_INDEX_ProgramAbbr As Integer = 18
    Const IMAGE_INDEX_ProgramWebDav As Integer = 19
    Const IMAGE_INDEX_AbbrWebDav As Integer = 20

    ''' <summary>
    ''' The edit flag wins over the send mode: an abbreviation with DeleteFlag set and send mode
    ''' Email yields 11, not 5.
    ''' </summary>
    Public Shared Function GetImageIndex(ByVal objAbbr As DataObjectV751.Device.Address.CAbbr) As Integer
        Dim nIndex As Integer = 0

        Select Case objAbbr.EditFlag
            Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.DeleteFlag
                nIndex = IMAGE_INDEX_DELETE
            Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.SendOnlyFlag
                nIndex = 0

            Case Else

                ' Reached only for entries that are neither deleted nor send-only, for example
                ' send mode Ftp yields 3.
                Select Case objAbbr.WhatIsMySendMode()
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Email
                        nIndex = 5
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Ftp
                        nIndex = 3
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Smb
                        nIndex = 6
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Fax
                        nIndex = 2
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Box
                        nIndex = 1
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.NetFax
                        nIndex = 4
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.None
                        nIndex = 0
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Scan
                        nIndex = 0
                    ' AbbrSipFax gives 12, ProgramSipFax and IPAddressFax both give 13, and
                    ' ProgramIPAddressFax gives 20.
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.AbbrSipFax
                        nIndex = 12
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.ProgramSipFax
                        nIndex = 13
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.ProgramIPAddressFax
                        nIndex = 20
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.IPAddressFax
                        nIndex = 13
                    ' Any mode not listed above, including Program and Group, falls back to 0.
                    Case Else
                        nIndex = 0
                End Select

        End Select

        Return nIndex

    End Function

    ''' <summary>
    ''' Groups ignore the send mode: any flag other than DeleteFlag (11) or SendOnlyFlag (0) gets 8.
    ''' </summary>
    Public Shared Function GetImageIndex(ByVal objGroupAbbr As DataObjectV751.Device.Address.CGroupAbbr) As Integer
        Dim nIndex As Integer = 0

        Select Case objGroupAbbr.EditFlag
            Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.DeleteFlag
                nIndex = IMAGE_INDEX_DELETE
            Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.SendOnlyFlag
                nIndex = 0
            Case Else
                nIndex = 8

        End Select

        Return nIndex

    End Function

    ''' <summary>
    ''' Follows the same flag-then-mode order as the CAbbr overload, but several modes map
    ''' differently here.
    ''' </summary>
    Public Shared Function GetImageIndex(ByVal objProgramKey As DataObjectV751.Device.Address.CProgramKey) As Integer
        Dim nIndex As Integer = 0

        Select Case objProgramKey.EditFlag
            Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.DeleteFlag
                nIndex = IMAGE_INDEX_DELETE
            Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.SendOnlyFlag
                nIndex = 0
            Case Else
                Select Case objProgramKey.WhatIsMySendMode()
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Email
                        nIndex = 5
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Ftp
                        nIndex = 3
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Smb
                        nIndex = 6
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Fax
                        nIndex = 2
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Box
                        nIndex = 1
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.NetFax
                        nIndex = 4
                    ' Unlike an abbreviation, a program key with no send mode gets its own icon,
                    ' 16, rather than 0.
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.None
                        nIndex = 16
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Scan
                        nIndex = 0
                    ' AbbrSipFax gives 14, ProgramSipFax and IPAddressFax both give 15, and
                    ' ProgramIPAddressFax gives 19.
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.AbbrSipFax
                        nIndex = 14
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.ProgramSipFax
                        nIndex = 15
                    ' Program and Group are handled only in this overload, giving 18 and 17.
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Program
                        nIndex = 18
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.Group
                        nIndex = 17
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.ProgramIPAddressFax
                        nIndex = 19
                    Case DataObjectV751.Device.Common.CEnumDefine.SendModeType.IPAddressFax
                        nIndex = 15
                    ' Scan and any unlisted mode fall back to 0.
                    Case Else
                        nIndex = 0
                End Select
        End Select

        Return nIndex

    End Function

End Class
End Namespace
