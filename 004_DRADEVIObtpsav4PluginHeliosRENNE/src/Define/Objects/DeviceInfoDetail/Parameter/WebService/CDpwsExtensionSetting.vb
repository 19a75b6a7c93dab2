' Groups an Enable item with three numbered slots, each made of ProxySettingEnable, UseSsl,
' Address, PortNo and Directory items, all held as CDefineItem values. Callers read and replace
' each item through its property, and no property validates its value or ties one slot to another.
' Copy builds a new instance holding the same sixteen items. Equals walks the same sixteen items
' in a fixed order and returns False at the first difference.
Namespace Define.Objects.DeviceInfoDetail.Parameter.WebService
    Public Class CDpwsExtensionSetting
        ''' <summary>
        ''' Every field starts with its own new CDefineItem, so a fresh instance can be copied or
        ''' compared before any property has been set.
        ''' </summary>
        Private myEnable As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Fields ending in 1, 2 and 3 form three parallel slots that repeat the same five kinds of
        ''' item. Nothing in this class links the items of one slot together.
        ''' </summary>
        Private myProxySettingEnable1 As New Defines.Parameter.CDefineItem
        Private myUseSsl1 As New Defines.Parameter.CDefineItem
        Private myAddress1 As New Defines.Parameter.CDefineItem
        Private myPortNo1 As New Defines.Parameter.CDefineItem
        Private myDirectory1 As New Defines.Parameter.CDefineItem
        Private myProxySettingEnable2 As New Defines.Parameter.CDefineItem
        Private myUseSsl2 As New Defines.Parameter.CDefineItem
        Private myAddress2 As New Defines.Parameter.CDefineItem
        Private myPortNo2 As New Defines.Parameter.CDefineItem
        Private myDirectory2 As New Defines.Parameter.CDefineItem
        Private myProxySettingEnable3 As New Defines.Parameter.CDefineItem
        Private myUseSsl3 As New Defines.Parameter.CDefineItem
        Private myAddress3 As New Defines.Parameter.CDefineItem
        Private myPortNo3 As New Defines.Parameter.CDefineItem
        Private myDirectory3 As New Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Each setter stores any value, including Nothing. A Nothing item makes Equals throw when
        ''' it reaches that item, because Equals calls a method on it, while Copy simply passes the
        ''' Nothing along.
        ''' </summary>
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        Public Property ProxySettingEnable1() As Defines.Parameter.CDefineItem
            Get
                Return Me.myProxySettingEnable1
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myProxySettingEnable1 = value
            End Set
        End Property

        Public Property UseSsl1() As Defines.Parameter.CDefineItem
            Get
                Return Me.myUseSsl1
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myUseSsl1 = value
            End Set
        End Property

        Public Property Address1() As Defines.Parameter.CDefineItem
            Get
                Return Me.myAddress1
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAddress1 = value
            End Set
        End Property

        Public Property PortNo1() As Defines.Parameter.CDefineItem
            Get
                Return Me.myPortNo1
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myPortNo1 = value
            End Set
        End Property

        Public Property Directory1() As Defines.Parameter.CDefineItem
            Get
                Return Me.myDirectory1
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myDirectory1 = value
            End Set
        End Property

        Public Property ProxySettingEnable2() As Defines.Parameter.CDefineItem
            Get
                Return Me.myProxySettingEnable2
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myProxySettingEnable2 = value
            End Set
        End Property

        Public Property UseSsl2() As Defines.Parameter.CDefineItem
            Get
                Return Me.myUseSsl2
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myUseSsl2 = value
            End Set
        End Property

        Public Property Address2() As Defines.Parameter.CDefineItem
            Get
                Return Me.myAddress2
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAddress2 = value
            End Set
        End Property

        Public Property PortNo2() As Defines.Parameter.CDefineItem
            Get
                Return Me.myPortNo2
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myPortNo2 = value
            End Set
        End Property

        Public Property Directory2() As Defines.Parameter.CDefineItem
            Get
                Return Me.myDirectory2
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myDirectory2 = value
            End Set
        End Property

        ''' <summary>
        ''' The slot 3 properties are declared with ProxySettingEnable3 last. Copy and Equals still
        ''' handle slot 3 in the same order as slots 1 and 2, and declaration order affects neither
        ''' of them.
        ''' </summary>
        Public Property UseSsl3() As Defines.Parameter.CDefineItem
            Get
                Return Me.myUseSsl3
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myUseSsl3 = value
            End Set
        End Property

        Public Property Address3() As Defines.Parameter.CDefineItem
            Get
                Return Me.myAddress3
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAddress3 = value
            End Set
        End Property

        Public Property PortNo3() As Defines.Parameter.CDefineItem
            Get
                Return Me.myPortNo3
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myPortNo3 = value
            End Set
        End Property

        Public Property Directory3() As Defines.Parameter.CDefineItem
            Get
                Return Me.myDirectory3
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myDirectory3 = value
            End Set
        End Property

        Public Property ProxySettingEnable3() As Defines.Parameter.CDefineItem
            Get
                Return Me.myProxySettingEnable3
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myProxySettingEnable3 = value
            End Set
        End Property

        ''' <summary>
        ''' The new instance first receives fresh default items from its field initializers, and
        ''' each assignment below then replaces one of them with this instance's item. Any property
        ''' left off this list would keep its default item, and Equals would then report the copy as
        ''' different. The items are assigned as they are; unlike the list classes in this
        ''' namespace, there is no nested object here that needs its own Copy.
        ''' </summary>
        Public Function Copy() As CDpwsExtensionSetting
            Dim objNew As New CDpwsExtensionSetting

            objNew.Enable = Enable
            objNew.ProxySettingEnable1 = ProxySettingEnable1
            objNew.UseSsl1 = UseSsl1
            objNew.Address1 = Address1
            objNew.PortNo1 = PortNo1
            objNew.Directory1 = Directory1
            objNew.ProxySettingEnable2 = ProxySettingEnable2
            objNew.UseSsl2 = UseSsl2
            objNew.Address2 = Address2
            objNew.PortNo2 = PortNo2
            objNew.Directory2 = Directory2
            objNew.ProxySettingEnable3 = ProxySettingEnable3
            objNew.UseSsl3 = UseSsl3
            objNew.Address3 = Address3
            objNew.PortNo3 = PortNo3
            objNew.Directory3 = Directory3

            Return objNew
        End Function

        ''' <summary>
        ''' Checks run Enable first, then slot 1, slot 2 and slot 3, each slot in the order
        ''' ProxySettingEnable, UseSsl, Address, PortNo, Directory. For example, if two instances
        ''' differ only in PortNo2, the first nine checks pass, the tenth fails, and the remaining
        ''' six are never evaluated.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CDpwsExtensionSetting) As Boolean

            ' CDefineItem.Equals decides what counts as equal for each item. objInfo must not be
            ' Nothing, since its properties are read with no check.
            If Not Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            If Not ProxySettingEnable1.Equals(objInfo.ProxySettingEnable1) Then
                Return False
            End If

            If Not UseSsl1.Equals(objInfo.UseSsl1) Then
                Return False
            End If

            If Not Address1.Equals(objInfo.Address1) Then
                Return False
            End If

            If Not PortNo1.Equals(objInfo.PortNo1) Then
                Return False
            End If

            If Not Directory1.Equals(objInfo.Directory1) Then
                Return False
            End If

            If Not ProxySettingEnable2.Equals(objInfo.ProxySettingEnable2) Then
                Return False
            End If

            If Not UseSsl2.Equals(objInfo.UseSsl2) Then
                Return False
            End If

            If Not Address2.Equals(objInfo.Address2) Then
                Return False
            End If

            If Not PortNo2.Equals(objInfo.PortNo2) Then
                Return False
            End If

            If Not Directory2.Equals(objInfo.Directory2) Then
                Return False
            End If

            If Not ProxySettingEnable3.Equals(objInfo.ProxySettingEnable3) Then
                Return False
            End If

            If Not UseSsl3.Equals(objInfo.UseSsl3) Then
                Return False
            End If

            If Not Address3.Equals(objInfo.Address3) Then
                Return False
            End If

            If Not PortNo3.Equals(objInfo.PortNo3) Then
                Return False
            End If

            If Not Directory3.Equals(objInfo.Directory3) Then
                Return False
            End If

            ' Reached only after all sixteen items have matched.
            Return True
        End Function
    End Class
End Namespace
