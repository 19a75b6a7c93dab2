' Holds device setting values in plain container classes: a fax VoIP group and, in the next two
' namespaces, system time, time zone and summer-time groups plus Bonjour, DPWS extension,
' filtering and FTP client groups. Every class here follows one pattern: private fields created
' with New so a fresh instance has no empty members, read/write properties over them, a Copy that
' builds a new instance and fills it member by member, and an overloaded Equals that compares the
' members and returns False at the first mismatch. Leaf values are CDefineItem members assigned
' straight across in Copy. Nested groups such as LineList, TimeZone2, ProxySettingList, the
' filtering groups and Proxy go through their own Copy and Equals, so copying or comparing a whole
' group recurses down the tree.
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

#Region "CVoIPSetting"
	''' <summary>
	''' VoIP設定クラス
	''' </summary>
	Public Class CVoIPSetting
#Region "プロパティ"
		''' <summary>
		''' Each CDefineItem field of CVoIPSetting starts as its own new instance, so a
		''' default-constructed setting can be copied and compared at once; the setter below
		''' replaces that value with whatever the caller passes, without any check.
		''' </summary>
		Private myLine1 As New Defines.Parameter.CDefineItem
		''' <summary>
		''' Line1
		''' </summary>
		Public Property Line1() As Defines.Parameter.CDefineItem
			Get
				Return myLine1
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myLine1 = Value
			End Set
		End Property

		Private myLine2 As New Defines.Parameter.CDefineItem
		''' <summary>
		''' Line2
		''' </summary>
		Public Property Line2() As Defines.Parameter.CDefineItem
			Get
				Return myLine2
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myLine2 = Value
			End Set
		End Property

		Private myLine3 As New Defines.Parameter.CDefineItem
		''' <summary>
		''' Line3
		''' </summary>
		Public Property Line3() As Defines.Parameter.CDefineItem
			Get
				Return myLine3
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myLine3 = Value
			End Set
		End Property

		Private myLine4 As New Defines.Parameter.CDefineItem
		''' <summary>
		''' Line4
		''' </summary>
		Public Property Line4() As Defines.Parameter.CDefineItem
			Get
				Return myLine4
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myLine4 = Value
			End Set
		End Property

		Private myDTS As New Defines.Parameter.CDefineItem
		''' <summary>
		''' DTS
		''' </summary>
		Public Property DTS() As Defines.Parameter.CDefineItem
			Get
				Return myDTS
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myDTS = Value
			End Set
		End Property

		Private myErrorPageReDial As New Defines.Parameter.CDefineItem
		''' <summary>
		''' ErrorPageReDial
		''' </summary>
		Public Property ErrorPageReDial() As Defines.Parameter.CDefineItem
			Get
				Return myErrorPageReDial
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myErrorPageReDial = Value
			End Set
		End Property

		Private myECMFunctionAdminDips As New Defines.Parameter.CDefineItem
		''' <summary>
		''' ECMFunctionAdminDips
		''' </summary>
		Public Property ECMFunctionAdminDips() As Defines.Parameter.CDefineItem
			Get
				Return myECMFunctionAdminDips
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myECMFunctionAdminDips = Value
			End Set
		End Property

		Private myDTSFunctionAdminDips As New Defines.Parameter.CDefineItem
		''' <summary>
		''' DTSFunctionAdminDips
		''' </summary>
		Public Property DTSFunctionAdminDips() As Defines.Parameter.CDefineItem
			Get
				Return myDTSFunctionAdminDips
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myDTSFunctionAdminDips = Value
			End Set
		End Property

		''' <summary>
		''' LineList is the only nested group in this class; unlike the CDefineItem members it is
		''' duplicated through CLineList.Copy and compared through CLineList.Equals, so changes to
		''' how lines are copied or compared belong in that class.
		''' </summary>
		Private myLineList As New CLineList
		''' <summary>
		''' ラインリスト
		''' </summary>
		Public Property LineList() As CLineList
			Get
				Return myLineList
			End Get
			Set(ByVal Value As CLineList)
				myLineList = Value
			End Set
		End Property

#End Region

#Region "コンストラクタ"
		''' <summary>
		''' コンストラクタ
		''' </summary>
		Public Sub New()
		End Sub
#End Region

#Region "コピー"
		''' <summary>
		''' コピー
		''' </summary>
		''' <returns>コピー先</returns>
		Public Function Copy() As CVoIPSetting
			' Copy starts from a new CVoIPSetting whose defaults are then overwritten member by
			' member, so a member added to the class but not assigned here keeps its new default
			' in the copy instead of the source value.
			Dim objAns As New CVoIPSetting

			' The eight CDefineItem members are assigned as-is rather than copied, so whether the
			' result shares them with the source depends on CDefineItem itself.
			objAns.Line1 = Me.Line1
			objAns.Line2 = Me.Line2
			objAns.Line3 = Me.Line3
			objAns.Line4 = Me.Line4
			objAns.DTS = Me.DTS
			objAns.ErrorPageReDial = Me.ErrorPageReDial
			objAns.ECMFunctionAdminDips = Me.ECMFunctionAdminDips
			objAns.DTSFunctionAdminDips = Me.DTSFunctionAdminDips
			' LineList is the one member in this method passed through its own Copy instead of
			' being assigned directly.
			objAns.LineList = Me.LineList.Copy()

			Return objAns
		End Function

#End Region

#Region "比較"
		''' <summary>
		''' 比較
		''' </summary>
		''' <param name="objInfo">比較対象クラス</param>
		''' <returns>True：一致、False：不一致</returns>
		Public Overloads Function Equals(ByVal objInfo As CVoIPSetting) As Boolean
			' Overloads, not Overrides: this Equals is chosen only when the argument is typed
			' CVoIPSetting, while calls through Object and collection lookups such as
			' List.Contains still use the inherited Object.Equals, which compares references.
			' objInfo must not be Nothing, since reading objInfo.Line1 would then throw a
			' NullReferenceException.
			If Me.Line1.Equals(objInfo.Line1) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			If Me.Line2.Equals(objInfo.Line2) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			If Me.Line3.Equals(objInfo.Line3) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			If Me.Line4.Equals(objInfo.Line4) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			If Me.DTS.Equals(objInfo.DTS) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			If Me.ErrorPageReDial.Equals(objInfo.ErrorPageReDial) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			If Me.ECMFunctionAdminDips.Equals(objInfo.ECMFunctionAdminDips) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			If Me.DTSFunctionAdminDips.Equals(objInfo.DTSFunctionAdminDips) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			' LineList is compared last through CLineList.Equals; for example, if only Line2
			' differs the method returns False after two comparisons and never reaches this one.
			If Me.LineList.Equals(objInfo.LineList) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			' Reaching here means all nine member comparisons, eight items and the line list,
			' returned True.
			Return True
		End Function

#End Region
	End Class
#End Region

End Namespace

Namespace Define.Objects.DeviceInfoDetail.Parameter.System
#Region "CTime"
	''' <summary>
	''' CTime groups a date and time as six separate CDefineItem parts plus a nested CTimeZone2;
	''' nothing here combines them into a DateTime or checks ranges such as a month of 1 to 12, so
	''' values are held and compared exactly as the items carry them.
	''' </summary>
	Public Class CTime
		''' <summary>年</summary>
		Private myYear As New Defines.Parameter.CDefineItem
		''' <summary>月</summary>
		Private myMonth As New Defines.Parameter.CDefineItem
		''' <summary>日</summary>
		Private myDay As New Defines.Parameter.CDefineItem
		''' <summary>時</summary>
		Private myHour As New Defines.Parameter.CDefineItem
		''' <summary>分</summary>
		Private myMinute As New Defines.Parameter.CDefineItem
		''' <summary>秒</summary>
		Private mySecond As New Defines.Parameter.CDefineItem
		''' <summary>TimeZone2</summary>
		Private myTimeZone2 As New CTimeZone2

		''' <summary>年</summary>
		Public Property Year() As Defines.Parameter.CDefineItem
			Get
				Return myYear
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myYear = Value
			End Set
		End Property

		''' <summary>月</summary>
		Public Property Month() As Defines.Parameter.CDefineItem
			Get
				Return myMonth
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myMonth = Value
			End Set
		End Property

		''' <summary>日</summary>
		Public Property Day() As Defines.Parameter.CDefineItem
			Get
				Return myDay
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myDay = Value
			End Set
		End Property

		''' <summary>時</summary>
		Public Property Hour() As Defines.Parameter.CDefineItem
			Get
				Return myHour
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myHour = Value
			End Set
		End Property

		''' <summary>分</summary>
		Public Property Minute() As Defines.Parameter.CDefineItem
			Get
				Return myMinute
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myMinute = Value
			End Set
		End Property

		''' <summary>秒</summary>
		Public Property Second() As Defines.Parameter.CDefineItem
			Get
				Return mySecond
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				mySecond = Value
			End Set
		End Property

		''' <summary>TimeZone2</summary>
		Public Property TimeZone2() As CTimeZone2
			Get
				Return myTimeZone2
			End Get
			Set(ByVal Value As CTimeZone2)
				' Assigning Nothing here makes later Copy and Equals calls on this CTime throw,
				' since both dereference TimeZone2 without a check.
				myTimeZone2 = Value
			End Set
		End Property

		''' <summary>クラスを初期化します。</summary>
		Public Sub New()
		End Sub

		''' <summary>クラスのコピーを作成します。</summary>
		Public Function Copy() As CTime
			' The result is created with its own default members, and each one is then overwritten
			' from Me.
			Dim obj As New CTime
			obj.Year = Me.Year
			obj.Month = Me.Month
			obj.Day = Me.Day
			obj.Hour = Me.Hour
			obj.Minute = Me.Minute
			obj.Second = Me.Second
			' The time zone is rebuilt through CTimeZone2.Copy, so replacing GmtDirection, Hour or
			' Minute on the copy's TimeZone2 does not alter the source's zone object.
			obj.TimeZone2 = Me.TimeZone2.Copy()
			Return obj
		End Function

		''' <summary>プロパティが同じであればTrueを返す</summary>
		Public Overloads Function Equals(ByVal objInfo As CTime) As Boolean
            ' Comparison runs from Year down to Second and then the time zone, stopping at the
            ' first item whose Equals returns False; for example, two times differing only in
            ' Minute return False after five comparisons and never look at Second or TimeZone2. As
            ' with the other Equals overloads here, objInfo must not be Nothing.
            If Me.Year.Equals(objInfo.Year) = False Then     ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            If Me.Month.Equals(objInfo.Month) = False Then  ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            If Me.Day.Equals(objInfo.Day) = False Then     ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            If Me.Hour.Equals(objInfo.Hour) = False Then     ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            If Me.Minute.Equals(objInfo.Minute) = False Then     ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            If Me.Second.Equals(objInfo.Second) = False Then     ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            ' The zone is compared through CTimeZone2.Equals, which checks direction, hour and
            ' minute, so two times with equal clock parts but different offsets are unequal.
            If Me.TimeZone2.Equals(objInfo.TimeZone2) = False Then     ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            Return True
        End Function
	End Class
#End Region

#Region "CTimeZone2"
	''' <summary>
	''' TimeZone2クラス
	''' </summary>
	Public Class CTimeZone2
		''' <summary>GmtDirection</summary>
		Private myGmtDirection As New Defines.Parameter.CDefineItem
		''' <summary>Hour</summary>
		Private myHour As New Defines.Parameter.CDefineItem
		''' <summary>Minute</summary>
		Private myMinute As New Defines.Parameter.CDefineItem

		''' <summary>GmtDirection</summary>
		Public Property GmtDirection() As Defines.Parameter.CDefineItem
			Get
				Return myGmtDirection
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myGmtDirection = Value
			End Set
		End Property

		''' <summary>Hour</summary>
		Public Property Hour() As Defines.Parameter.CDefineItem
			Get
				Return myHour
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myHour = Value
			End Set
		End Property

		''' <summary>Minute</summary>
		Public Property Minute() As Defines.Parameter.CDefineItem
			Get
				Return myMinute
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myMinute = Value
			End Set
		End Property

		''' <summary>クラスを初期化します。</summary>
		Public Sub New()
		End Sub

		''' <summary>クラスのコピーを作成します。</summary>
		Public Function Copy() As CTimeZone2
			' The three items are assigned directly, with no nested group; CTime.Copy relies on
			' this method for its own nested zone.
			Dim obj As New CTimeZone2
			obj.GmtDirection = Me.GmtDirection
			obj.Hour = Me.Hour
			obj.Minute = Me.Minute
			Return obj
		End Function

		''' <summary>プロパティが同じであればTrueを返す</summary>
		Public Overloads Function Equals(ByVal objInfo As CTimeZone2) As Boolean
            ' GmtDirection is checked first, then Hour and Minute, so an offset of the same hours
            ' and minutes in the opposite direction is reported as different at the first check.
            If Me.GmtDirection.Equals(objInfo.GmtDirection) = False Then     ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            If Me.Hour.Equals(objInfo.Hour) = False Then     ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            If Me.Minute.Equals(objInfo.Minute) = False Then     ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            Return True
        End Function
	End Class
#End Region

#Region "CSummerTime"
	''' <summary>
	''' CSummerTime pairs an Enable item with a Value item; Copy and Equals treat them
	''' independently, so two settings that are both disabled still compare unequal if their Value
	''' items differ.
	''' </summary>
	Public Class CSummerTime
		''' <summary>Enable</summary>
		Private myEnable As New Defines.Parameter.CDefineItem
		''' <summary>Value</summary>
		Private myValue As New Defines.Parameter.CDefineItem

		''' <summary>Enable</summary>
		Public Property Enable() As Defines.Parameter.CDefineItem
			Get
				Return myEnable
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myEnable = Value
			End Set
		End Property

		''' <summary>Value</summary>
		Public Property Value() As Defines.Parameter.CDefineItem
			Get
				Return myValue
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myValue = Value
			End Set
		End Property

		''' <summary>クラスを初期化します。</summary>
		Public Sub New()
		End Sub

		''' <summary>クラスのコピーを作成します。</summary>
		Public Function Copy() As CSummerTime
			' Both items are assigned as-is; there is no nested group to copy here.
			Dim obj As New CSummerTime
			obj.Enable = Me.Enable
			obj.Value = Me.Value
			Return obj
		End Function

		''' <summary>プロパティが同じであればTrueを返す</summary>
		Public Overloads Function Equals(ByVal objInfo As CSummerTime) As Boolean
            ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If
            If Me.Value.Equals(objInfo.Value) = False Then
                Return False
            End If
            Return True
        End Function
	End Class
#End Region

End Namespace

Namespace Define.Objects.DeviceInfoDetail
#Region "CBonjour"
	''' <summary>
	''' CBonjour holds three flat items with no nested group, so its Copy is a direct
	''' member-by-member assignment and its Equals is three chained checks.
	''' </summary>
	Public Class CBonjour
		''' <summary>Enable</summary>
		Private myEnable As New Defines.Parameter.CDefineItem
		''' <summary>BonjourName</summary>
		Private myBonjourName As New Defines.Parameter.CDefineItem
		''' <summary>WideAreaBonjourSetting</summary>
		Private myWideAreaBonjourSetting As New Defines.Parameter.CDefineItem

		''' <summary>Enable</summary>
		Public Property Enable() As Defines.Parameter.CDefineItem
			Get
				Return myEnable
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myEnable = Value
			End Set
		End Property

		''' <summary>BonjourName</summary>
		Public Property BonjourName() As Defines.Parameter.CDefineItem
			Get
				Return myBonjourName
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myBonjourName = Value
			End Set
		End Property

		''' <summary>WideAreaBonjourSetting</summary>
		Public Property WideAreaBonjourSetting() As Defines.Parameter.CDefineItem
			Get
				Return myWideAreaBonjourSetting
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myWideAreaBonjourSetting = Value
			End Set
		End Property

		''' <summary>クラスを初期化します。</summary>
		Public Sub New()
		End Sub

		''' <summary>クラスのコピーを作成します。</summary>
		Public Function Copy() As CBonjour
			Dim obj As New CBonjour
			obj.Enable = Me.Enable
			obj.BonjourName = Me.BonjourName
			obj.WideAreaBonjourSetting = Me.WideAreaBonjourSetting
			Return obj
		End Function

        ''' <summary>プロパティが同じであればTrueを返す</summary>
        Public Overloads Function Equals(ByVal objInfo As CBonjour) As Boolean
            ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
            If Me.Enable.Equals(objInfo.Enable) = False Then
                Return False
            End If
            If Me.BonjourName.Equals(objInfo.BonjourName) = False Then
                Return False
            End If
            ' Reaching this check means Enable and BonjourName already matched; a difference in
            ' WideAreaBonjourSetting alone is enough to return False.
            If Me.WideAreaBonjourSetting.Equals(objInfo.WideAreaBonjourSetting) = False Then    ' 2014-1-31 比較処理の戻り値が反対だった不具合を修正
                Return False
            End If
            Return True
        End Function
	End Class
#End Region

#Region "CDpwsExtensionSetting"
	''' <summary>
	''' DPWS Extension Setting
	''' </summary>
	Public Class CDpwsExtensionSetting
#Region "Property"
		''' <summary>Enable</summary>
		Private myEnable As New Defines.Parameter.CDefineItem
		''' <summary>ProxySettingList</summary>
		Private myProxySettingList As New Parameter.ProxySetting.CProxySettingList

		''' <summary>Enable</summary>
		Public Property Enable() As Defines.Parameter.CDefineItem
			Get
				Return myEnable
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myEnable = Value
			End Set
		End Property

		''' <summary>ProxySettingList</summary>
		Public Property ProxySettingList() As Parameter.ProxySetting.CProxySettingList
			Get
				Return myProxySettingList
			End Get
			Set(ByVal Value As Parameter.ProxySetting.CProxySettingList)
				myProxySettingList = Value
			End Set
		End Property
#End Region

#Region "Constractor"
		''' <summary>
		''' Initialize
		''' </summary>
		Public Sub New()
        End Sub
#End Region

#Region "Copy"
        ''' <summary>
        ''' Copy
        ''' </summary>
        ''' <returns>Copy Target</returns>
        Public Function Copy() As CDpwsExtensionSetting
            ' The copy takes Enable directly but duplicates the proxy list through
            ' CProxySettingList.Copy, matching how Equals below compares the list through
            ' CProxySettingList.Equals.
            Dim objAns As New CDpwsExtensionSetting

            ' 2014-2-10 設定前後のエージェントへのコピーが不十分の不具合を修正
            objAns.Enable = Me.Enable
            objAns.ProxySettingList = Me.ProxySettingList.Copy

            Return objAns
        End Function
#End Region

#Region "Equal"
        ''' <summary>
        ''' Equal
        ''' </summary>
        ''' <param name="objInfo">Equal Target</param>
        ''' <returns>True：Equal, False：unEqual</returns>
        Public Overloads Function Equals(ByVal objInfo As CDpwsExtensionSetting) As Boolean
            ' Enable is compared before the proxy list, so a mismatch there returns False without
            ' the list being compared; objInfo must not be Nothing.
            If Me.Enable.Equals(objInfo.Enable) = False Then     ' 2014-2-10 比較処理が不十分の不具合を修正(複数)
                Return False
            End If
            If Me.ProxySettingList.Equals(objInfo.ProxySettingList) = False Then     ' 2014-2-10 比較処理が不十分の不具合を修正(複数)
                Return False
            End If

            Return True
        End Function
#End Region

    End Class
#End Region

#Region "CFiltering"
	''' <summary>
	''' CFiltering has no CDefineItem members of its own; its state is five nested groups,
	''' Admission, Rejection, their IPv6 counterparts and PacketFiltering, and both Copy and Equals
	''' hand each group to that group's own method.
	''' </summary>
	Public Class CFiltering

#Region "Property"
		Private myAdmission As New Parameter.Filtering.CAdmission
		''' <summary>Admission</summary>
		Public Property Admission() As Parameter.Filtering.CAdmission
			Get
				Return myAdmission
			End Get
			Set(ByVal Value As Parameter.Filtering.CAdmission)
				myAdmission = Value
			End Set
		End Property

		Private myRejection As New Parameter.Filtering.CRejection
		''' <summary>Rejection</summary>
		Public Property Rejection() As Parameter.Filtering.CRejection
			Get
				Return myRejection
			End Get
			Set(ByVal Value As Parameter.Filtering.CRejection)
				myRejection = Value
			End Set
		End Property

		Private myIPv6Admission As New Parameter.Filtering.CIPv6Admission
		''' <summary>IPv6Admission</summary>
		Public Property IPv6Admission() As Parameter.Filtering.CIPv6Admission
			Get
				Return myIPv6Admission
			End Get
			Set(ByVal Value As Parameter.Filtering.CIPv6Admission)
				myIPv6Admission = Value
			End Set
		End Property

		Private myIPv6Rejection As New Parameter.Filtering.CIPv6Rejection
		''' <summary>IPv6Rejection</summary>
		Public Property IPv6Rejection() As Parameter.Filtering.CIPv6Rejection
			Get
				Return myIPv6Rejection
			End Get
			Set(ByVal Value As Parameter.Filtering.CIPv6Rejection)
				myIPv6Rejection = Value
			End Set
		End Property

        ''' <summary>
        ''' PacketFiltering comes from the AddressRange namespace rather than Filtering, unlike the
        ''' other four groups in this class.
        ''' </summary>
        Private myPacketFiltering As New Parameter.AddressRange.CPacketFiltering
		''' <summary>PacketFiltering</summary>
        Public Property PacketFiltering() As Parameter.AddressRange.CPacketFiltering
			Get
				Return myPacketFiltering
			End Get
            Set(ByVal Value As Parameter.AddressRange.CPacketFiltering)
                myPacketFiltering = Value
			End Set
		End Property

		''' <summary>
		''' Initialize
		''' </summary>
		Public Sub New()
        End Sub
#End Region

#Region "Copy"
        ''' <summary>
        ''' Copy
        ''' </summary>
        ''' <returns>Copy Target</returns>
		Public Function Copy() As CFiltering
			' Every member is filled from that group's Copy, so this is the one class in this
			' document whose Copy assigns nothing directly.
			Dim objAns As New CFiltering

			objAns.Admission = Me.Admission.Copy
			objAns.Rejection = Me.Rejection.Copy
			objAns.IPv6Admission = Me.IPv6Admission.Copy
			objAns.IPv6Rejection = Me.IPv6Rejection.Copy
			objAns.PacketFiltering = Me.PacketFiltering.Copy

			Return objAns
        End Function
#End Region

#Region "Equal"
        ''' <summary>
        ''' Equal
        ''' </summary>
        ''' <param name="objInfo">Equal Target</param>
        ''' <returns>True：Equal, False：unEqual</returns>
        Public Overloads Function Equals(ByVal objInfo As CFiltering) As Boolean
            ' Groups are compared in the order Admission, Rejection, IPv6Admission, IPv6Rejection,
            ' PacketFiltering, returning False at the first group whose Equals reports a
            ' difference; objInfo must not be Nothing.
            If Me.Admission.Equals(objInfo.Admission) = False Then
                Return False
            End If

            If Me.Rejection.Equals(objInfo.Rejection) = False Then
                Return False
            End If

            If Me.IPv6Admission.Equals(objInfo.IPv6Admission) = False Then
                Return False
            End If

            If Me.IPv6Rejection.Equals(objInfo.IPv6Rejection) = False Then
                Return False
            End If

            If Me.PacketFiltering.Equals(objInfo.PacketFiltering) = False Then
                Return False
            End If

            Return True
        End Function
#End Region
	End Class
#End Region

#Region "CFtpClient"
    ''' <summary>FTPクライアント設定情報クラス</summary>
	Public Class CFtpClient

#Region "プロパティ"

		''' <summary>Enable</summary>
		Private myEnable As New Defines.Parameter.CDefineItem
		''' <summary>Enable</summary>
		Public Property Enable() As Defines.Parameter.CDefineItem
			Get
				Return myEnable
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myEnable = Value
			End Set
		End Property

        ''' <summary>FtpClientのプロクシ設定</summary>
		Private myProxy As New Parameter.FtpClient.CProxy
		''' <summary>Proxy</summary>
		Public Property Proxy() As Parameter.FtpClient.CProxy
			Get
				Return myProxy
			End Get
			Set(ByVal Value As Parameter.FtpClient.CProxy)
				myProxy = Value
			End Set
		End Property

		''' <summary>TimeOut</summary>
		Private myTimeOut As New Defines.Parameter.CDefineItem
		''' <summary>TimeOut</summary>
		Public Property TimeOut() As Defines.Parameter.CDefineItem
			Get
				Return myTimeOut
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myTimeOut = Value
			End Set
		End Property

		''' <summary>PassiveMode</summary>
		Private myPassiveMode As New Defines.Parameter.CDefineItem
		''' <summary>PassiveMode</summary>
		Public Property PassiveMode() As Defines.Parameter.CDefineItem
			Get
				Return myPassiveMode
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myPassiveMode = Value
			End Set
		End Property

		''' <summary>PortNo</summary>
		Private myPortNo As New Defines.Parameter.CDefineItem
		''' <summary>PortNo</summary>
		Public Property PortNo() As Defines.Parameter.CDefineItem
			Get
				Return myPortNo
			End Get
			Set(ByVal Value As Defines.Parameter.CDefineItem)
				myPortNo = Value
			End Set
		End Property

#End Region

#Region "コンストラクタ"

		''' <summary>クラスを初期化します。</summary>
		Public Sub New()
        End Sub

#End Region

#Region "コピー"

		''' <summary>クラスのコピーを作成します。</summary>
		Public Function Copy() As CFtpClient

			' Enable, TimeOut, PassiveMode and PortNo are assigned directly, while the proxy
			' settings are duplicated through CProxy.Copy.
			Dim objAns As New CFtpClient

			objAns.Enable = Me.Enable
			objAns.Proxy = Me.Proxy.Copy()
			objAns.TimeOut = Me.TimeOut
			objAns.PassiveMode = Me.PassiveMode
			objAns.PortNo = Me.PortNo

			Return objAns
        End Function

#End Region

#Region "比較"

		''' <summary>プロパティが同じであればTrueを返す</summary>
		Public Overloads Function Equals(ByVal objInfo As CFtpClient) As Boolean

			' The five members are compared in the same order as they are copied; for example,
			' clients that differ only in PortNo pass the first four checks and return False at
			' the last. objInfo must not be Nothing.
			If Me.Enable.Equals(objInfo.Enable) = False Then
				Return False
			End If

			If Me.Proxy.Equals(objInfo.Proxy) = False Then
				Return False
			End If

			If Me.TimeOut.Equals(objInfo.TimeOut) = False Then
				Return False
			End If

            If Me.PassiveMode.Equals(objInfo.PassiveMode) = False Then
                Return False
            End If

			If Me.PortNo.Equals(objInfo.PortNo) = False Then     ' 2014-2-10 比較処理の戻り値が反対だった不具合を修正(複数)
				Return False
			End If

			' True only after all five checks pass, including the nested CProxy comparison.
			Return True
        End Function

#End Region

	End Class
#End Region
End Namespace
