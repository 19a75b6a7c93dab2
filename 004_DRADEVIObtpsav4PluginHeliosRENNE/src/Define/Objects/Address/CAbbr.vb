' Holds one frequently used destination as six parameter items (number, name, reading, language,
' search key and a well-use item) plus three nested groups for sending, fax and reference rights.
' Every field starts as a fresh instance, so a new object can be read or compared without any
' setup. Copy builds a new object from the current property values. Equals walks the same nine
' members in the same order and leaves each comparison to the member's own Equals. A new member
' must be added to the fields, to Copy and to Equals together; otherwise copies and comparisons
' will not include it.
Namespace Define.Objects.Address
    ''' <summary>
    ''' よく使う宛先１件を管理するクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CAbbr

#Region " メンバ変数定義 "

        ''' <summary>宛先種別</summary>
        ''' <remarks></remarks>
        Private myAbbrNo As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>宛先名称</summary>
        ''' <remarks></remarks>
        Private myName As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>宛先名称(ふりがな)</summary>
        ''' <remarks></remarks>
        Private myFurigana As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>データの言語種別</summary>
        ''' <remarks></remarks>
        Private myLanguage As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>検索キー</summary>
        ''' <remarks></remarks>
        Private mySearchKey As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>よく使う宛先で設定</summary>
        ''' <remarks>設定時はエラーのみを返す</remarks>
        Private myWellUse As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>転送設定</summary>
        ''' <remarks></remarks>
        Private mySendConfiguration As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CSendConfiguration

        ''' <summary>ＦＡＸ設定</summary>
        ''' <remarks></remarks>
        Private myFaxConfiguration As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CFaxConfiguration

        ''' <summary>参照権限</summary>
        ''' <remarks></remarks>
        Private myReferLicence As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CReferLicence

#End Region

#Region " プロパティ定義 "

        ''' <summary>
        ''' 宛先種別
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AbbrNo() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myAbbrNo
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' The setter stores any value, including Nothing. Copy and Equals later call
                ' members on these values without a check, so a Nothing stored here or in any
                ' other property makes them throw NullReferenceException.
                Me.myAbbrNo = value
            End Set
        End Property

        ''' <summary>
        ''' 宛先名称
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Name() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myName
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myName = value
            End Set
        End Property

        ''' <summary>
        ''' 宛先名称(ふりがな)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Furigana() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFurigana
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFurigana = value
            End Set
        End Property

        ''' <summary>
        ''' データの言語種別
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Language() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myLanguage
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myLanguage = value
            End Set
        End Property

        ''' <summary>
        ''' 検索キー
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SearchKey() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.mySearchKey
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.mySearchKey = value
            End Set
        End Property

        ''' <summary>
        ''' よく使う宛先で設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks>設定時はエラーのみを返す</remarks>
        Public Property WellUse() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myWellUse
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' WellUse is stored, copied and compared the same way as the other items; this
                ' class gives it no special handling.
                Me.myWellUse = value
            End Set
        End Property

        ''' <summary>
        ''' 転送設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SendConfiguration() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CSendConfiguration
            Get
                Return Me.mySendConfiguration
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CSendConfiguration)
                Me.mySendConfiguration = value
            End Set
        End Property

        ''' <summary>
        ''' ＦＡＸ設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FaxConfiguration() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CFaxConfiguration
            Get
                Return Me.myFaxConfiguration
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CFaxConfiguration)
                Me.myFaxConfiguration = value
            End Set
        End Property

        ''' <summary>
        ''' 参照権限
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ReferLicence() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CReferLicence
            Get
                Return Me.myReferLicence
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CReferLicence)
                Me.myReferLicence = value
            End Set
        End Property

#End Region

#Region " メソッド定義 "

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <value></value>
        ''' <returns>自身のコピー</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CAbbr
            ' The new object starts with fresh instances in every field. Each of them is
            ' overwritten by the assignments below, so those first instances are discarded.
            Dim objAbbr As New CAbbr
            ' The six CDefineItem members are handed over by assignment alone, with no Copy call.
            ' The three setting groups below are duplicated through their own Copy methods
            ' instead. For these six items, the copy is only as independent as CDefineItem
            ' assignment makes it.
            objAbbr.AbbrNo = Me.AbbrNo
            objAbbr.Name = Me.Name
            objAbbr.Furigana = Me.Furigana
            objAbbr.Language = Me.Language
            objAbbr.SearchKey = Me.SearchKey
            objAbbr.WellUse = Me.WellUse
            ' Copy is called on the current value, so SendConfiguration, FaxConfiguration and
            ' ReferLicence must not be Nothing here. The new object stores what each group's Copy
            ' returns.
            objAbbr.SendConfiguration = Me.SendConfiguration.Copy
            objAbbr.FaxConfiguration = Me.FaxConfiguration.Copy
            objAbbr.ReferLicence = Me.ReferLicence.Copy
            Return objAbbr
        End Function

        ''' <summary>
        ''' 内容比較
        ''' </summary>
        ''' <value></value>
        ''' <returns>内容が等しいならTrue,異なるならFalse</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CAbbr) As Boolean

            ' objInfo must not be Nothing, because its properties are read without a check.
            ' Members are compared one by one through their own Equals, and the first difference
            ' returns False. For example, two entries that differ only in AbbrNo return False here
            ' and Name is never compared.
            If Me.AbbrNo.Equals(objInfo.AbbrNo) = False Then
                Return False
            End If
            If Me.Name.Equals(objInfo.Name) = False Then
                Return False
            End If
            If Me.Furigana.Equals(objInfo.Furigana) = False Then
                Return False
            End If
            If Me.Language.Equals(objInfo.Language) = False Then
                Return False
            End If
            If Me.SearchKey.Equals(objInfo.SearchKey) = False Then
                Return False
            End If
            If Me.WellUse.Equals(objInfo.WellUse) = False Then
                Return False
            End If
            ' Equality of the nested setting groups is decided by their own Equals methods;
            ' nothing here looks inside them.
            If Me.SendConfiguration.Equals(objInfo.SendConfiguration) = False Then
                Return False
            End If
            If Me.FaxConfiguration.Equals(objInfo.FaxConfiguration) = False Then
                Return False
            End If
            If Me.ReferLicence.Equals(objInfo.ReferLicence) = False Then
                Return False
            End If

            ' Reached only when all nine members matched.
            Return True
        End Function
#End Region

    End Class
End Namespace
