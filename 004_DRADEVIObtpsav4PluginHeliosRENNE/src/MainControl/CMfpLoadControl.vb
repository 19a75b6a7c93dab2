' Loads one device's settings for the device view, either from a local encrypted file or from the
' device itself through CDetailInfoLoadSequence. FirstLoadDeviceSetting runs an optional super
' restore and builds the FDeviceView with its title; LoadDeviceSetting then runs the load,
' validates the result and fills the working data sets. The load methods share state through
' fields: m_Device and m_DeviceManagementInfo hold the result, m_LoadResult and m_LastError hold
' the outcome, and m_LogFile holds the log name kept on reload. Only the load methods set
' m_Device, so a view built before any load gets Nothing as TargetDevice.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main.SuperRestore
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence
Imports DRADEVIO.bt.psa.v4.SdkLibV719.PublicInterface
Imports System.IO
Imports System.Reflection
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define

Namespace MainControl
Public Class CMfpLoadControl

    Private m_HeliosRENNEVOPh21MRPlugin As CHeliosRENNEVOPh21MRPlugin

    Private m_DeviceManagementInfo As CDeviceManagementInfo
    Private m_Device As CDevice

    Private m_DataFolderPath As String
    Private m_LogFolderPath As String
    Private m_HelpFolderPath As String

    Private m_LoadResult As Boolean
    Private m_LastSdkError As Integer
    Private m_LastError As CSdkSequence.ESDKLIBERROR
    Private m_Reload As Boolean

    Private m_Parent As FDeviceView


    ''' <summary>
    ''' _Parent is stored in an FDeviceView field, so it must be an FDeviceView or the assignment
    ''' fails at run time. _Reload turns off the extraction flags passed to the load sequences and
    ''' suppresses load error messages.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DataFolderPath As String, ByVal _LogFolderPath As String, ByVal _HelpFolderPath As String, ByVal _HeliosRENNEVOPh21MRPlugin As CHeliosRENNEVOPh21MRPlugin, ByVal _Parent As Form, Optional ByVal _Reload As Boolean = False)
        m_DataFolderPath = _DataFolderPath
        m_LogFolderPath = _LogFolderPath
        m_HelpFolderPath = _HelpFolderPath
        m_DeviceManagementInfo = _DeviceManagementInfo
        m_HeliosRENNEVOPh21MRPlugin = _HeliosRENNEVOPh21MRPlugin
        m_Reload = _Reload
        m_Parent = _Parent
    End Sub

    ''' <summary>
    ''' Super restore runs only when a UserBox load config exists, is marked to load and super
    ''' restore is enabled. Returns Nothing, so no view is shown, when the restore fails to execute
    ''' or is still enabled afterwards. If Init fails, super restore is switched off on the current
    ''' info and the view is built anyway.
    ''' </summary>
    Public Function FirstLoadDeviceSetting() As Form
        Dim _SuperRestore As CLoadConfig
        _SuperRestore = m_DeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.UserBox)
        If _SuperRestore IsNot Nothing Then
            If _SuperRestore.DoLoad Then
                If m_DeviceManagementInfo.SuperRestoreInfo.Enable Then
                    Dim _SuperRestoreControl As CSuperRestoreControl = New CSuperRestoreControl(m_DeviceManagementInfo, m_HeliosRENNEVOPh21MRPlugin.LogFolderPath, m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath)
                    If _SuperRestoreControl.Init(m_HeliosRENNEVOPh21MRPlugin.DataFolderPath, m_HeliosRENNEVOPh21MRPlugin.CryptoKey) Then
                        If _SuperRestoreControl.Execute Then
                            If _SuperRestoreControl.DeviceManagementInfo.SuperRestoreInfo.Enable Then
                                Return Nothing
                            End If
                        Else
                            Return Nothing
                        End If
                    Else
                        m_DeviceManagementInfo.SuperRestoreInfo.Enable = False
                        m_DeviceManagementInfo.SuperRestoreInfo.FileName = ""
                    End If
                    m_DeviceManagementInfo = _SuperRestoreControl.DeviceManagementInfo
                End If
            End If
        End If

        Dim View As FDeviceView = New FDeviceView(m_HeliosRENNEVOPh21MRPlugin)
        View.LogFolderPath = m_LogFolderPath
        View.TargetDevice = m_Device
        View.TargetDeviceManagementInfo = m_DeviceManagementInfo

        Dim _LastAccessTitle As String = ""
        ' Builds the title from the loaded functions in list order, joined by slashes. For
        ' example, with Group and UserBox loaded it reads the address-setting text, a slash, then
        ' the auth-setting text, followed by " - " and GroupName, RegisterName and HostAddress
        ' joined by colons. With nothing loaded the title starts with " - ".
        For _Index As Integer = 0 To m_DeviceManagementInfo.LoadConfigList.Count - 1
            Select Case m_DeviceManagementInfo.LoadConfigList.Item(_Index).FunctionKind
                Case EFunction.Group
                    If m_DeviceManagementInfo.LoadConfigList.Item(_Index).DoLoad Then
                        If _LastAccessTitle <> "" Then _LastAccessTitle = _LastAccessTitle & "/"
                        _LastAccessTitle = _LastAccessTitle & CResource.GetResource("Message_LastAccess_AddressSetting")

                    End If
                Case EFunction.Paper
                    If m_DeviceManagementInfo.LoadConfigList.Item(_Index).DoLoad Then

                        If _LastAccessTitle <> "" Then _LastAccessTitle = _LastAccessTitle & "/"
                        _LastAccessTitle = _LastAccessTitle & CResource.GetResource("Message_LastAccess_AdminSetting")

                    End If
                Case EFunction.UserBox
                    If m_DeviceManagementInfo.LoadConfigList(_Index).DoLoad Then
                        If _LastAccessTitle <> "" Then _LastAccessTitle = _LastAccessTitle & "/"
                        _LastAccessTitle = _LastAccessTitle & CResource.GetResource("Message_LastAccess_AuthSetting")
                    End If
            End Select
        Next

        _LastAccessTitle = _LastAccessTitle & " - " & m_DeviceManagementInfo.GroupName & ":" & m_DeviceManagementInfo.RegisterName & ":" & m_DeviceManagementInfo.HostAddress

        View.Text = _LastAccessTitle

        Return View
    End Function

    ''' <summary>
    ''' Holds the enum's default until a load sets it; the local-file path only ever writes Success.
    ''' </summary>
    Public ReadOnly Property LastError As CSdkSequence.ESDKLIBERROR
        Get
            Return m_LastError
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing if the load failed, and LastError then says why. Defaults and validation are
    ''' applied to DeviceDataB02 before it is copied out, so the working sets start from the
    ''' corrected data.
    ''' </summary>
    Public Function LoadDeviceSetting() As CDevice

        If Not executeLoad() Then
            Return Nothing
        End If

        Call CCommon.SettingDefaultCollection(m_Device, m_Device.IsA4Device)
        CCommon.AllValidator(m_Device.DeviceDataB02, m_Device)

        ' Every user whose admin type is anything other than NoAdmin is marked as having an
        ' editable admin type.
        For Each _UserInfofo As Device.UserAuth.CUserInfo In m_Device.DeviceDataB02.Authentication.UserCollection
            If Not _UserInfofo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin Then
                _UserInfofo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType = True
            End If
        Next

        ' DeviceData and DeviceDataB01 each start as a separate copy of DeviceDataB02, and the two
        ' VLAN sets as copies of DeviceDataB02VLAN, so all working sets begin identical to the
        ' loaded data.
        m_Device.DeviceData = m_Device.DeviceDataB02.Copy
        m_Device.DeviceDataB01 = m_Device.DeviceDataB02.Copy
        m_Device.DeviceDataVLAN = m_Device.DeviceDataB02VLAN.Copy
        m_Device.DeviceDataB01VLAN = m_Device.DeviceDataB02VLAN.Copy

        ' The parent view receives the same device object that is returned.
        m_Parent.DeviceData = m_Device
        Return m_Device

    End Function

    ''' <summary>
    ''' A local-file load reports no stepwise progress, so the parent's progress is pushed straight
    ''' to 100 once loading ends, whether or not it succeeded. The device path reports progress
    ''' through the sequence's own events.
    ''' </summary>
    Private Function executeLoad() As Boolean
        If m_DeviceManagementInfo.IsLocalFileManagement Then
            loadLocalMfpInfoV4()
            AddHandler OnNextLocal, AddressOf m_Parent.OnNextProgress
            RaiseEvent OnNextLocal(100)
        Else
            '装置データ読込
            loadMfpInfoV4()
        End If
        Return m_LoadResult
    End Function

    ''' <summary>
    ''' Error codes Success and Cancel show no message. Any other code shows the inspect-log-limit
    ''' message when the OpenAPI error names that limit, and the general load error otherwise. An
    ''' exception leaves m_LoadResult as it was last set.
    ''' </summary>
    Private Sub loadMfpInfo()
        Dim _LoadController As CLoadController = Nothing
        Try
            Dim _ParameterExtract As Boolean = (Not m_Reload)
            Dim _ParameterExtract_bCopy As Boolean = (Not m_Reload)
            _LoadController = New CLoadController(m_LogFolderPath, m_DataFolderPath, m_HeliosRENNEVOPh21MRPlugin.CryptoKey, m_DeviceManagementInfo, m_Parent, _ParameterExtract, _ParameterExtract_bCopy, m_Reload)
            _LoadController.SysOID_Collection = m_HeliosRENNEVOPh21MRPlugin.TargetDeviceKeyCollection
            _LoadController.Execute()

            m_LoadResult = _LoadController.LoadResult
            If m_LoadResult Then
                m_Device = _LoadController.Device
                m_DeviceManagementInfo = _LoadController.DeviceManagementInfo
            Else
                m_LastSdkError = _LoadController.LastSdkError
                m_LastError = _LoadController.LastError
                If Not m_Reload Then
                    Select Case m_LastError
                        Case CSdkSequence.ESDKLIBERROR.SDKLIBERROR_Success, CSdkSequence.ESDKLIBERROR.SDKLIBERROR_Cancel

                        Case Else
                            Dim _MessageBox As CMessageBox = New CMessageBox(m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)
                            If _LoadController.LastOpenApiError = "GeneralOverInspectLogLimit" Then
                                _MessageBox.ShowErrorMsg("Message_OverInspectLogLimit")
                            Else
                                _MessageBox.ShowErrorMsg("Message_LoadError")
                            End If
                    End Select
                End If
            End If

        Catch ex As Exception
            Return
        Finally
            ' Drops the controller and forces a collection whether the load succeeded, failed or
            ' threw.
            _LoadController = Nothing
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' If the file is missing or unreadable, m_Device is Nothing and neither m_LoadResult nor
    ''' m_LastError changes.
    ''' </summary>
    Private Sub loadLocalMfpInfo()
        m_Device = CLocalFileConctol.LoadLocalFile(m_DataFolderPath, m_DeviceManagementInfo, m_HeliosRENNEVOPh21MRPlugin.CryptoKey)
        If m_Device IsNot Nothing Then
            m_LoadResult = True
            m_LastError = CSdkSequence.ESDKLIBERROR.SDKLIBERROR_Success
        End If
    End Sub

    ''' <summary>
    ''' Failures other than Cancel show a message, even one carrying the Success code; this differs
    ''' from loadMfpInfo. With m_Reload set, the message is skipped and the log file name is kept
    ''' for LogFile instead. An exception sets m_LoadResult to False.
    ''' </summary>
    Private Sub loadMfpInfoV4()
        Dim _LocalLoadSequenc As CDetailInfoLoadSequence = Nothing
        Try
            ' A reload skips both extraction steps; a first load runs them.
            Dim bExtractforLoad As Boolean = (Not m_Reload)
            Dim bExtractforLoadMode As Boolean = (Not m_Reload)

            ' Reset first, so a successful run leaves Success rather than an error from an earlier
            ' load.
            m_LastError = CSdkSequence.ESDKLIBERROR.SDKLIBERROR_Success
            _LocalLoadSequenc = New CDetailInfoLoadSequence(m_LogFolderPath, m_DataFolderPath, m_HeliosRENNEVOPh21MRPlugin.CryptoKey, bExtractforLoad, bExtractforLoadMode, m_Reload)
            _LocalLoadSequenc.SysOID_Collection = m_HeliosRENNEVOPh21MRPlugin.TargetDeviceKeyCollection
            _LocalLoadSequenc.DeviceManagementInfo = m_DeviceManagementInfo
            _LocalLoadSequenc.Parent = m_Parent
            ' Forwards the sequence's progress, pause and next-device events to the parent view
            ' while Execute runs.
            AddHandler _LocalLoadSequenc.NextProgress, AddressOf m_Parent.OnNextProgress
            AddHandler _LocalLoadSequenc.PauseProgress, AddressOf m_Parent.OnPauseProgress
            AddHandler _LocalLoadSequenc.NextDevice, AddressOf m_Parent.OnNextDevice

            _LocalLoadSequenc.Execute()

            m_LoadResult = _LocalLoadSequenc.ExecuteResult
            If m_LoadResult Then
                m_Device = _LocalLoadSequenc.Device
                m_DeviceManagementInfo = _LocalLoadSequenc.DeviceManagementInfo

                'WSDL保存先を取得してデバイス情報に設定する。
                Define.Utilitys.DefineFileController.SetWSDLFile(m_DeviceManagementInfo.HostAddress)

            Else
                m_LastSdkError = _LocalLoadSequenc.LastSdkError
                m_LastError = _LocalLoadSequenc.LastError
                If Not m_Reload Then
                    Select Case m_LastError
                        Case CSdkSequence.ESDKLIBERROR.SDKLIBERROR_Cancel
                        Case Else
                            Dim _MessageBox As New CMessageBox(m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle, _LocalLoadSequenc.LogFileName)
                            If _LocalLoadSequenc.LastOpenAPIErrorDetail = "GeneralOverInspectLogLimit" Then
                                _MessageBox.ShowErrorMsg(m_Parent, "Message_OverInspectLogLimit")
                            Else
                                _MessageBox.ShowErrorMsg(m_Parent, "Message_LoadError")
                            End If
                    End Select
                Else
                    m_LogFile = _LocalLoadSequenc.LogFileName
                End If
            End If

            Return

        Catch ex As Exception
            m_LoadResult = False
            Return
        Finally
            _LocalLoadSequenc = Nothing
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' The argument is a progress value, not a sender; executeLoad raises the event with 100.
    ''' </summary>
    Public Event OnNextLocal(ByVal sender As Double)

    ''' <summary>
    ''' Returns True when every public static member of SDKWSDLFileName has a file with the same
    ''' base name in the WSDL folder, and stops at the first missing one. For example, members A and
    ''' B with only A.wsdl present give index -1 for B and return False. With no members the index
    ''' stays 0 and the result is True. m_DataFolderPath is joined without a separator, so it must
    ''' end with one.
    ''' </summary>
    Private Function chkwsdl() As Boolean
        'ローカル読込ではWSDLを変換した後Readしている処理がある為、WSDLがすべて取得できていない状態で変換処理が動くとエラーとなってしまう為、
        'WSDLが取得出来るまで待つ
        Dim member As System.Reflection.MemberInfo
        Dim members() As System.Reflection.MemberInfo = _
            GetType(Define.Schema.Constant.Parameter.SDKWSDLFileName).GetMembers(System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static)
        Dim Filelist() As String = IO.Directory.GetFiles(m_DataFolderPath & "Define\HeliosRENNEVOPh21MRPlugin\WSDL")
        Dim filelistnum As Integer = 0

        For Each member In members

            filelistnum = Array.FindIndex(Filelist, Function(f) IO.Path.GetFileNameWithoutExtension(f) = member.Name)
            If filelistnum < 0 Then
                Exit For
            End If
        Next

        If filelistnum > -1 Then
            Return True
        End If

        '全て読込 失敗の場合、リトライ
        Return False

    End Function

    ''' <summary>
    ''' Loads the settings from the local file and normalises decimal values, then runs the local
    ''' extraction and removes leftover WSDL files. Once the file has loaded, m_LoadResult is True
    ''' even if extraction or cleanup throws, because those errors are swallowed.
    ''' </summary>
    Private Sub loadLocalMfpInfoV4()
        m_Device = CLocalFileConctol.LoadLocalFile(m_DataFolderPath, m_DeviceManagementInfo, m_HeliosRENNEVOPh21MRPlugin.CryptoKey)
        If m_Device IsNot Nothing Then

            ''小数点の位置を変換する
            ChgDecimalpoint(m_Device)

            '--XSLT変換
            Try
                m_LastError = CSdkSequence.ESDKLIBERROR.SDKLIBERROR_Success
                Dim localLoadSequence As New CDetailInfoLoadSequence(m_LogFolderPath, m_DataFolderPath, m_HeliosRENNEVOPh21MRPlugin.CryptoKey, (Not m_Reload), (Not m_Reload), m_Reload)
                localLoadSequence.DeviceManagementInfo = m_DeviceManagementInfo
                localLoadSequence.Parent = m_Parent

                ' Tries ExtractforLacal at most three times. After each failure it waits 10
                ' seconds and leaves early if chkwsdl finds every WSDL file present; iCount goes
                ' 1, 2, 3 and the loop ends at 3. An exception from chkwsdl itself ends the whole
                ' block.
                Dim iCount As Integer = 0

                Do
                    Try
                        localLoadSequence.ExtractforLacal()
                        Exit Do
                    Catch ex As System.Exception
                        System.Threading.Thread.Sleep(10000)

                        Select Case chkwsdl()
                            Case True
                                Exit Do
                        End Select

                    End Try
                    iCount += 1

                Loop While (iCount <= 2)

                '-- 変換した後不要ファイルを削除
                Dim Filelist() As String = IO.Directory.GetFiles(m_DataFolderPath & "Define\HeliosRENNEVOPh21MRPlugin\WSDL")
                ' Keeps only .wsdl files whose base names start with Change, Create or Set. The
                ' extension check ignores case, the prefix check does not, and files with other
                ' extensions are left alone.
                For nCount As Integer = 0 To Filelist.Length - 1
                    If IO.Path.GetExtension(Filelist(nCount)).ToUpper.Equals(".WSDL") Then
                        If Not IO.Path.GetFileNameWithoutExtension(Filelist(nCount)).StartsWith("Change") AndAlso Not IO.Path.GetFileNameWithoutExtension(Filelist(nCount)).StartsWith("Create") AndAlso Not IO.Path.GetFileNameWithoutExtension(Filelist(nCount)).StartsWith("Set") Then
                            System.IO.File.Delete(Filelist(nCount))
                        End If
                    End If
                Next

            Catch ex As Exception

            End Try

            m_LoadResult = True
            m_LastError = CSdkSequence.ESDKLIBERROR.SDKLIBERROR_Success

        Else
            m_LoadResult = False
        End If
    End Sub

    ''' <summary>
    ''' Returns the info replaced by a successful load or by super restore, not necessarily the
    ''' object passed to the constructor.
    ''' </summary>
    Public ReadOnly Property DeviceManagementInfo As CDeviceManagementInfo
        Get
            Return m_DeviceManagementInfo
        End Get
    End Property

    ''' <summary>
    ''' Converts the program keys of DeviceData, DeviceDataB01 and DeviceDataB02; the VLAN sets are
    ''' not touched, and the result is always True.
    ''' </summary>
    Private Function ChgDecimalpoint(ByRef source As CDevice) As Boolean
        ChgDecimalpoint(source.DeviceData.Address.ProgramKeyCollection)
        ChgDecimalpoint(source.DeviceDataB01.Address.ProgramKeyCollection)
        ChgDecimalpoint(source.DeviceDataB02.Address.ProgramKeyCollection)

        Return True
    End Function

    ''' <summary>
    ''' The per-key result is ignored, so a key that fails part way does not stop the others.
    ''' </summary>
    Private Function ChgDecimalpoint(ByRef source As Device.Address.CProgramKeyCollection) As Boolean
        Dim wkVal As Device.Address.CProgramKey
        For ii As Integer = 0 To source.Count - 1 Step 1
            wkVal = source.Item(ii)
            ChgDecimalpoint(wkVal)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Reads the text as a French-format number first, falls back to US format, then writes it in
    ''' the current culture; null, empty and unparseable text come back unchanged. For example,
    ''' "12,5" parses as 12.5 and becomes "12.5" under an en-US current culture. "1,234" becomes
    ''' 1.234 because the French attempt goes first.
    ''' </summary>
    Private Function ChgDecimalpoint(ByRef source As String) As String

        Dim ret As String = source
        If String.IsNullOrEmpty(ret) Then
            Return source
        End If

        Try
            ret = Convert.ToString(Convert.ToDouble(ret, System.Globalization.CultureInfo.GetCultureInfo("fr-FR")), System.Globalization.CultureInfo.CurrentCulture)

        Catch ex As Exception
            Try
                ret = Convert.ToString(Convert.ToDouble(ret, System.Globalization.CultureInfo.GetCultureInfo("en-US")), System.Globalization.CultureInfo.CurrentCulture)
            Catch ex2 As Exception

            End Try

        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Converts the scan size, erase margins, binding width and the date, page and text stamp
    ''' position offsets in place. An exception returns False, with the fields before it already
    ''' converted.
    ''' </summary>
    Private Function ChgDecimalpoint(ByRef source As Device.Address.CProgramKey) As Boolean
        Try
            '----------------------
            '-- Scan
            '----------------------

            ''原稿サイズ(ユーザー定義 テンキー入力値)
            source.ScanConfiguration.OriginalSize.Dimension.X = ChgDecimalpoint(source.ScanConfiguration.OriginalSize.Dimension.X)
            source.ScanConfiguration.OriginalSize.Dimension.Y = ChgDecimalpoint(source.ScanConfiguration.OriginalSize.Dimension.Y)

            ''画溢れ消去
            source.ScanConfiguration.OriginalErase.Center = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Center)
            source.ScanConfiguration.OriginalErase.Top = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Top)
            source.ScanConfiguration.OriginalErase.Bottom = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Bottom)
            source.ScanConfiguration.OriginalErase.Left = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Left)
            source.ScanConfiguration.OriginalErase.Right = ChgDecimalpoint(source.ScanConfiguration.OriginalErase.Right)

            ''とじしろ（幅）
            source.ScanConfiguration.Bind.Value = ChgDecimalpoint(source.ScanConfiguration.Bind.Value)

            '----------------------
            '-- Print
            '----------------------

            ''文字印字
            source.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value)
            source.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value)
            source.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value)
            source.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value)
            source.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value)
            source.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value = ChgDecimalpoint(source.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value)

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Set only when a reload fails in loadMfpInfoV4; otherwise it reads as an empty string, never
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property LogFile As String
        Get
            If m_LogFile Is Nothing Then m_LogFile = ""
            Return m_LogFile
        End Get
    End Property
    Private m_LogFile As String

End Class
End Namespace
