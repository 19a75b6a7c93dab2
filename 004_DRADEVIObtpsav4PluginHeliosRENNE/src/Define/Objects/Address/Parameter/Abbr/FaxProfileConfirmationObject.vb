' Holds fax-related address parameters in plain holder classes. Each class exposes its settings as
' read/write properties backed by private fields that start out as fresh default instances.
' CFaxConfiguration is the root of one tree: it owns a CFaxCommonMode, a CFaxSendMode, a
' CNetworkFaxMode and a CIfaxCapability, and its Copy and Equals call the same-named methods on
' those four members. Every class has the same pair of methods. Copy builds a new instance,
' passing CDefineItem values across by plain assignment and calling Copy on nested setting
' objects. Equals compares members in declaration order and returns False at the first mismatch.
' CFaxMode, CIfaxMode, CIPAddressFaxMode, CIPFaxT38, CNotificationMode and CFtpServerMode follow
' the same pattern but are not members of CFaxConfiguration here.
Namespace Define.Objects.Address.Parameter.Abbr

    ''' <summary>
    ''' The class that contains information of FaxConfiguration
    ''' </summary>
    Public Class CFaxConfiguration
        ''' <summary>
        ''' The common-mode group starts as a new CFaxCommonMode through the field initialiser, so a
        ''' freshly built object never returns Nothing here. Copy and Equals call members on this
        ''' value without a null check, so assigning Nothing through the setter makes both throw on
        ''' their next use.
        ''' </summary>
        Public Property FaxCommonMode() As CFaxCommonMode
            Get
                Return Me.myFaxCommonMode
            End Get
            Set(ByVal value As CFaxCommonMode)
                ' The setter stores the given instance as-is, with no validation and no cloning.
                ' Because CFaxCommonMode is a class, the caller and this object then share one
                ' instance, and later edits through either are seen by both; pass value.Copy()
                ' when an independent group is needed.
                Me.myFaxCommonMode = value
            End Set
        End Property
        ''' <summary>
        ''' Eager initialisation is what lets Copy and Equals dereference this field straight away;
        ''' the same pattern backs every other property in this file.
        ''' </summary>
        Private myFaxCommonMode As CFaxCommonMode = New CFaxCommonMode

        ''' <summary>
        ''' The send-mode group follows the same rules as FaxCommonMode: it defaults to a new
        ''' instance and is shared with whoever assigned it.
        ''' </summary>
        Public Property FaxSendMode() As CFaxSendMode
            Get
                Return Me.myFaxSendMode
            End Get
            Set(ByVal value As CFaxSendMode)
                Me.myFaxSendMode = value
            End Set
        End Property
        ''' <summary>
        ''' Initialised here so that Me.FaxSendMode.Copy() and Me.FaxSendMode.Equals(...) work on a
        ''' fresh object.
        ''' </summary>
        Private myFaxSendMode As CFaxSendMode = New CFaxSendMode

        ''' <summary>
        ''' The network-fax group holds a single Model value (see CNetworkFaxMode); it is kept as
        ''' its own object so that it is copied and compared as a unit.
        ''' </summary>
        Public Property NetworkFaxMode() As CNetworkFaxMode
            Get
                Return Me.myNetworkFaxMode
            End Get
            Set(ByVal value As CNetworkFaxMode)
                Me.myNetworkFaxMode = value
            End Set
        End Property
        ''' <summary>
        ''' A new default CNetworkFaxMode keeps the Copy and Equals calls below from meeting
        ''' Nothing.
        ''' </summary>
        Private myNetworkFaxMode As CNetworkFaxMode = New CNetworkFaxMode

        ''' <summary>
        ''' The property is named IfaxMode, but its type is CIfaxCapability, not the CIfaxMode class
        ''' declared further down. Code that fills this property must build a CIfaxCapability.
        ''' </summary>
        Public Property IfaxMode() As CIfaxCapability
            Get
                Return Me.myIfaxMode
            End Get
            Set(ByVal value As CIfaxCapability)
                Me.myIfaxMode = value
            End Set
        End Property
        ''' <summary>
        ''' Starts as a new CIfaxCapability, whose own field in turn starts as a new CCapability.
        ''' </summary>
        Private myIfaxMode As CIfaxCapability = New CIfaxCapability

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CFaxConfiguration
            ' Constructing the result runs its field initialisers, which create four default
            ' sub-objects. The assignments below replace each of them, so those defaults never
            ' reach the caller.
            Dim objAfterCopy As New CFaxConfiguration

            ' Each of the four members is duplicated through its own Copy, so the result does not
            ' share these sub-objects with Me. How deep the copy goes is decided inside each Copy.
            ' For example, CFaxCommonMode.Copy copies CommLine and InOutSide but hands its six
            ' CDefineItem values across by plain assignment.
            objAfterCopy.FaxCommonMode = Me.FaxCommonMode.Copy()
            objAfterCopy.FaxSendMode = Me.FaxSendMode.Copy()
            objAfterCopy.NetworkFaxMode = Me.NetworkFaxMode.Copy()
            ' CIfaxCapability.Copy goes one level further and copies its Capability through
            ' CCapability.Copy.
            objAfterCopy.IfaxMode = Me.IfaxMode.Copy()

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CFaxConfiguration) As Boolean

            ' The checks run in the order common, send, network, Ifax, and stop at the first
            ' difference, so later members' Equals methods are not called once an earlier one
            ' fails. objInfo must not be Nothing: reading objInfo.FaxCommonMode on Nothing throws
            ' NullReferenceException instead of returning False.
            If Not Me.FaxCommonMode.Equals(objInfo.FaxCommonMode) Then
                Return False
            End If

            ' This check is reached only when the common-mode groups matched. For example, if only
            ' the send timers differ, the first check passes and this one returns False through
            ' CFaxSendMode.Equals and CTimer.Equals.
            If Not Me.FaxSendMode.Equals(objInfo.FaxSendMode) Then
                Return False
            End If

            If Not Me.NetworkFaxMode.Equals(objInfo.NetworkFaxMode) Then
                Return False
            End If

            If Not Me.IfaxMode.Equals(objInfo.IfaxMode) Then
                Return False
            End If

            ' Reached only when all four nested comparisons agree. What counts as equal for each
            ' member is decided by that member's own Equals.
            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of FaxCommonMode
    ''' </summary>
    Public Class CFaxCommonMode
        ''' <summary>
        ''' This property and five others here are CDefineItem values. Only CommLine and InOutSide
        ''' are setting objects with their own Copy and Equals, and that difference shapes Copy
        ''' below.
        ''' </summary>
        Public Property FaxCapability() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFaxCapability
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFaxCapability = value
            End Set
        End Property
        ''' <summary>
        ''' Each CDefineItem field starts as a new default item, so its Equals can be called before
        ''' any value is assigned.
        ''' </summary>
        Private myFaxCapability As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' CommLine is one of the two nested setting objects in this class; it is duplicated
        ''' through CCommLine.Copy rather than assigned.
        ''' </summary>
        Public Property CommLine() As CCommLine
            Get
                Return Me.myCommLine
            End Get
            Set(ByVal value As CCommLine)
                Me.myCommLine = value
            End Set
        End Property
        ''' <summary>
        ''' A default CCommLine, so Copy and Equals can call into it on a fresh object.
        ''' </summary>
        Private myCommLine As CCommLine = New CCommLine

        Public Property Overseas() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myOverseas
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myOverseas = value
            End Set
        End Property
        Private myOverseas As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property Ecm() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEcm
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myEcm = value
            End Set
        End Property
        Private myEcm As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property V34Modem() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myV34Modem
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myV34Modem = value
            End Set
        End Property
        Private myV34Modem As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' InOutSide groups an Enable and a Side value (see CInOutSide) and is copied and compared
        ''' as a unit.
        ''' </summary>
        Public Property InOutSide() As CInOutSide
            Get
                Return Me.myInOutSide
            End Get
            Set(ByVal value As CInOutSide)
                Me.myInOutSide = value
            End Set
        End Property
        ''' <summary>
        ''' A default CInOutSide, whose own Enable and Side fields also start as new CDefineItem
        ''' instances.
        ''' </summary>
        Private myInOutSide As CInOutSide = New CInOutSide

        Public Property NumberOfOriginal() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myNumberOfOriginal
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myNumberOfOriginal = value
            End Set
        End Property
        Private myNumberOfOriginal As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property Check() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myCheck
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myCheck = value
            End Set
        End Property
        Private myCheck As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CFaxCommonMode
            ' The defaults created by this constructor call are overwritten member by member
            ' below.
            Dim objAfterCopy As New CFaxCommonMode

            ' The CDefineItem members are passed across by plain assignment, with no Copy call. If
            ' CDefineItem is a reference type, the copy and the original then refer to the same
            ' item objects, and a change made inside one item is visible through both.
            objAfterCopy.FaxCapability = Me.FaxCapability
            ' CommLine is duplicated through CCommLine.Copy, so the result gets its own CCommLine
            ' object.
            objAfterCopy.CommLine = Me.CommLine.Copy()
            objAfterCopy.Overseas = Me.Overseas
            objAfterCopy.Ecm = Me.Ecm
            objAfterCopy.V34Modem = Me.V34Modem
            ' InOutSide is also duplicated, and CInOutSide.Copy in turn assigns Enable and Side
            ' directly. A call to CFaxConfiguration.Copy therefore passes through three levels
            ' here: CFaxConfiguration.Copy, then CFaxCommonMode.Copy, then CInOutSide.Copy.
            objAfterCopy.InOutSide = Me.InOutSide.Copy()
            objAfterCopy.NumberOfOriginal = Me.NumberOfOriginal
            objAfterCopy.Check = Me.Check

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CFaxCommonMode) As Boolean

            ' Eight comparisons in declaration order, returning at the first mismatch. For
            ' example, two objects that differ only in Check pass the first seven tests and return
            ' False at the last. If a member of Me was set to Nothing through its setter, calling
            ' its Equals throws NullReferenceException. A Nothing objInfo throws as well.
            If Not Me.FaxCapability.Equals(objInfo.FaxCapability) Then
                Return False
            End If

            ' CommLine is compared through CCommLine.Equals, so the rule for equal communication
            ' lines lives in that type.
            If Not Me.CommLine.Equals(objInfo.CommLine) Then
                Return False
            End If

            If Not Me.Overseas.Equals(objInfo.Overseas) Then
                Return False
            End If

            If Not Me.Ecm.Equals(objInfo.Ecm) Then
                Return False
            End If

            If Not Me.V34Modem.Equals(objInfo.V34Modem) Then
                Return False
            End If

            ' InOutSide.Equals compares Enable, then Side.
            If Not Me.InOutSide.Equals(objInfo.InOutSide) Then
                Return False
            End If

            If Not Me.NumberOfOriginal.Equals(objInfo.NumberOfOriginal) Then
                Return False
            End If

            If Not Me.Check.Equals(objInfo.Check) Then
                Return False
            End If

            ' Returned only after all eight members compare equal.
            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of FaxSendMode
    ''' </summary>
    Public Class CFaxSendMode
        ''' <summary>
        ''' This class has nine send settings; Timer is the only one that is a nested setting
        ''' object, and the other eight are CDefineItem values.
        ''' </summary>
        Public Property QuickSend() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myQuickSend
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myQuickSend = value
            End Set
        End Property
        Private myQuickSend As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property PasswordSend() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPasswordSend
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPasswordSend = value
            End Set
        End Property
        Private myPasswordSend As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property PollingSend() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPollingSend
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPollingSend = value
            End Set
        End Property
        Private myPollingSend As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property FCode() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFCode
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFCode = value
            End Set
        End Property
        Private myFCode As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property IdSend() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myIdSend
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myIdSend = value
            End Set
        End Property
        Private myIdSend As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Timer is the one member of this class that Copy duplicates through its own Copy, and
        ''' Equals compares it through CTimer.Equals.
        ''' </summary>
        Public Property Timer() As CTimer
            Get
                Return Me.myTimer
            End Get
            Set(ByVal value As CTimer)
                Me.myTimer = value
            End Set
        End Property
        ''' <summary>
        ''' A default CTimer keeps Me.Timer.Copy() and Me.Timer.Equals(...) from meeting Nothing.
        ''' </summary>
        Private myTimer As CTimer = New CTimer

        Public Property TxSUB() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myTxSUB
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myTxSUB = value
            End Set
        End Property
        Private myTxSUB As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property TxPWD() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myTxPWD
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myTxPWD = value
            End Set
        End Property
        Private myTxPWD As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property TxSEP() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myTxSEP
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myTxSEP = value
            End Set
        End Property
        Private myTxSEP As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CFaxSendMode
            ' The result's nine default members are replaced by the assignments below.
            Dim objAfterCopy As New CFaxSendMode

            ' The eight CDefineItem members, from QuickSend through TxSEP with Timer skipped, are
            ' assigned directly, so for a reference type the copy keeps the original's item
            ' objects.
            objAfterCopy.QuickSend = Me.QuickSend
            objAfterCopy.PasswordSend = Me.PasswordSend
            objAfterCopy.PollingSend = Me.PollingSend
            objAfterCopy.FCode = Me.FCode
            objAfterCopy.IdSend = Me.IdSend
            ' Only Timer is duplicated here, which gives the copy its own CTimer.
            objAfterCopy.Timer = Me.Timer.Copy()
            objAfterCopy.TxSUB = Me.TxSUB
            objAfterCopy.TxPWD = Me.TxPWD
            objAfterCopy.TxSEP = Me.TxSEP

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CFaxSendMode) As Boolean

            ' Nine checks in declaration order. For example, objects that differ only in TxSEP run
            ' all nine comparisons before returning False, while a difference in QuickSend returns
            ' after the first.
            If Not Me.QuickSend.Equals(objInfo.QuickSend) Then
                Return False
            End If

            If Not Me.PasswordSend.Equals(objInfo.PasswordSend) Then
                Return False
            End If

            If Not Me.PollingSend.Equals(objInfo.PollingSend) Then
                Return False
            End If

            If Not Me.FCode.Equals(objInfo.FCode) Then
                Return False
            End If

            If Not Me.IdSend.Equals(objInfo.IdSend) Then
                Return False
            End If

            ' The timer comparison is delegated to CTimer.Equals.
            If Not Me.Timer.Equals(objInfo.Timer) Then
                Return False
            End If

            If Not Me.TxSUB.Equals(objInfo.TxSUB) Then
                Return False
            End If

            If Not Me.TxPWD.Equals(objInfo.TxPWD) Then
                Return False
            End If

            If Not Me.TxSEP.Equals(objInfo.TxSEP) Then
                Return False
            End If

            ' Returned only when all nine members compare equal.
            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of NetworkFaxMode
    ''' </summary>
    Public Class CNetworkFaxMode
        ''' <summary>
        ''' Model is the only setting in this group, so Copy and Equals each touch just this one
        ''' value.
        ''' </summary>
        Public Property Model() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myModel
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myModel = value
            End Set
        End Property
        Private myModel As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CNetworkFaxMode
            Dim objAfterCopy As New CNetworkFaxMode

            ' Model is assigned directly, without a Copy call, like the other CDefineItem values
            ' in this file.
            objAfterCopy.Model = Me.Model

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CNetworkFaxMode) As Boolean

            ' With one member, the result is exactly Model.Equals(objInfo.Model); a Nothing
            ' objInfo still throws when its Model is read.
            If Not Me.Model.Equals(objInfo.Model) Then
                Return False
            End If

            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of IfaxCapability
    ''' </summary>
    Public Class CIfaxCapability
        ''' <summary>
        ''' Capability is the only member, and it is a nested setting object with its own Copy and
        ''' Equals.
        ''' </summary>
        Public Property Capability() As CCapability
            Get
                Return Me.myCapability
            End Get
            Set(ByVal value As CCapability)
                Me.myCapability = value
            End Set
        End Property
        Private myCapability As CCapability = New CCapability

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CIfaxCapability
            Dim objAfterCopy As New CIfaxCapability

            ' Unlike the single-member classes that hold a CDefineItem, this one copies its member
            ' through CCapability.Copy, so the result does not share the CCapability object.
            objAfterCopy.Capability = Me.Capability.Copy()

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CIfaxCapability) As Boolean

            ' The result is that of CCapability.Equals on the two Capability objects.
            If Not Me.Capability.Equals(objInfo.Capability) Then
                Return False
            End If

            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of FaxMode
    ''' </summary>
    Public Class CFaxMode
        ''' <summary>
        ''' PhoneNumber is the only setting here. This class is not a member of CFaxConfiguration
        ''' and is copied and compared on its own.
        ''' </summary>
        Public Property PhoneNumber() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPhoneNumber
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPhoneNumber = value
            End Set
        End Property
        Private myPhoneNumber As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CFaxMode
            Dim objAfterCopy As New CFaxMode

            ' PhoneNumber is assigned directly, so for a reference-type CDefineItem the copy keeps
            ' the original's item.
            objAfterCopy.PhoneNumber = Me.PhoneNumber

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CFaxMode) As Boolean

            ' The result is that of PhoneNumber.Equals; objInfo must not be Nothing.
            If Not Me.PhoneNumber.Equals(objInfo.PhoneNumber) Then
                Return False
            End If

            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of IfaxMode
    ''' </summary>
    Public Class CIfaxMode
        ''' <summary>
        ''' ToInfo is the only setting here. Despite the class name, CFaxConfiguration.IfaxMode does
        ''' not use this class; it uses CIfaxCapability.
        ''' </summary>
        Public Property ToInfo() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myToInfo
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myToInfo = value
            End Set
        End Property
        Private myToInfo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CIfaxMode
            Dim objAfterCopy As New CIfaxMode

            ' ToInfo is assigned directly, without a Copy call.
            objAfterCopy.ToInfo = Me.ToInfo

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CIfaxMode) As Boolean

            ' The result is that of ToInfo.Equals; objInfo must not be Nothing.
            If Not Me.ToInfo.Equals(objInfo.ToInfo) Then
                Return False
            End If

            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of InOutSide
    ''' </summary>
    Public Class CInOutSide
        ''' <summary>
        ''' Enable and Side are both CDefineItem values; this class is the InOutSide member of
        ''' CFaxCommonMode.
        ''' </summary>
        Public Property Enable() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myEnable = value
            End Set
        End Property
        Private myEnable As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Side is stored next to Enable; neither Copy nor Equals checks how the two values relate.
        ''' </summary>
        Public Property Side() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.mySide
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.mySide = value
            End Set
        End Property
        Private mySide As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CInOutSide
            Dim objAfterCopy As New CInOutSide

            ' Both members are assigned directly, so this Copy does not go below this object's own
            ' level.
            objAfterCopy.Enable = Me.Enable
            objAfterCopy.Side = Me.Side

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CInOutSide) As Boolean

            ' Enable is compared first, so a difference there returns before Side is examined.
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            If Not Me.Side.Equals(objInfo.Side) Then
                Return False
            End If

            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of IPAddressFaxMode
    ''' </summary>
    Public Class CIPAddressFaxMode
        ''' <summary>
        ''' Host and PortNo are both CDefineItem values. Nothing here parses or validates them; they
        ''' are stored and compared as given.
        ''' </summary>
        Public Property Host() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myHost
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myHost = value
            End Set
        End Property
        Private myHost As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Like Host, PortNo defaults to a new CDefineItem; its range or format is not checked
        ''' here.
        ''' </summary>
        Public Property PortNo() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPortNo
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPortNo = value
            End Set
        End Property
        Private myPortNo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CIPAddressFaxMode
            Dim objAfterCopy As New CIPAddressFaxMode

            ' Both members are assigned directly, with no Copy call on either.
            objAfterCopy.Host = Me.Host
            objAfterCopy.PortNo = Me.PortNo

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CIPAddressFaxMode) As Boolean

            ' Host is checked before PortNo, so objects with different hosts return False without
            ' comparing ports.
            If Not Me.Host.Equals(objInfo.Host) Then
                Return False
            End If

            If Not Me.PortNo.Equals(objInfo.PortNo) Then
                Return False
            End If

            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of IPFaxT38
    ''' </summary>
    Public Class CIPFaxT38
        ''' <summary>
        ''' LineSetting and ConnectionMode are plain CDefineItem values, while SipServerMethod and
        ''' DirectMethod are nested setting objects with their own Copy and Equals.
        ''' </summary>
        Public Property LineSetting() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myLineSetting
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myLineSetting = value
            End Set
        End Property
        Private myLineSetting As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property ConnectionMode() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myConnectionMode
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myConnectionMode = value
            End Set
        End Property
        Private myConnectionMode As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Both method objects are always present, each starting as a new instance, whichever
        ''' ConnectionMode is set. Copy and Equals handle both of them on every call.
        ''' </summary>
        Public Property SipServerMethod() As CSipServerMethod
            Get
                Return Me.mySipServerMethod
            End Get
            Set(ByVal value As CSipServerMethod)
                Me.mySipServerMethod = value
            End Set
        End Property
        Private mySipServerMethod As CSipServerMethod = New CSipServerMethod

        Public Property DirectMethod() As CDirectMethod
            Get
                Return Me.myDirectMethod
            End Get
            Set(ByVal value As CDirectMethod)
                Me.myDirectMethod = value
            End Set
        End Property
        Private myDirectMethod As CDirectMethod = New CDirectMethod

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CIPFaxT38
            Dim objAfterCopy As New CIPFaxT38

            objAfterCopy.LineSetting = Me.LineSetting
            objAfterCopy.ConnectionMode = Me.ConnectionMode
            ' The two nested method objects are duplicated through their own Copy, while the two
            ' CDefineItem values above were assigned directly.
            objAfterCopy.SipServerMethod = Me.SipServerMethod.Copy()
            objAfterCopy.DirectMethod = Me.DirectMethod.Copy()

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CIPFaxT38) As Boolean

            ' Four checks in declaration order. A difference in DirectMethod is found only after
            ' both CDefineItem values and SipServerMethod have compared equal.
            If Not Me.LineSetting.Equals(objInfo.LineSetting) Then
                Return False
            End If

            If Not Me.ConnectionMode.Equals(objInfo.ConnectionMode) Then
                Return False
            End If

            If Not Me.SipServerMethod.Equals(objInfo.SipServerMethod) Then
                Return False
            End If

            If Not Me.DirectMethod.Equals(objInfo.DirectMethod) Then
                Return False
            End If

            ' Returned only when all four members compare equal.
            Return True
        End Function

    End Class

    ''' <summary>
    ''' The class that contains information of Notification Mode
    ''' </summary>
    Public Class CNotificationMode
        ''' <summary>
        ''' Notification is a CDefineItem; EmailMode is a nested setting object with its own Copy
        ''' and Equals.
        ''' </summary>
        Public Property Notification() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myNotification
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myNotification = value
            End Set
        End Property
        Private myNotification As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' EmailMode starts as a new CEmailMode, which Copy and Equals rely on.
        ''' </summary>
        Public Property EmailMode() As CEmailMode
            Get
                Return Me.myEmailMode
            End Get
            Set(ByVal value As CEmailMode)
                Me.myEmailMode = value
            End Set
        End Property
        Private myEmailMode As CEmailMode = New CEmailMode

        ''' <summary>
        ''' Creates a new CNotificationMode: Notification is assigned directly and EmailMode is
        ''' duplicated through CEmailMode.Copy, the same split as the other classes here.
        ''' </summary>
        Public Function Copy() As CNotificationMode
            Dim objAfterCopy As New CNotificationMode

            objAfterCopy.Notification = Me.Notification
            objAfterCopy.EmailMode = Me.EmailMode.Copy()

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Notification is compared first and EmailMode second, through CEmailMode.Equals; the
        ''' first mismatch returns False. objInfo must not be Nothing.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CNotificationMode) As Boolean
            If Not Me.Notification.Equals(objInfo.Notification) Then
                Return False
            End If

            If Not Me.EmailMode.Equals(objInfo.EmailMode) Then
                Return False
            End If

            Return True
        End Function
    End Class

    ''' <summary>
    ''' The class that contains information of FtpServerMode
    ''' </summary>
    Public Class CFtpServerMode
        ''' <summary>
        ''' All eight members of this class are CDefineItem values; none is a nested setting object.
        ''' </summary>
        Public Property User() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myUser
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myUser = value
            End Set
        End Property
        Private myUser As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Password is stored and copied like any other CDefineItem; this class does nothing with
        ''' the value beyond holding, copying and comparing it.
        ''' </summary>
        Public Property Password() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPassword
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPassword = value
            End Set
        End Property
        Private myPassword As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property Folder() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFolder
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFolder = value
            End Set
        End Property
        Private myFolder As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property Address() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myAddress
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myAddress = value
            End Set
        End Property
        Private myAddress As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property PortNo() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPortNo
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPortNo = value
            End Set
        End Property
        Private myPortNo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Proxy, Anonymous and Passive are kept as separate CDefineItem values. Nothing here
        ''' checks how they combine with User, Password or Address.
        ''' </summary>
        Public Property Proxy() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myProxy
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myProxy = value
            End Set
        End Property
        Private myProxy As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property Anonymous() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myAnonymous
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myAnonymous = value
            End Set
        End Property
        Private myAnonymous As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        Public Property Passive() As Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPassive
            End Get
            Set(ByVal value As Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPassive = value
            End Set
        End Property
        ''' <summary>
        ''' Like the other seven fields, Passive starts as a new default CDefineItem.
        ''' </summary>
        Private myPassive As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Create new object and copy properties to it.
        ''' </summary>
        ''' <returns>New created object</returns>
        Public Function Copy() As CFtpServerMode
            ' The result's eight default items are replaced by the assignments below.
            Dim objAfterCopy As New CFtpServerMode

            ' Every member is assigned directly, so this Copy never calls another Copy. For a
            ' reference-type CDefineItem, the copy and the original share all eight items.
            objAfterCopy.User = Me.User
            objAfterCopy.Password = Me.Password
            objAfterCopy.Folder = Me.Folder
            objAfterCopy.Address = Me.Address
            objAfterCopy.PortNo = Me.PortNo
            objAfterCopy.Proxy = Me.Proxy
            objAfterCopy.Anonymous = Me.Anonymous
            objAfterCopy.Passive = Me.Passive

            Return objAfterCopy
        End Function

        ''' <summary>
        ''' Check the equal of 2 object.
        ''' </summary>
        ''' <param name="objInfo">Object to compare</param>
        ''' <returns>TRUE : Equal, FALSE : Not equal</returns>
        Public Function Equals(ByVal objInfo As CFtpServerMode) As Boolean

            ' Eight checks in declaration order. For example, objects that differ only in Passive
            ' pass the first seven comparisons and return False at the last. A difference in User
            ' returns after the first check.
            If Not Me.User.Equals(objInfo.User) Then
                Return False
            End If

            If Not Me.Password.Equals(objInfo.Password) Then
                Return False
            End If

            If Not Me.Folder.Equals(objInfo.Folder) Then
                Return False
            End If

            If Not Me.Address.Equals(objInfo.Address) Then
                Return False
            End If

            If Not Me.PortNo.Equals(objInfo.PortNo) Then
                Return False
            End If

            If Not Me.Proxy.Equals(objInfo.Proxy) Then
                Return False
            End If

            If Not Me.Anonymous.Equals(objInfo.Anonymous) Then
                Return False
            End If

            If Not Me.Passive.Equals(objInfo.Passive) Then
                Return False
            End If

            ' Returned only after all eight CDefineItem comparisons agree.
            Return True
        End Function

    End Class

End Namespace
