' Describes raw-port settings with three classes nested two levels deep. CPortInfoList holds an
' ArraySize item and one CPortInfo. CPortInfo holds three CDefineItem values plus a CPrintSetting,
' and CPrintSetting holds six CDefineItem values. Copy and Equals run down this chain: each level
' handles its own CDefineItem values and calls the next level's Copy or Equals for its nested
' object. So CPortInfoList.Copy creates a new list, a new CPortInfo and a new CPrintSetting, while
' every CDefineItem value is assigned without a Copy call.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.RawPort

    ''' <summary>
    ''' One raw-port entry, made of Index, Enable and PortNo as CDefineItem values plus a nested
    ''' CPrintSetting declared later in this file.
    ''' </summary>
    Public Class CPortInfo

#Region " crase "

        ''' <summary>
        ''' myPrintSetting must be created here along with the three items, because Copy and Equals
        ''' call into PrintSetting without a Nothing check.
        ''' </summary>
        Public Sub New()
            myIndex = New CDefineItem
            myEnable = New CDefineItem
            myPortNo = New CDefineItem
            myPrintSetting = New CPrintSetting
        End Sub

#End Region

#Region " private property "

        ''' <summary>個体プロパティ格納変数 CPortInfo</summary>
        ''' <remarks></remarks>
        Private myIndex As CDefineItem

        ''' <summary>個体プロパティ格納変数 CPortInfo</summary>
        ''' <remarks></remarks>
        Private myEnable As CDefineItem

        ''' <summary>個体プロパティ格納変数 CPortInfo</summary>
        ''' <remarks></remarks>
        Private myPortNo As CDefineItem

        ''' <summary>個体プロパティ格納変数 CPortInfo</summary>
        ''' <remarks></remarks>
        Private myPrintSetting As CPrintSetting

#End Region

#Region " public property "

        ''' <summary>個体プロパティ CPortInfo</summary>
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

        ''' <summary>個体プロパティ CPortInfo</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Enable() As CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myEnable = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CPortInfo</summary>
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

        ''' <summary>個体プロパティ CPortInfo</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property PrintSetting() As CPrintSetting
            Get
                Return Me.myPrintSetting
            End Get
            Set(ByVal Value As CPrintSetting)
                Me.myPrintSetting = Value
            End Set
        End Property

#End Region

#Region " function "

        ''' <summary>
        ''' 自己の複製を返す
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPortInfo

            ' The objects made by Sub New, including its CPrintSetting, are replaced by the
            ' assignments below.
            Dim objInfo As New CPortInfo
            With Me
                objInfo.Index = Me.Index
                objInfo.Enable = Me.Enable
                objInfo.PortNo = Me.PortNo
                ' Only the nested print settings are duplicated, through CPrintSetting.Copy.
                ' Index, Enable and PortNo are assigned as they are.
                objInfo.PrintSetting = Me.PrintSetting.Copy
            End With
            Return objInfo

        End Function

        ''' <summary>
        ''' インスタンスの内容を元に等価なインスタンスを返す
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns>等価なインスタンス</returns> 
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPortInfo) As Boolean

            ' Index, Enable and PortNo are compared before the nested settings, and the first
            ' mismatch returns False. So CPrintSetting.Equals runs only when all three items
            ' match. objInfo must not be Nothing.
            If Not Me.Index.Equals(objInfo.Index) Then
                Return False
            End If

            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            If Not Me.PortNo.Equals(objInfo.PortNo) Then
                Return False
            End If

            ' The six print-setting items are compared by CPrintSetting.Equals, not here.
            If Not Me.PrintSetting.Equals(objInfo.PrintSetting) Then
                Return False
            End If

            ' Reached only when the three items and the nested settings all matched.
            Return True

        End Function

#End Region


    End Class

    ''' <summary>
    ''' Pairs an ArraySize item with a single CPortInfo. No collection of ports is kept.
    ''' </summary>
    Public Class CPortInfoList

		''' <summary>
		''' Both members are created so that the chain of Copy and Equals calls starting here finds
		''' no Nothing at this level. CPortInfo's own constructor covers the next level.
		''' </summary>
		Public Sub New()
			myArraySize = New CDefineItem
			myPortInfo = New CPortInfo
		End Sub

		''' <summary>個体プロパティ格納変数 CPortInfoList</summary>
		''' <remarks></remarks>
		Private myArraySize As CDefineItem

		''' <summary>個体プロパティ格納変数 CPortInfoList</summary>
		''' <remarks></remarks>
		Private myPortInfo As CPortInfo

		''' <summary>個体プロパティ CPortInfoList</summary>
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

		''' <summary>個体プロパティ CPortInfoList</summary>
		''' <value></value>
		''' <returns>個体プロパティ値</returns>
		''' <remarks></remarks>
		Public Property PortInfo() As CPortInfo
			Get
				Return Me.myPortInfo
			End Get
			Set(ByVal Value As CPortInfo)
				Me.myPortInfo = Value
			End Set
		End Property

		''' <summary>
		''' 自己の複製を返す
		''' </summary>
		''' <returns>複製されたインスタンス</returns>
		''' <remarks></remarks>
		Public Function Copy() As CPortInfoList

			' The CPortInfo created by Sub New is replaced by the copy made below.
			Dim objInfo As New CPortInfoList
			With Me
				objInfo.ArraySize = Me.ArraySize
				' Duplicating PortInfo through CPortInfo.Copy also duplicates its CPrintSetting,
				' so the copy's nested objects are new at both levels.
				objInfo.PortInfo = Me.PortInfo.Copy
			End With
			Return objInfo

		End Function

		''' <summary>
		''' インスタンスの内容を元に等価なインスタンスを返す
		''' </summary>
		''' <param name="objInfo">比較対象インスタンス</param>
		''' <returns>等価なインスタンス</returns>
		''' <remarks></remarks>
		Public Function Equals(ByVal objInfo As CPortInfoList) As Boolean

			' For example, take two lists whose port entries differ only in Staple. ArraySize
			' matches, then Index, Enable and PortNo match in CPortInfo.Equals. Then Enable,
			' PrintNumber and Duplex match in CPrintSetting.Equals, Staple fails, and False
			' travels back up both levels. objInfo must not be Nothing.
			If Not Me.ArraySize.Equals(objInfo.ArraySize) Then
				Return False
			End If

			If Not Me.PortInfo.Equals(objInfo.PortInfo) Then
				Return False
			End If

			' Reached only when ArraySize and the whole nested entry matched.
			Return True

		End Function

	End Class

    ''' <summary>
    ''' Six CDefineItem print options. This is the innermost level of the chain, with no nested
    ''' objects of its own.
    ''' </summary>
    Public Class CPrintSetting

#Region " crase "


        Public Sub New()
            ' All six items are created so that Copy and Equals on CPortInfo can reach into a
            ' fresh CPrintSetting without a Nothing reference.
            myEnable = New CDefineItem
            myPrintNumber = New CDefineItem
            myDuplex = New CDefineItem
            myStaple = New CDefineItem
            myPunch = New CDefineItem
            myBinding = New CDefineItem
        End Sub
#End Region

#Region " private property "


        ''' <summary>個体プロパティ格納変数 CPrintSetting</summary>
        ''' <remarks></remarks>
        Private myEnable As CDefineItem

        ''' <summary>個体プロパティ格納変数 CPrintSetting</summary>
        ''' <remarks></remarks>
        Private myPrintNumber As CDefineItem

        ''' <summary>個体プロパティ格納変数 CPrintSetting</summary>
        ''' <remarks></remarks>
        Private myDuplex As CDefineItem

        ''' <summary>個体プロパティ格納変数 CPrintSetting</summary>
        ''' <remarks></remarks>
        Private myStaple As CDefineItem

        ''' <summary>個体プロパティ格納変数 CPrintSetting</summary>
        ''' <remarks></remarks>
        Private myPunch As CDefineItem

        ''' <summary>個体プロパティ格納変数 CPrintSetting</summary>
        ''' <remarks></remarks>
        Private myBinding As CDefineItem

#End Region

#Region " public property "

        ''' <summary>個体プロパティ CPrintSetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Enable() As CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myEnable = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CPrintSetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property PrintNumber() As CDefineItem
            Get
                Return Me.myPrintNumber
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myPrintNumber = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CPrintSetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Duplex() As CDefineItem
            Get
                Return Me.myDuplex
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myDuplex = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CPrintSetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Staple() As CDefineItem
            Get
                Return Me.myStaple
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myStaple = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CPrintSetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Punch() As CDefineItem
            Get
                Return Me.myPunch
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myPunch = Value
            End Set
        End Property

        ''' <summary>個体プロパティ CPrintSetting</summary>
        ''' <value></value>
        ''' <returns>個体プロパティ値</returns>
        ''' <remarks></remarks>
        Public Property Binding() As CDefineItem
            Get
                Return Me.myBinding
            End Get
            Set(ByVal Value As CDefineItem)
                Me.myBinding = Value
            End Set
        End Property

#End Region

#Region "function"

        ''' <summary>
        ''' 自己の複製を返す
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPrintSetting
            ' Unlike the other Copy methods in this file, there is no With block, and each of the
            ' six values is assigned directly from this instance. The constructor's new items are
            ' overwritten in the process.
            Dim objInfo As New CPrintSetting
            objInfo.Enable = Me.Enable
            objInfo.PrintNumber = Me.PrintNumber
            objInfo.Duplex = Me.Duplex
            objInfo.Staple = Me.Staple
            objInfo.Punch = Me.Punch
            objInfo.Binding = Me.Binding
            Return objInfo
        End Function

        ''' <summary>
        ''' インスタンスの内容を元に等価なインスタンスを返す
        ''' </summary>
        ''' <param name="objInfo"></param>
        ''' <returns>等価なインスタンス</returns> 
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPrintSetting) As Boolean
            ' Checks Enable, PrintNumber, Duplex, Staple, Punch and Binding in that order, and
            ' stops at the first mismatch, so later items are not compared. objInfo must not be
            ' Nothing.
            If Not Me.Enable.Equals(objInfo.Enable) Then
                Return False
            End If
            If Not Me.PrintNumber.Equals(objInfo.PrintNumber) Then
                Return False
            End If
            If Not Me.Duplex.Equals(objInfo.Duplex) Then
                Return False
            End If
            If Not Me.Staple.Equals(objInfo.Staple) Then
                Return False
            End If
            If Not Me.Punch.Equals(objInfo.Punch) Then
                Return False
            End If
            If Not Me.Binding.Equals(objInfo.Binding) Then
                Return False
            End If
            ' Reached only when all six items matched.
            Return True
        End Function

#End Region

    End Class

End Namespace
