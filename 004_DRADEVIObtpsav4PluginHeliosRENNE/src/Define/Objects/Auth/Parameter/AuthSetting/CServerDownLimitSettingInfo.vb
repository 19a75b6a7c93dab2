' Holds five limit items for print count, color print count, monochrome print count, box storage
' and PKI collection, as the Japanese field comments label them. The constructor creates each
' item, so a fresh instance never returns Nothing from its getters. Copy gives a new instance the
' same five items this one holds, without calling CDefineItem.Copy. Equals checks the items in
' declaration order and stops at the first difference. Adding a limit means updating both methods,
' or copies will drop it and comparisons will ignore it.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    Public Class CServerDownLimitSettingInfo
#Region "Fields"
        'プリント枚数制限
        Private myPrintLimit As CDefineItem
        'プリント枚数(カラー)制限
        Private myPrintLimitColor As CDefineItem
        'プリント枚数(モノクロ)制限
        Private myPrintLimitMonochrome As CDefineItem
        'ボックス蓄積保存制限
        Private myBoxLimit As CDefineItem
        'PKI コレクション制限
        Private myCollectionLimit As CDefineItem
#End Region


#Region "Properties"
        'プリント枚数制限
        Public Property PrintLimit() As CDefineItem
            Get
                Return myPrintLimit
            End Get
            Set(ByVal value As CDefineItem)
                myPrintLimit = value
            End Set
        End Property
        'プリント枚数(カラー)制限
        Public Property PrintLimitColor() As CDefineItem
            Get
                Return myPrintLimitColor
            End Get
            Set(ByVal value As CDefineItem)
                myPrintLimitColor = value
            End Set
        End Property

        'プリント枚数(モノクロ)制限
        Public Property PrintLimitMonochrome() As CDefineItem
            Get
                Return myPrintLimitMonochrome
            End Get
            Set(ByVal value As CDefineItem)
                myPrintLimitMonochrome = value
            End Set
        End Property
        'ボックス蓄積保存制限
        Public Property BoxLimit() As CDefineItem
            Get
                Return myBoxLimit
            End Get
            Set(ByVal value As CDefineItem)
                myBoxLimit = value
            End Set
        End Property
        'PKI コレクション制限
        Public Property CollectionLimit() As CDefineItem
            Get
                Return myCollectionLimit
            End Get
            Set(ByVal value As CDefineItem)
                myCollectionLimit = value
            End Set
        End Property

#End Region


#Region "Constructors"
        ''' <summary>
        ''' Every field gets a new item here. Copy and Equals rely on this, since Equals calls
        ''' members of these items without checks.
        ''' </summary>
        Public Sub New()
            myPrintLimit = New CDefineItem
            myPrintLimitColor = New CDefineItem
            myPrintLimitMonochrome = New CDefineItem
            myBoxLimit = New CDefineItem
            myCollectionLimit = New CDefineItem

        End Sub
#End Region

#Region "Methods"
        Public Function Copy() As CServerDownLimitSettingInfo

            Dim NewFunctionLimitInfo As CServerDownLimitSettingInfo

            NewFunctionLimitInfo = New CServerDownLimitSettingInfo

            ' The new instance's constructor-made items are overwritten one by one with this
            ' instance's current items, through the property setters.
            NewFunctionLimitInfo.PrintLimit = Me.PrintLimit
            NewFunctionLimitInfo.PrintLimitColor = Me.PrintLimitColor
            NewFunctionLimitInfo.PrintLimitMonochrome = Me.PrintLimitMonochrome
            NewFunctionLimitInfo.BoxLimit = Me.BoxLimit
            NewFunctionLimitInfo.CollectionLimit = Me.CollectionLimit

            Return NewFunctionLimitInfo
        End Function
        Public Function Equals(ByVal objInfo As CServerDownLimitSettingInfo) As Boolean
            ' PrintLimit is checked first, then the color and monochrome limits, then the box and
            ' collection limits. Any False returns at once, and a Nothing objInfo throws here.
            If Me.PrintLimit.Equals(objInfo.PrintLimit) = False Then
                Return False
            End If

            If Me.PrintLimitColor.Equals(objInfo.PrintLimitColor) = False Then
                Return False
            End If

            If Me.PrintLimitMonochrome.Equals(objInfo.PrintLimitMonochrome) = False Then
                Return False
            End If

            If Me.BoxLimit.Equals(objInfo.BoxLimit) = False Then
                Return False
            End If

            If Me.CollectionLimit.Equals(objInfo.CollectionLimit) = False Then
                Return False
            End If

            ' Reached only when all five items compared equal.
            Return True
        End Function

#End Region


    End Class
End Namespace
