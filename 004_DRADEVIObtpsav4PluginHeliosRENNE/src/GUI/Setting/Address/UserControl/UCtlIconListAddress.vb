' Maps address-book entries to icon positions for a user control that wraps an image list. Three
' shared GetImageIndex overloads take a single entry, a group entry or a program key. Each checks
' the edit flag first, and for single entries and program keys then the send mode, before
' returning one of the private index constants below. The control itself only exposes the image
' list and the no-entry index, and no state is shared between calls.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace GUI.Setting.Address.UserControl
    Public Class UCtlIconListAddress

#Region "Constructors"
        Public Sub New()
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化コードを追加してください。
        End Sub
#End Region

#Region "Declarations"
        ''' <summary>
        ''' Index 0 is both the starting value in every GetImageIndex overload and the fallback for
        ''' edit flags or send modes they do not match.
        ''' </summary>
        Const IMAGE_INDEX_NO_ENTRY As Integer = 0

        ''' <summary>
        ''' Indexes 1 to 6 cover the basic send modes and are shared by single entries and program
        ''' keys; a caller pairing results with Items relies on the images being stored in this
        ''' order.
        ''' </summary>
        Const IMAGE_INDEX_Box As Integer = 1
        Const IMAGE_INDEX_Fax As Integer = 2
        Const IMAGE_INDEX_Ftp As Integer = 3
        Const IMAGE_INDEX_Ifax As Integer = 4
        Const IMAGE_INDEX_Email As Integer = 5
        Const IMAGE_INDEX_Smb As Integer = 6

        ''' <summary>
        ''' Indexes 7 to 20 are the group, program, delete and network fax variants; GetImageIndex
        ''' only ever returns values from this list.
        ''' </summary>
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
#End Region

#Region "Properties"
        ''' <summary>
        ''' Returns the control's own image list, the one the computed indexes are meant to select
        ''' from.
        ''' </summary>
        Public ReadOnly Property Items() As ImageList
            Get
                Return Me.imgSendMode
            End Get
        End Property

        ''' <summary>
        ''' Lets callers set or test for an empty slot without access to the private constant; it
        ''' always returns 0.
        ''' </summary>
        Public ReadOnly Property ImageIndexNoEntry() As Integer
            Get
                Return IMAGE_INDEX_NO_ENTRY
            End Get
        End Property

#End Region

#Region "Get Image Index"
        ''' <summary>
        ''' The edit flag is checked before the send mode, so a single entry marked for deletion
        ''' shows index 11 even if its send mode is Email, which would otherwise give 5. Passing
        ''' Nothing throws a NullReferenceException when EditFlag is read.
        ''' </summary>
        Public Shared Function GetImageIndex(ByVal objAbbr As CAbbr) As Integer
            Dim nImageIndex As Integer = IMAGE_INDEX_NO_ENTRY
            Select Case objAbbr.EditFlag
                Case CEnumDefine.EEditFlag.DeleteMark
                    nImageIndex = IMAGE_INDEX_DELETE

                Case CEnumDefine.EEditFlag.NoEntry
                    nImageIndex = IMAGE_INDEX_NO_ENTRY

                Case Else
                    Select Case objAbbr.WhatIsMySendMode()
                        Case CEnumDefine.SendModeType.Email
                            nImageIndex = IMAGE_INDEX_Email
                        Case CEnumDefine.SendModeType.Ftp
                            nImageIndex = IMAGE_INDEX_Ftp
                        Case CEnumDefine.SendModeType.Smb
                            nImageIndex = IMAGE_INDEX_Smb
                        Case CEnumDefine.SendModeType.Fax
                            nImageIndex = IMAGE_INDEX_Fax
                        Case CEnumDefine.SendModeType.Box
                            nImageIndex = IMAGE_INDEX_Box
                        Case CEnumDefine.SendModeType.Ifax
                            nImageIndex = IMAGE_INDEX_Ifax
                        ' Both internet fax SMTP variants show no icon here and fall to index 0,
                        ' like unknown modes.
                        Case CEnumDefine.SendModeType.IFaxSmtp
                            nImageIndex = IMAGE_INDEX_NO_ENTRY
                        Case CEnumDefine.SendModeType.IFaxDirectSmtpNo
                            nImageIndex = IMAGE_INDEX_NO_ENTRY
                        Case CEnumDefine.SendModeType.IPAddressFax
                            nImageIndex = IMAGE_INDEX_AbbrSipFax
                        Case CEnumDefine.SendModeType.SipIpFax
                            nImageIndex = IMAGE_INDEX_AbbrIPAddressFax
                        Case CEnumDefine.SendModeType.AbbrIPFax
                            nImageIndex = IMAGE_INDEX_AbbrIPAddressFax
                        Case CEnumDefine.SendModeType.WebDav
                            nImageIndex = IMAGE_INDEX_AbbrWebDav
                        Case Else
                            nImageIndex = IMAGE_INDEX_NO_ENTRY
                    End Select
            End Select

            Return nImageIndex
        End Function

        ''' <summary>
        ''' Groups are not split by send mode: any group that is neither deleted nor marked no-entry
        ''' gets index 8.
        ''' </summary>
        Public Shared Function GetImageIndex(ByVal objGroupAbbr As CGroupAbbr) As Integer
            Dim nImageIndex As Integer = IMAGE_INDEX_NO_ENTRY
            Select Case objGroupAbbr.EditFlag
                Case CEnumDefine.EEditFlag.DeleteMark
                    nImageIndex = IMAGE_INDEX_DELETE

                Case CEnumDefine.EEditFlag.NoEntry
                    nImageIndex = IMAGE_INDEX_NO_ENTRY

                Case Else

                    nImageIndex = IMAGE_INDEX_GroupScan
            End Select

            Return nImageIndex
        End Function

        ''' <summary>
        ''' Follows the same flag-then-mode order as the single-entry overload, but also handles
        ''' abbreviation and group fax modes and uses program variants where they exist.
        ''' </summary>
        Public Shared Function GetImageIndex(ByVal objProgramKey As CProgramKey) As Integer
            Dim nImageIndex As Integer = IMAGE_INDEX_NO_ENTRY
            Select Case objProgramKey.EditFlag
                Case CEnumDefine.EEditFlag.DeleteMark
                    nImageIndex = IMAGE_INDEX_DELETE

                Case CEnumDefine.EEditFlag.NoEntry
                    nImageIndex = IMAGE_INDEX_NO_ENTRY

                Case Else
                    Select Case objProgramKey.WhatIsMySendMode()
                        Case CEnumDefine.SendModeType.Email
                            nImageIndex = IMAGE_INDEX_Email
                        Case CEnumDefine.SendModeType.Ftp
                            nImageIndex = IMAGE_INDEX_Ftp
                        Case CEnumDefine.SendModeType.Smb
                            nImageIndex = IMAGE_INDEX_Smb
                        Case CEnumDefine.SendModeType.Fax
                            nImageIndex = IMAGE_INDEX_Fax
                        Case CEnumDefine.SendModeType.Box
                            nImageIndex = IMAGE_INDEX_Box
                        Case CEnumDefine.SendModeType.Ifax
                            nImageIndex = IMAGE_INDEX_Ifax
                        ' Unlike the single-entry overload, IFaxSmtp here yields the program
                        ' no-entry icon, index 16, while the direct variant still yields 0.
                        Case CEnumDefine.SendModeType.IFaxSmtp
                            nImageIndex = IMAGE_INDEX_ProgramNO_ENTRY
                        Case CEnumDefine.SendModeType.IFaxDirectSmtpNo
                            nImageIndex = IMAGE_INDEX_NO_ENTRY
                        Case CEnumDefine.SendModeType.IPAddressFax
                            nImageIndex = IMAGE_INDEX_ProgramSipFax
                        Case CEnumDefine.SendModeType.SipIpFax
                            nImageIndex = IMAGE_INDEX_ProgramIPAddressFax
                        Case CEnumDefine.SendModeType.AbbrFax
                            nImageIndex = IMAGE_INDEX_ProgramAbbr
                        Case CEnumDefine.SendModeType.GroupFax
                            nImageIndex = IMAGE_INDEX_ProgramGroup
                        ' Program keys in this mode share index 13 with single entries rather than
                        ' getting a program-specific icon.
                        Case CEnumDefine.SendModeType.AbbrIPFax
                            nImageIndex = IMAGE_INDEX_AbbrIPAddressFax
                        Case CEnumDefine.SendModeType.WebDav
                            nImageIndex = IMAGE_INDEX_ProgramWebDav
                        Case Else
                            nImageIndex = IMAGE_INDEX_NO_ENTRY
                    End Select
            End Select

            Return nImageIndex
        End Function

#End Region

    End Class
End Namespace
