' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751: the data objects'
' methods plugin 001 calls (reset to defaults, edited/error state from the edit flags, entry counts).

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
    Partial Public Class CAbbr
        ''' <summary>Puts every value back to a new entry's default; the entry's number and
        ''' its edit flag stay (see ResetValues).</summary>
        Public Sub SetDefault(Optional ByVal isKeepEditFlag As Boolean = False)
            ResetValues(isKeepEditFlag)
        End Sub
    End Class
    Partial Public Class CAbbr
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CAbbrCollection
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CGroupAbbr
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
        ''' <summary>Puts every value back to a new entry's default; the entry's number and
        ''' its edit flag stay (see ResetValues).</summary>
        Public Sub SetDefault(Optional ByVal isKeepEditFlag As Boolean = False)
            ResetValues(isKeepEditFlag)
        End Sub
    End Class
    Partial Public Class CGroupAbbrCollection
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CProgramKey
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
        ''' <summary>Puts every value back to a new entry's default; the entry's number and
        ''' its edit flag stay (see ResetValues).</summary>
        Public Sub SetDefault(Optional ByVal isKeepEditFlag As Boolean = False)
            ResetValues(isKeepEditFlag)
        End Sub
    End Class
    Partial Public Class CProgramKeyCollection
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter
    Partial Public Class CFaxCommonMode
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CAddressInfo
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CProgramPageName
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault(Optional ByVal isKeepEditFlag As Boolean = False)
            ResetValues(isKeepEditFlag)
        End Sub
    End Class
    Partial Public Class CProgramPageNameList
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CReferLicence
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
    Partial Public Class CAddressRangeCollection
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent
    Partial Public Class COperationLevel
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
    Partial Public Class CContentSetting
        ''' <summary>Clears the entry's data back to a new entry's default; the entry's number stays.</summary>
        Public Sub ClearData()
            ResetValues(True)
        End Sub
        ''' <summary>True when this entry is the default one (its number is the default number).</summary>
        Public Function IsDefault(ByVal defaultNo As String) As Boolean
            Return SameNumber(ContentNo, defaultNo)
        End Function
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault(Optional ByVal isKeepEditFlag As Boolean = False)
            ResetValues(isKeepEditFlag)
        End Sub
    End Class
    Partial Public Class CContentSettingCollection
        Public Function Copy() As CContentSettingCollection
            Return CType(DeepCopy(Me), CContentSettingCollection)
        End Function
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CFaxSenderInfo
        ''' <summary>True when this entry is the default one (its number is the default number).</summary>
        Public Function IsDefault(ByVal defaultNo As String) As Boolean
            Return SameNumber(Index, defaultNo)
        End Function
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CPrefixSetting
        ''' <summary>Clears the entry's data back to a new entry's default; the entry's number stays.</summary>
        Public Sub ClearData()
            ResetValues(True)
        End Sub
    End Class
    Partial Public Class CPrefixSettingCollection
        Public Function Copy() As CPrefixSettingCollection
            Return CType(DeepCopy(Me), CPrefixSettingCollection)
        End Function
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CSubjectSetting
        ''' <summary>Clears the entry's data back to a new entry's default; the entry's number stays.</summary>
        Public Sub ClearData()
            ResetValues(True)
        End Sub
        ''' <summary>True when this entry is the default one (its number is the default number).</summary>
        Public Function IsDefault(ByVal defaultNo As String) As Boolean
            Return SameNumber(SubjectNo, defaultNo)
        End Function
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault(Optional ByVal isKeepEditFlag As Boolean = False)
            ResetValues(isKeepEditFlag)
        End Sub
    End Class
    Partial Public Class CSubjectSettingCollection
        Public Function Copy() As CSubjectSettingCollection
            Return CType(DeepCopy(Me), CSubjectSettingCollection)
        End Function
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CSuffixSetting
        ''' <summary>Clears the entry's data back to a new entry's default; the entry's number stays.</summary>
        Public Sub ClearData()
            ResetValues(True)
        End Sub
    End Class
    Partial Public Class CSuffixSettingCollection
        Public Function Copy() As CSuffixSettingCollection
            Return CType(DeepCopy(Me), CSuffixSettingCollection)
        End Function
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
    Partial Public Class CAuthSetting
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CStrengthenAuthSetting
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CTrackInfo
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CTrackInfoCollection
        ''' <summary>True when an edit flag here or below says the data was changed, or a counter clear is asked for.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me) OrElse List.Cast(Of CTrackInfo)().Any(Function(x) x IsNot Nothing AndAlso x.IsExecuteCounterClear)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
        ''' <summary>The number of registered entries.</summary>
        Public Function GetEntryCount() As Integer
            Dim n As Integer = 0
            For Each o As Object In List
                If o IsNot Nothing AndAlso o.IsEntry Then n += 1
            Next
            Return n
        End Function
    End Class
    Partial Public Class CUserInfo
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CUserInfoCollection
        ''' <summary>True when an edit flag here or below says the data was changed, or a counter clear is asked for.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me) OrElse List.Cast(Of CUserInfo)().Any(Function(x) x IsNot Nothing AndAlso x.IsExecuteCounterClear)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
        ''' <summary>The number of registered entries.</summary>
        Public Function GetEntryCount() As Integer
            Dim n As Integer = 0
            For Each o As Object In List
                If o IsNot Nothing AndAlso o.IsEntry Then n += 1
            Next
            Return n
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
    Partial Public Class CAuthenticationServerInfo
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CAuthenticationServerInfoList
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CBwPrint
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CCardInformationWriteSetting
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CColorPrint
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CIccServerGroupInfo
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CIccServerGroupInfoList
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CIccServerGroupServerInfo
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CIccServerGroupServerInfoList
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CPrintEasyAuthentication
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CServerGroupInfo
        ''' <summary>True when this entry is the default one (its number is the default number).</summary>
        Public Function IsDefault(ByVal defaultNo As String) As Boolean
            Return SameNumber(Index, defaultNo)
        End Function
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CServerGroupInfoList
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CSimpleServerGroupInfo
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CSimpleServerGroupInfoList
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
    Partial Public Class CSimpleServerGroupServerInfo
        ''' <summary>Puts every value back to a new entry's default; the entry's number stays.</summary>
        Public Sub SetDefault()
            ResetValues(False)
        End Sub
    End Class
    Partial Public Class CSimpleServerGroupServerInfoList
        ''' <summary>True when an edit flag here or below says the data was changed.</summary>
        Public ReadOnly Property IsEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(Me)
            End Get
        End Property
        ''' <summary>True when an edit flag here or below marks an error.</summary>
        Public ReadOnly Property IsError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(Me)
            End Get
        End Property
    End Class
End Namespace
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter
    ' The device's counters of each kind, kept by counter type; a type the device never reported
    ' counts 0.
    Partial Public Class CTotalCounterInfoList
        Public Counts As New Dictionary(Of Integer, Long)
        Public Function GetByType(ByVal type As ETotalCounterType2) As Long
            Return CounterValue(Counts, type)
        End Function
    End Class
    Partial Public Class CCopyCounterInfoList
        Public Counts As New Dictionary(Of Integer, Long)
        Public Function GetByType(ByVal type As ETotalCopyCounterType) As Long
            Return CounterValue(Counts, type)
        End Function
    End Class
    Partial Public Class CScanFaxCounterInfoList
        Public Counts As New Dictionary(Of Integer, Long)
        Public Function GetByType(ByVal type As ETotalScanFaxCounterType) As Long
            Return CounterValue(Counts, type)
        End Function
    End Class
    Partial Public Class CPrintCounterInfoList
        Public Counts As New Dictionary(Of Integer, Long)
        Public CountsA4 As New Dictionary(Of Integer, Long)
        Public Function GetByType(ByVal type As ETotalPrintCounterType) As Long
            Return CounterValue(Counts, type)
        End Function
        Public Function GetByTypeA4(ByVal type As ETotalPrintCounterTypeA4) As Long
            Return CounterValue(CountsA4, type)
        End Function
    End Class
    Partial Public Class CPaperSheetInfoList
        Public Counts As New Dictionary(Of Integer, Long)
        Public CountsA4 As New Dictionary(Of Integer, Long)
        Public Function GetByType(ByVal type As EPaperSheetType) As Long
            Return CounterValue(Counts, type)
        End Function
        Public Function GetByTypeA4(ByVal type As EPaperSheetType) As Long
            Return CounterValue(CountsA4, type)
        End Function
    End Class

    Friend Module CCounterValue
        Friend Function CounterValue(ByVal counts As Dictionary(Of Integer, Long), ByVal type As Object) As Long
            Dim v As Long
            If counts IsNot Nothing AndAlso counts.TryGetValue(CInt(type), v) Then Return v
            Return 0
        End Function
    End Module
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
    ' A user's or department's print counters: TotalCounterList holds the total, the full-colour
    ' and the black-and-white count, in that order. Under "Black" colour management every page
    ' counts as black and white.
    Partial Public Class CTrackCounter
        Public Function TotalCounter(ByVal isMonoMachine As Boolean) As String
            Return CPrintCounters.Total(TotalCounterList, isMonoMachine)
        End Function
        Public Function ColorCounter(ByVal colorManage As CUserAndTrack) As String
            Return CPrintCounters.Color(TotalCounterList, colorManage)
        End Function
        Public Function BwCounter(ByVal colorManage As CUserAndTrack) As String
            Return CPrintCounters.Bw(TotalCounterList, colorManage)
        End Function
    End Class
    Partial Public Class CAuthCounter
        Public Function TotalCounter(ByVal isMonoMachine As Boolean) As String
            Return CPrintCounters.Total(TotalCounterList, isMonoMachine)
        End Function
        Public Function ColorCounter(ByVal colorManage As CUserAndTrack) As String
            Return CPrintCounters.Color(TotalCounterList, colorManage)
        End Function
        Public Function BwCounter(ByVal colorManage As CUserAndTrack) As String
            Return CPrintCounters.Bw(TotalCounterList, colorManage)
        End Function
    End Class

    Friend NotInheritable Class CPrintCounters
        Private Shared Function CountAt(ByVal list As CTotalCounterList, ByVal i As Integer) As Long
            Dim v As Long
            If list IsNot Nothing AndAlso i < list.Count AndAlso list(i) IsNot Nothing AndAlso Long.TryParse(list(i).Count, v) Then Return v
            Return 0
        End Function
        Private Shared Function BlackManaged(ByVal colorManage As CUserAndTrack) As Boolean
            Return colorManage IsNot Nothing AndAlso String.Equals(colorManage.ColorManage, "Black", StringComparison.OrdinalIgnoreCase)
        End Function
        Friend Shared Function Total(ByVal list As CTotalCounterList, ByVal isMonoMachine As Boolean) As String
            If isMonoMachine Then Return CountAt(list, 2).ToString()
            Return CountAt(list, 0).ToString()
        End Function
        Friend Shared Function Color(ByVal list As CTotalCounterList, ByVal colorManage As CUserAndTrack) As String
            If BlackManaged(colorManage) Then Return "0"
            Return CountAt(list, 1).ToString()
        End Function
        Friend Shared Function Bw(ByVal list As CTotalCounterList, ByVal colorManage As CUserAndTrack) As String
            If BlackManaged(colorManage) Then Return CountAt(list, 0).ToString()
            Return CountAt(list, 2).ToString()
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
    ' The parts of the authentication settings: the server list's edit flag and server groups, the
    ' authentication mode (server detail, server down, job execution, extension server).
    Partial Public Class CAuthSetting
        Public ReadOnly Property IsServerEdited() As Boolean
            Get
                Return Flagged(ServerEditFlag, False) OrElse CDataObjectUtil.IsEditedBelow(ServerGroupSetting)
            End Get
        End Property
        Public ReadOnly Property IsServerError() As Boolean
            Get
                Return Flagged(ServerEditFlag, True) OrElse CDataObjectUtil.IsErrorBelow(ServerGroupSetting)
            End Get
        End Property
        Public ReadOnly Property IsServerDetailEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(AuthMode)
            End Get
        End Property
        Public ReadOnly Property IsServerDetailError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(AuthMode)
            End Get
        End Property
        Public ReadOnly Property IsServerDownEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(AuthMode)
            End Get
        End Property
        Public ReadOnly Property IsServerDownError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(AuthMode)
            End Get
        End Property
        Public ReadOnly Property IsJobExecutionEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(AuthAndPrintSetting)
            End Get
        End Property
        Public ReadOnly Property IsJobExecutionError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(AuthAndPrintSetting)
            End Get
        End Property
        Public ReadOnly Property IsExtensionServerEdited() As Boolean
            Get
                Return CDataObjectUtil.IsEditedBelow(AuthDataSearch)
            End Get
        End Property
        Public ReadOnly Property IsExtensionServerError() As Boolean
            Get
                Return CDataObjectUtil.IsErrorBelow(AuthDataSearch)
            End Get
        End Property

        Private Shared Function Flagged(ByVal flag As Common.CEnumDefine.EEditFlag, ByVal errorOnly As Boolean) As Boolean
            Dim holder As New CFlagHolder With {.EditFlag = flag}
            If errorOnly Then Return CDataObjectUtil.IsErrorBelow(holder)
            Return CDataObjectUtil.IsEditedBelow(holder)
        End Function

        <Serializable()> Private Class CFlagHolder
            Inherits CDataObject
            Public EditFlag As Common.CEnumDefine.EEditFlag
        End Class
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
    ' The original size a program key starts with: A4 models start from A4, Sparrow models from
    ' the size they detect.
    Partial Public Class COriginalSize
        Public Sub SetDefaultForA4()
            SizeCode = "A4"
        End Sub
        Public Sub SetDefaultForSparrow()
            SizeCode = "Auto"
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751
    ' The device kinds the host asks about by system object id alone: the kinds of the models this
    ' stand-in knows, by their sysObjectID. A device's own answer comes from its own sysObjectID.
    Partial Public Class CDevice
        Public Const SysObjectIdSparrow12Sfp As String = "1.3.6.1.4.1.18334.1.2.1.2.1.1127.1"
        Public Const SysObjectIdSparrowBKSfp0 As String = "1.3.6.1.4.1.18334.1.2.1.2.1.1128.1"

        Public Shared Function IsSparrow_1_2_SFP_Device(ByVal sysOid As String) As Boolean
            Return String.Equals(If(sysOid, "").Trim(), SysObjectIdSparrow12Sfp, StringComparison.Ordinal)
        End Function
        Public Function IsSparrow_1_2_SFP_Device() As Boolean
            Return IsSparrow_1_2_SFP_Device(SysObjectId)
        End Function
        Public Shared Function IsSparrowBK_SFP_0(ByVal sysOid As String) As Boolean
            Return String.Equals(If(sysOid, "").Trim(), SysObjectIdSparrowBKSfp0, StringComparison.Ordinal)
        End Function
        Public Function IsSparrowBK_SFP_0() As Boolean
            Return IsSparrowBK_SFP_0(SysObjectId)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device
    ' How many users and departments the device can register: the device's total (AuthCapability.MaxEntry)
    ' is shared between them; the users' share is AuthMode.AssignedAuthUser (when it is a number from 1
    ' to the total, else all but the departments registered, at least one), the departments get the rest.
    ' A device never holds more departments than their share.
    Partial Public Class CAuthentication
        Public Function GetUserMaxEntryCount() As Integer
            Dim total As Integer = GetMaxEntryTotal()
            Dim assigned As Integer
            If Integer.TryParse(AuthSetting.AuthMode.AssignedAuthUser, assigned) AndAlso assigned >= 1 AndAlso assigned <= total Then
                Return assigned
            End If
            Return Math.Max(total - Math.Max(TrackCollection.GetEntryCount(), 1), 0)
        End Function
        Public Function GetTrackMaxEntryCount() As Integer
            Return GetMaxEntryTotal() - GetUserMaxEntryCount()
        End Function
        Private Function GetMaxEntryTotal() As Integer
            Dim total As Integer
            If Integer.TryParse(AuthCapability.MaxEntry, total) AndAlso total > 0 Then
                Return total
            End If
            Return 0
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751
    ' A V751 device is one of the formats the host converts between (v2.DataObject.IDevice),
    ' known by its version name.
    Partial Public Class CDevice
        Implements DRADEVIO.bt.psa.v2.DataObject.IDevice

        Public Function Key() As Object Implements DRADEVIO.bt.psa.v2.DataObject.IDevice.Key
            Return "DataObjectV751"
        End Function
    End Class
End Namespace

' Lists of fixed size on the device: a new device has all their slots, empty.
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network
    Partial Public Class CLdap
        ''' <summary>The five LDAP servers.</summary>
        Public Sub New()
            For i As Integer = 1 To 5
                ServerList.Add(New Parameter.CLdapServer)
            Next
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
    Partial Public Class CLdapServer
        ''' <summary>The user the server is searched with.</summary>
        Public Sub New()
            AuthenticationUserList.Add(New CAuthenticationUser)
        End Sub
    End Class

    Partial Public Class CDiffieHellman2
        ''' <summary>The four Diffie-Hellman group choices of an IPsec rule.</summary>
        Public Sub New()
            For i As Integer = 1 To 4
                DiffieHellmanList.Add(New Network.CDiffieHellman)
            Next
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device
    Partial Public Class CDpwsExtensionSetting
        ''' <summary>The three proxies.</summary>
        Public Sub New()
            For i As Integer = 1 To 3
                ProxySettingList.Add(New CProxySetting)
            Next
        End Sub
    End Class

    Partial Public Class COpenapiAppSetting
        ''' <summary>The six application groups.</summary>
        Public Sub New()
            For i As Integer = 1 To 6
                OpenapiAppGroupList.Add(New AdminSetting.Permanent.Parameter.COpenapiAppGroup)
            Next
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device
    Partial Public Class CInputUnit
        ''' <summary>The device's twenty paper trays.</summary>
        Public Sub New()
            For i As Integer = 1 To 20
                TrayList.Add(New CTray)
            Next
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box
    Partial Public Class CUserBoxList
        ''' <summary>The boxes of one department; Nothing when it has none.</summary>
        Public Function ItemByTrackID(ByVal trackId As String) As CUserBoxList
            Dim ret As New CUserBoxList
            For Each b As CBoxInfo In List
                If b IsNot Nothing AndAlso b.TrackID = trackId Then ret.Add(b)
            Next
            If ret.Count = 0 Then Return Nothing
            Return ret
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
    Partial Public Class CUserInfoCollection
        ''' <summary>The user with this authentication number; Nothing when there is none.</summary>
        Public Function ItemByAuthNo(ByVal authNo As Integer) As CUserInfo
            For Each u As CUserInfo In List
                Dim n As Integer
                If u IsNot Nothing AndAlso Integer.TryParse(u.AuthUserSetting.AuthNo, n) AndAlso n = authNo Then Return u
            Next
            Return Nothing
        End Function
    End Class
End Namespace
