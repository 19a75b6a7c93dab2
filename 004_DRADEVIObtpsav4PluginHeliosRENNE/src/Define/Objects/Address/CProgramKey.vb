' Holds one program key. It has a number and a name, plus two items that govern whether scan
' settings, and the communication settings attached to them, are included. It also has six nested
' groups for job-common, scan, print, send, fax and reference-rights settings. Every field starts
' as a fresh instance. Copy creates a new key, hands the four parameter items over by assignment
' and duplicates each of the six groups through its own Copy. Equals compares the same ten members
' in the same order and stops at the first difference. The two Enable items are stored and
' compared like any other item; this class never uses them to skip a group in Copy or Equals.
Namespace Define.Objects.Address
    ''' <summary>
    ''' プログラムキーを管理するクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CProgramKey

        ''' <summary>プログラムキー番号</summary>
        ''' <remarks></remarks>
        Private myKeyNo As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>プログラムキー名称</summary>
        ''' <remarks></remarks>
        Private myName As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>スキャンの設定や各宛先の設定をプログラムキーに含める</summary>
        ''' <remarks></remarks>
        Private myEnableScanSetting As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>スキャン設定にプログラムキーに含まない部分の通信設定を含める</summary>
        ''' <remarks></remarks>
        Private myEnableCommunicationSetting As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>ジョブ共通設定</summary>
        ''' <remarks></remarks>
        Private myJobCommonConfiguration As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CJobCommonConfiguration

        ''' <summary>スキャン設定</summary>
        ''' <remarks></remarks>
        Private myScanConfiguration As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CScanConfiguration

        ''' <summary>印刷設定</summary>
        ''' <remarks></remarks>
        Private myPrintConfiguration As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CPrintConfiguration

        ''' <summary>転送設定</summary>
        ''' <remarks></remarks>
        Private mySendConfiguration As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CSendConfiguration

        ''' <summary>FAX設定</summary>
        ''' <remarks></remarks>
        Private myFaxConfiguration As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CFaxConfiguration

        ''' <summary>参照権限</summary>
        ''' <remarks></remarks>
        Private myReferLicence As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CReferLicence

#Region " プロパティ定義 "

        ''' <summary>
        ''' プログラムキー番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property KeyNo() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myKeyNo
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myKeyNo = value
            End Set
        End Property

        ''' <summary>
        ''' プログラムキー名称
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
        ''' スキャン時の設定や宛先を含める
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EnableScanSetting() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnableScanSetting
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' EnableScanSetting is stored as given. Nothing in this class checks it against
                ' ScanConfiguration or the other groups, so keeping them consistent is up to the
                ' caller.
                Me.myEnableScanSetting = value
            End Set
        End Property

        ''' <summary>
        ''' スキャン時の設定にくっつく通信設定を含める
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EnableCommunicationSetting() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnableCommunicationSetting
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' This item is stored independently of EnableScanSetting; this class does not
                ' require one to be set when the other is.
                Me.myEnableCommunicationSetting = value
            End Set
        End Property

        ''' <summary>
        ''' ジョブ共通設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property JobCommonConfiguration() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CJobCommonConfiguration
            Get
                Return Me.myJobCommonConfiguration
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CJobCommonConfiguration)
                Me.myJobCommonConfiguration = value
            End Set
        End Property

        ''' <summary>
        ''' スキャン設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ScanConfiguration() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CScanConfiguration
            Get
                Return Me.myScanConfiguration
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CScanConfiguration)
                Me.myScanConfiguration = value
            End Set
        End Property

        ''' <summary>
        ''' 印刷設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PrintConfiguration() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CPrintConfiguration
            Get
                Return Me.myPrintConfiguration
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CPrintConfiguration)
                Me.myPrintConfiguration = value
            End Set
        End Property

        ''' <summary>
        ''' 転送設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SendConfiguration() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CSendConfiguration
            Get
                Return Me.mySendConfiguration
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CSendConfiguration)
                Me.mySendConfiguration = value
            End Set
        End Property

        ''' <summary>
        ''' FAX設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FaxConfiguration() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CFaxConfiguration
            Get
                Return Me.myFaxConfiguration
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CFaxConfiguration)
                Me.myFaxConfiguration = value
            End Set
        End Property

        ''' <summary>
        ''' 参照権限
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ReferLicence() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CReferLicence
            Get
                Return Me.myReferLicence
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CReferLicence)
                ' Any value, including Nothing, is accepted. Copy and Equals call methods on each
                ' group property without a check, so every group must hold an instance before
                ' either method is called.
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
        Public Function Copy() As CProgramKey
            ' The new key's fields are created fresh and then replaced by the assignments below.
            Dim objProgramKey As New CProgramKey
            ' KeyNo, Name and the two Enable items are passed by assignment only, without a Copy
            ' call, unlike the six groups that follow.
            objProgramKey.KeyNo = Me.KeyNo
            objProgramKey.Name = Me.Name
            objProgramKey.EnableScanSetting = Me.EnableScanSetting
            objProgramKey.EnableCommunicationSetting = Me.EnableCommunicationSetting
            ' Copy is called on each of the six groups, so none of them may be Nothing here. The
            ' new key stores what each group's Copy returns.
            objProgramKey.JobCommonConfiguration = Me.JobCommonConfiguration.Copy
            objProgramKey.ScanConfiguration = Me.ScanConfiguration.Copy
            objProgramKey.PrintConfiguration = Me.PrintConfiguration.Copy
            objProgramKey.SendConfiguration = Me.SendConfiguration.Copy
            objProgramKey.FaxConfiguration = Me.FaxConfiguration.Copy
            objProgramKey.ReferLicence = Me.ReferLicence.Copy
            Return objProgramKey
        End Function

        ''' <summary>
        ''' 内容比較
        ''' </summary>
        ''' <value></value>
        ''' <returns>内容が等しいならTrue,異なるならFalse</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CProgramKey) As Boolean

            ' objInfo must not be Nothing. The ten members are compared in declaration order, and
            ' the first mismatch returns False. For example, two keys that differ only in
            ' PrintConfiguration pass the first six checks and return False at the seventh.
            If Me.KeyNo.Equals(objInfo.KeyNo) = False Then
                Return False
            End If
            If Me.Name.Equals(objInfo.Name) = False Then
                Return False
            End If
            If Me.EnableScanSetting.Equals(objInfo.EnableScanSetting) = False Then
                Return False
            End If
            If Me.EnableCommunicationSetting.Equals(objInfo.EnableCommunicationSetting) = False Then
                Return False
            End If
            ' Each nested group decides its own equality through its Equals method; no check here
            ' looks inside the groups.
            If Me.JobCommonConfiguration.Equals(objInfo.JobCommonConfiguration) = False Then
                Return False
            End If
            If Me.ScanConfiguration.Equals(objInfo.ScanConfiguration) = False Then
                Return False
            End If
            If Me.PrintConfiguration.Equals(objInfo.PrintConfiguration) = False Then
                Return False
            End If
            If Me.SendConfiguration.Equals(objInfo.SendConfiguration) = False Then
                Return False
            End If
            If Me.FaxConfiguration.Equals(objInfo.FaxConfiguration) = False Then
                Return False
            End If
            If Me.ReferLicence.Equals(objInfo.ReferLicence) = False Then
                Return False
            End If

            ' Reached only when all ten members matched.
            Return True
        End Function
#End Region

    End Class
End Namespace
