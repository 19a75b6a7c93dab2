' Describes proxy settings with two classes. CProxySetting holds five CDefineItem values: Index,
' Address, SslOn, PortNo and Directory. CProxySettingList pairs an ArraySize item with one
' CProxySetting. The list's Copy duplicates its CProxySetting through CProxySetting.Copy, and the
' list's Equals checks ArraySize before handing over to CProxySetting.Equals. Both constructors
' create every member, so these chained calls can use them on a fresh instance without Nothing
' checks.
Option Strict Off
Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.ProxySetting

	''' <summary>
	''' Holds one proxy entry as five CDefineItem values, each created in Sub New.
	''' </summary>
	Public Class CProxySetting

#Region " crase "

		Public Sub New()
            ' All five items are created so that Copy and Equals can dereference every property of
            ' a new instance.
            myIndex = New CDefineItem
            myAddress = New CDefineItem
            mySslOn = New CDefineItem
            myPortNo = New CDefineItem
            myDirectory = New CDefineItem
        End Sub

#End Region

#Region " private property "

        ''' <summary>個体プロパティ格納変数 ProxySetting</summary>
		''' <remarks></remarks>
		Private myIndex As CDefineItem

        ''' <summary>個体プロパティ格納変数 ProxySetting</summary>
        ''' <remarks></remarks>
        Private myAddress As CDefineItem

        ''' <summary>個体プロパティ格納変数 ProxySetting</summary>
        ''' <remarks></remarks>
        Private mySslOn As CDefineItem

        ''' <summary>個体プロパティ格納変数 ProxySetting</summary>
        ''' <remarks></remarks>
        Private myPortNo As CDefineItem

        ''' <summary>個体プロパティ格納変数 ProxySetting</summary>
        ''' <remarks></remarks>
        Private myDirectory As CDefineItem

#End Region

#Region " public property "

        ''' <summary>個体プロパティ ProxySetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Index() As CDefineItem
            Get
                Return Me.myIndex
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myIndex = Value
            End Set
        End Property

        ''' <summary>個体プロパティ ProxySetting</summary>
		''' <value></value>
		''' <returns>個体プロパティ値</returns>
		''' <remarks></remarks>
		Public Property SslOn() As CDefineItem
            Get
                Return Me.mySslOn
            End Get
            Set(ByVal Value As CDefineItem)
                Me.mySslOn = Value
            End Set
        End Property

        ''' <summary>個体プロパティ ProxySetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property PortNo() As CDefineItem
            Get
                Return Me.myPortNo
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myPortNo = Value
            End Set
        End Property

        ''' <summary>個体プロパティ ProxySetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Address() As CDefineItem
            Get
                Return Me.myAddress
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myAddress = Value
            End Set
        End Property

        ''' <summary>個体プロパティ ProxySetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Directory() As CDefineItem
            Get
                Return Me.myDirectory
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myDirectory = Value
            End Set
        End Property

#End Region

#Region " function "

        ''' <summary>
        ''' 自己の複製を返す
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CProxySetting
			' Sub New runs here, and its five new items are replaced by this instance's values
			' below.
			Dim objInfo As New CProxySetting
			With Me
				objInfo.Index = Me.Index
				' Address is written without Me., but it still names this instance's Address
				' property, just like the qualified lines around it.
				objInfo.Address = Address
                objInfo.SslOn = Me.SslOn
                objInfo.PortNo = Me.PortNo
                objInfo.Directory = Me.Directory
            End With

			Return objInfo

		End Function

		''' <summary>
		''' インスタンスの内容を元に等価なインスタンスを返す
		''' </summary>
		''' <param name="objInfo"></param>
		''' <returns>等価なインスタンス</returns> 
		''' <remarks></remarks>
		Public Function Equals(ByVal objInfo As CProxySetting) As Boolean
			' The fields are compared in the order Index, Address, SslOn, PortNo, Directory, the
			' same order Copy assigns them, and the first mismatch returns False. For example, two
			' entries with equal Index and Address but different SslOn return False before PortNo
			' or Directory is compared. objInfo must not be Nothing.
			If Not Me.Index.Equals(objInfo.Index) Then
				Return False
			End If

            If Not Me.Address.Equals(objInfo.Address) Then
                Return False
            End If

            If Not Me.SslOn.Equals(objInfo.SslOn) Then
                Return False
            End If

            If Not Me.PortNo.Equals(objInfo.PortNo) Then
                Return False
            End If

            If Not Me.Directory.Equals(objInfo.Directory) Then
                Return False
            End If

            ' Reached only when all five items matched.
            Return True

		End Function

#End Region

	End Class


	''' <summary>
	''' Pairs an ArraySize item with exactly one CProxySetting. The class keeps no array or
	''' collection of entries, whatever ArraySize holds.
	''' </summary>
	Public Class CProxySettingList

		Public Sub New()
			' Both members are created here because Copy and Equals call into ArraySize and
			' ProxySetting without checking for Nothing.
			myArraySize = New CDefineItem
			myProxySetting = New CProxySetting
		End Sub

		''' <summary>個体プロパティ格納変数 ProxySettingList</summary>
		''' <remarks></remarks>
		Private myArraySize As CDefineItem

		''' <summary>個体プロパティ格納変数 ProxySettingList</summary>
		''' <remarks></remarks>
		Private myProxySetting As CProxySetting

		''' <summary>個体プロパティ ProxySettingList</summary>
		''' <value></value>
		''' <returns>個体プロパティ値</returns>
		''' <remarks></remarks>
		Public Property ArraySize() As CDefineItem
			Get
				Return Me.myArraySize
			End Get
			Set(ByVal Value As CDefineItem)
				Me.myArraySize = Value
			End Set
		End Property

		''' <summary>個体プロパティ ProxySettingList</summary>
		''' <value></value>
		''' <returns>個体プロパティ値</returns>
		''' <remarks></remarks>
		Public Property ProxySetting() As CProxySetting
			Get
				Return Me.myProxySetting
			End Get
			Set(ByVal Value As CProxySetting)
				Me.myProxySetting = Value
			End Set
		End Property

		''' <summary>
		''' 自己の複製を返す
		''' </summary>
		''' <returns>複製されたインスタンス</returns>
		''' <remarks></remarks>
		Public Function Copy() As CProxySettingList

			' The CProxySetting created by the constructor is replaced by the copy made below.
			Dim objInfo As New CProxySettingList
			With Me
				objInfo.ArraySize = Me.ArraySize
				' The nested entry is duplicated through CProxySetting.Copy, so the new list gets
				' its own CProxySetting object. ArraySize is assigned as it is.
				objInfo.ProxySetting = Me.ProxySetting.Copy
			End With

			Return objInfo

		End Function

		''' <summary>
		''' インスタンスの内容を元に等価なインスタンスを返す
		''' </summary>
		''' <param name="objInfo">比較対象インスタンス</param>
		''' <returns>等価なインスタンス</returns>
		''' <remarks></remarks>
		Public Function Equals(ByVal objInfo As CProxySettingList) As Boolean

			' ArraySize is checked first, and the nested CProxySetting.Equals runs only when it
			' matches. objInfo must not be Nothing.
			If Not Me.ArraySize.Equals(objInfo.ArraySize) Then
				Return False
			End If

			' This delegates to CProxySetting.Equals, which walks the five entry items in its own
			' order.
			If Not Me.ProxySetting.Equals(objInfo.ProxySetting) Then
				Return False
			End If

			' Reached only when ArraySize and the whole entry matched.
			Return True

		End Function

	End Class

End Namespace
