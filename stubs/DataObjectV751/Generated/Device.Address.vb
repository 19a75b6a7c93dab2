' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
    <Serializable()> Partial Public Class CAbbr
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AbbrNo As String = ""
        ' the device shows an entry's number in four digits ("7" as "0007"), as a destination's; a number set here is not kept
        Public Property DispAbbrNo As String
            Get
                Return If(IsNumeric(AbbrNo), AbbrNo.PadLeft(4, "0"c), AbbrNo)
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public FaxConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CFaxConfiguration()
        Public Furigana As String = ""
        Public IsEntry As Boolean
        Public IsExist As Boolean
        Public IsSendModeTypeBox As Boolean
        Public Language As String = ""
        Public Name As String = ""
        Public ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence()
        Public SearchKey As String = ""
        Public SendConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CSendConfiguration()
        Public WellUse As String = "false" ' a new entry is not a well-used one (the entry editor reads it as a Boolean)
        ''' <summary>The send mode the entry names (SendConfiguration.AddressInfo.SendMode), None when it names none.</summary>
        Public ReadOnly Property WhatIsMySendMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType
            Get
                Dim ret As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType
                If [Enum].TryParse(If(SendConfiguration.AddressInfo.SendMode, ""), True, ret) Then Return ret
                Return Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.None
            End Get
        End Property
        Public WhatIsMyTargetModel As String = ""
        Public Function Copy() As CAbbr
            Return CType(DeepCopy(Me), CAbbr)
        End Function
    End Class
    <Serializable()> Partial Public Class CAbbrCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CAbbrCollection
            Return CType(DeepCopy(Me), CAbbrCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CBind
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CColorInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsAutoInfo As Boolean
        Public Mode As String = ""
        Public Function Copy() As CColorInfo
            Return CType(DeepCopy(Me), CColorInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CCommLine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CommLine As String = ""
        Public IsAutoInfo As Boolean
        Public Line As String = ""
    End Class
    <Serializable()> Partial Public Class CDateStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPositionAdjust()
    End Class
    <Serializable()> Partial Public Class CDimension
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public X As String = ""
        Public Y As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public FaxCommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFaxCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFaxCommonMode()
        Public IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIfaxMode()
        Public NetworkFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CNetworkFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CNetworkFaxMode()
    End Class
    <Serializable()> Partial Public Class CGroupAbbr
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AbbrNoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CAbbrNoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CAbbrNoList()
        ''' <summary>The group's own number (GroupAbbrNo).</summary>
        Public ReadOnly Property DispGroupAbbrNo As String
            Get
                Return GroupAbbrNo
            End Get
        End Property
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Furigana As String = ""
        Public GroupAbbrNo As String = ""
        ''' <summary>The number before the VLAN address book's first group.</summary>
        Public Const VlanBase As Integer = 100
        ''' <summary>The slot holds a group, by its flag as the group screen and Utility.CGroupAbbr name it:
        ''' registered (Already), changed (Modify), added (Add), pasted (New_), imported (Import), or, with a
        ''' name, Update (a local file's registered group; the screen's Delete clears it and leaves the flag).
        ''' The VLAN book's groups (numbered from 101) go by its screen's names: Added, Edited, Imported,
        ''' ImportedAndEdited, or NoEdit (its name of a free slot too) with a name. Free and deleted slots hold none.</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Dim intNo As Integer
                If Integer.TryParse(GroupAbbrNo, intNo) AndAlso intNo > VlanBase Then
                    Select Case EditFlag
                        Case Common.CEnumDefine.EEditFlag.Added, Common.CEnumDefine.EEditFlag.Edited, Common.CEnumDefine.EEditFlag.Imported, Common.CEnumDefine.EEditFlag.ImportedAndEdited
                            Return True
                        Case Common.CEnumDefine.EEditFlag.NoEdit
                            Return Name <> ""
                    End Select
                    Return False
                End If
                Select Case EditFlag
                    Case Common.CEnumDefine.EEditFlag.Already, Common.CEnumDefine.EEditFlag.Modify, Common.CEnumDefine.EEditFlag.Add, Common.CEnumDefine.EEditFlag.New_, Common.CEnumDefine.EEditFlag.Import
                        Return True
                    Case Common.CEnumDefine.EEditFlag.Update
                        Return Name <> ""
                End Select
                Return False
            End Get
        End Property
        ''' <summary>The slot holds a group, in error or not.</summary>
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntry OrElse IsError
            End Get
        End Property
        Public IsWellUse As Boolean
        Public Language As String = ""
        Public Model As String = ""
        Public Name As String = ""
        Public ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence()
        Public SearchKey As String = ""
        Public SendGroup As String = ""
        Public Property WhatIsMySendGroup As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType
        Public Function Copy() As CGroupAbbr
            Return CType(DeepCopy(Me), CGroupAbbr)
        End Function
    End Class
    <Serializable()> Partial Public Class CGroupAbbrCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbr
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbr)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbr)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbr) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbr)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbr)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbr) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbr) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CGroupAbbrCollection
            Return CType(DeepCopy(Me), CGroupAbbrCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CHorizontal
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CJobCommonConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ColorInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CColorInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CColorInfo()
    End Class
    <Serializable()> Partial Public Class CNetworkFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Model As String = ""
    End Class
    <Serializable()> Partial Public Class COriginalErase
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Bottom As String = ""
        Public Center As String = ""
        Public IsFrameErase As Boolean
        Public Left As String = ""
        Public Right As String = ""
        Public Top As String = ""
    End Class
    <Serializable()> Partial Public Class COriginalImage
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class COriginalSize
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Dimension As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CDimension = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CDimension()
        Public SizeCode As String = ""
    End Class
    <Serializable()> Partial Public Class CPageStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPositionAdjust()
    End Class
    <Serializable()> Partial Public Class CPositionAdjust
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Horizontal As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CHorizontal = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CHorizontal()
        Public Vertical As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CVertical = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CVertical()
    End Class
    <Serializable()> Partial Public Class CPrintConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public TextPrintInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CTextPrintInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CTextPrintInfo()
    End Class
    <Serializable()> Partial Public Class CProgramKey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        ''' <summary>The key's own number (KeyNo).</summary>
        Public ReadOnly Property DispKeyNo As String
            Get
                Return KeyNo
            End Get
        End Property
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public EnableCommunicationSetting As String = ""
        Public EnableScanSetting As String = ""
        Public FaxConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CFaxConfiguration()
        ' IsEnableCommunicationSetting is EnableCommunicationSetting ("True"/"False", empty when never set) as a Boolean.
        Public Property IsEnableCommunicationSetting As Boolean
            Get
                Return EnableCommunicationSetting <> "" AndAlso Convert.ToBoolean(EnableCommunicationSetting)
            End Get
            Set(ByVal value As Boolean)
                EnableCommunicationSetting = value.ToString()
            End Set
        End Property
        ' IsEnableScanSetting is EnableScanSetting ("True"/"False", empty when never set) as a Boolean.
        Public Property IsEnableScanSetting As Boolean
            Get
                Return EnableScanSetting <> "" AndAlso Convert.ToBoolean(EnableScanSetting)
            End Get
            Set(ByVal value As Boolean)
                EnableScanSetting = value.ToString()
            End Set
        End Property
        ''' <summary>The slot holds a key, by its flag as the key screens and Utility.CProgramKey name it: registered
        ''' (NeedMatching, the VLAN screen's NOCHANGE), changed (NeedModification, CHANGE), set on a free slot
        ''' (NewReserved, ADDCHANGE, and then changed entry_edited, the VLAN screen's SCHEDULEAPPEND / SCHEDULECHANGE),
        ''' pasted or imported (NoNeedDeletion, NewReservedNoNeedDeletion), or, holding a send mode, Update (a local
        ''' file's registered key; the screen's Delete clears it and leaves the flag). Free and deleted slots hold none.</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Select Case EditFlag
                    Case Common.CEnumDefine.EEditFlag.NeedMatching, Common.CEnumDefine.EEditFlag.NeedModification, Common.CEnumDefine.EEditFlag.NewReserved, Common.CEnumDefine.EEditFlag.entry_edited,
                         Common.CEnumDefine.EEditFlag.SCHEDULEAPPEND, Common.CEnumDefine.EEditFlag.SCHEDULECHANGE, Common.CEnumDefine.EEditFlag.NoNeedDeletion, Common.CEnumDefine.EEditFlag.NewReservedNoNeedDeletion
                        Return True
                    Case Common.CEnumDefine.EEditFlag.Update
                        Return WhatIsMySendMode <> Common.CEnumDefine.SendModeType.None
                End Select
                Return False
            End Get
        End Property
        ''' <summary>The slot holds a key, in error (error_) or not.</summary>
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntry OrElse IsError
            End Get
        End Property
        Public JobCommonConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CJobCommonConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CJobCommonConfiguration()
        Public KeyNo As String = ""
        Public Name As String = ""
        Public PrintConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPrintConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPrintConfiguration()
        Public ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence()
        Public ScanConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CScanConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CScanConfiguration()
        Public SendConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CSendConfiguration()
        ''' <summary>The send group the key names (SendConfiguration.SendGroup), Fax when it names none.</summary>
        Public ReadOnly Property WhatIsMySendGroup As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType
            Get
                Dim ret As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType
                If [Enum].TryParse(If(SendConfiguration.SendGroup, ""), True, ret) Then Return ret
                Return Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType.Fax
            End Get
        End Property
        ''' <summary>The send mode the entry names (SendConfiguration.AddressInfo.SendMode), None when it names none.</summary>
        Public ReadOnly Property WhatIsMySendMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType
            Get
                Dim ret As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType
                If [Enum].TryParse(If(SendConfiguration.AddressInfo.SendMode, ""), True, ret) Then Return ret
                Return Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.None
            End Get
        End Property
        ''' <summary>The model kind the key was made for (FaxConfiguration.NetworkFaxMode.Model), Color when it names none.</summary>
        Public ReadOnly Property WhatIsMyTargetModel As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.TargetModelType
            Get
                Dim ret As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.TargetModelType
                If [Enum].TryParse(If(FaxConfiguration.NetworkFaxMode.Model, ""), True, ret) Then Return ret
                Return Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.TargetModelType.Color
            End Get
        End Property
        Public Function Copy() As CProgramKey
            Return CType(DeepCopy(Me), CProgramKey)
        End Function
    End Class
    <Serializable()> Partial Public Class CProgramKeyCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CResolution
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CScanConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Bind As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CBind = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CBind()
        Public FileFormat As String = ""
        Public OriginalErase As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.COriginalErase = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.COriginalErase()
        Public OriginalImage As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.COriginalImage = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.COriginalImage()
        Public OriginalSize As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.COriginalSize = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.COriginalSize()
        Public Resolution As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CResolution = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CResolution()
        Public Zoom As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CZoom = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CZoom()
        Public Function Copy() As CScanConfiguration
            Return CType(DeepCopy(Me), CScanConfiguration)
        End Function
    End Class
    <Serializable()> Partial Public Class CSendConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AddressInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CAddressInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CAddressInfo()
        Public SendGroup As String = ""
    End Class
    <Serializable()> Partial Public Class CStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPositionAdjust()
    End Class
    <Serializable()> Partial Public Class CTextPrintInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DateStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CDateStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CDateStamp()
        Public PageStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPageStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CPageStamp()
        Public Stamp As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CStamp()
    End Class
    <Serializable()> Partial Public Class CVertical
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CXYZoom
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public X As String = ""
        Public Y As String = ""
    End Class
    <Serializable()> Partial Public Class CZoom
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public XYZoom As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CXYZoom = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CXYZoom()
    End Class
End Namespace
