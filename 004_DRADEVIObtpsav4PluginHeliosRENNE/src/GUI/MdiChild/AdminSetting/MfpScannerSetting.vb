' Provides the scanner page of a device's administrator settings: a list of setting rows on one
' side and one editing panel per setting, showing one panel at a time. The constructor builds the
' shared CControl helper, docks every panel and prepares the list. Device values are pushed into
' the panels only when the form loads. After that, the visible rows are built and the change
' handlers are attached. Picking a row hides all panels and shows the one mapped through
' myTypeList. GUIToObject later copies the panel values back into an admin setting object that the
' caller supplies.
Imports System.Drawing
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v2.Plugin.Common

Namespace GUI.MdiChild.AdminSetting
Public Class MfpScannerSetting
    Inherits AbstractMfpView

#Region "変数・定数"
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' This helper drives the list view, the choice of which panel is visible and the handling of
    ''' every value change, so nearly every method here goes through it.
    ''' </summary>
    Private myControl As Common.CControl
    ''' <summary>
    ''' Holds the setting type for each list row, so a row index can be turned into a panel. The
    ''' array is passed to every CreateViewSubItem call and read only in
    ''' lstSetting_SelectedIndexChanged.
    ''' </summary>
    Private myTypeList() As Common.CConst.TypeAdminSetting
    ''' <summary>
    ''' Holds the device passed to the constructor. myInit hands it to InitControl.
    ''' </summary>
    Private objDevice As DataObjectV719.CDevice

#End Region '変数・定数

#Region "New(コンストクラタ)"
    ''' <summary>
    ''' 論理フォルダコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
                    ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor receives all three arguments. m_DeviceInfo and m_ParameterInfo,
        ' used throughout, are not declared in this class, so they are inherited.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' This is set before myInit runs, because myInit passes objDevice to InitControl.
        objDevice = _DeviceInfo
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub
#End Region

#Region "初期処理"
    Private Sub myInit()

        ' The caption comes from the parameter info the base class holds.
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        'このプロパティにSCANの個別設定パスを渡す
        myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        'ToolTip設定
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)

        'タイトルの初期表示の設定(表示モード、選択ボタン)
        UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        'コントロールのコード用の初期化
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanType, m_ParameterInfo, objDevice)

        'コントロール初期化
        AllInitialize()

        'リスト初期化
        myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' フォームの初期化（リストの内容をサブビューに作成）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        '再描画を止める
        myControl.BeginUpdateListView()

        'サブビュー作成
        myControl.CreateViewSubItem("ColumnName_TwainLockTime", Common.CConst.TypeAdminSetting.ctlTwainLockTime, myTypeList)
        ' Rows are added in a fixed order, and each call also feeds myTypeList. For example, with
        ' all rows present, index 0 is the TWAIN lock time, 2 is JPEG compression and 10 is
        ' linearized PDF.
        myControl.CreateViewSubItem("ColumnName_CompressMono", Common.CConst.TypeAdminSetting.ctlCompressMono, myTypeList)
        myControl.CreateViewSubItem("ColumnName_CompressJPEG", Common.CConst.TypeAdminSetting.ctlCompressJPEG, myTypeList)
        myControl.CreateViewSubItem("ColumnName_CompressCompactPDF", Common.CConst.TypeAdminSetting.ctlCompressCompactPDF, myTypeList)
        myControl.CreateViewSubItem("ColumnName_CompactPDFOperationSetting", Common.CConst.TypeAdminSetting.ctlCompactPDFOperationSetting, myTypeList)
        myControl.CreateViewSubItem("ColumnName_OcrSetting", Common.CConst.TypeAdminSetting.ctlOcrSetting, myTypeList)
        myControl.CreateViewSubItem("ColumnName_GraphicOutline", Common.CConst.TypeAdminSetting.ctlGraphicOutline, myTypeList)
        myControl.CreateViewSubItem("ColumnName_ScanFileNameSetting", Common.CConst.TypeAdminSetting.ctlScanFileNameSetting, myTypeList)
        ' The searchable-PDF row is added only when isEnableSearchablePdfFileNameCreate allows it.
        ' When it is skipped, every later row moves up one index.
        If isEnableSearchablePdfFileNameCreate() Then
            myControl.CreateViewSubItem("ColumnName_SearchablePdfFileNameCreate", Common.CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate, myTypeList)
        End If
        ' The PDF/A and linearized-PDF rows depend on the device's function bits. For example, if
        ' neither the searchable-PDF row nor the PDF/A row is added, the linearized-PDF row takes
        ' index 8 instead of 10.
        If m_DeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsPdf_A Then
            myControl.CreateViewSubItem("ColumnName_Pdf_A", Common.CConst.TypeAdminSetting.ctlPdf_A, myTypeList)
        End If
        If m_DeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsLinearized_Pdf Then
            myControl.CreateViewSubItem("ColumnName_LinearizedPdf", Common.CConst.TypeAdminSetting.ctlLinearizedPdf, myTypeList)
        End If
        '再描画を許可
        myControl.EndUpdateListView()

    End Sub
    ''' <summary>
    ''' サーチャブルPDFのファイル名生成方法の制御
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function isEnableSearchablePdfFileNameCreate() As Boolean
        ' Both conditions must hold for the row to appear. The device must report searchable PDF
        ' support, and the image-log send mode type 2 flag must be off.
        If m_DeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsSEARCHABLE_PDF = False Then
            Return False
        End If
        ' Even on a device that supports searchable PDF, this flag being on makes the method
        ' return False, and the row is left out.
        If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsImageLogSendModeType2 Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' デバイスオブジェクトをGUIに反映する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        ' Values are read from m_DeviceInfo.DeviceData, while the list helper and the
        ' searchable-PDF check read DeviceDataB02. Every panel is filled, including those whose
        ' rows InitForm may leave out.
        Me.ctlTwainLockTime.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanFunction.RealTwainDefault.PanelLockTimeOut)
        Me.ctlCompressMono.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompressMono)
        Me.ctlCompressJPEG.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompressJpeg)
        Me.ctlCompressCompactPDF.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompactPdfQuality)
        Me.ctlCompactPDFOperationSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.CompactPDFOperationSetting)
        Me.ctlOcrSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.OcrSetting)
        Me.ctlGraphicOutline.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.GraphicOutline)
        ' The file-name panel takes the initial-function flag and two stored strings, followed by
        ' a fixed string argument.
        Me.ctlScanFileNameSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.IsFunctionInitial,
                                          m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.AddString,
                                          m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.AnyString,
                                          "AnyString")

        Me.ctlSearchablePdfFileNameCreate.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.IsEnable,
                                                  m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.MaxLength,
                                                  m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.IsFileNameConfirm)

        Me.ctlPdf_A.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.Pdf_A)
        Me.ctlLinearizedPdf.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.IsLinearizedPdf)
        ' Rows are built only after all panels hold their values. Each call adds rows and attaches
        ' handlers again, so this method is meant to run once; Load is its only caller here.
        InitForm()
        ' Attaching handlers after the SetData calls keeps any DataChanged raised while loading
        ' from reaching DataChengedProcess.
        AddHandlerProcess()
    End Sub

#End Region '初期処理


    ''' <summary>
    ''' 更新や追加時に、GUIの設定内容をDeviceInfoに反映する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

        ' Three flags are copied into locals before the panels run. They are handed to GetData and
        ' then written back at the end, so whatever GetData leaves in them becomes the stored
        ' value; if GetData leaves them alone, the original flag is kept.
        Dim IsScanFileNameInit As Boolean = objDeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.IsFunctionInitial
        Dim IsSearchablePdfCreateEnable As Boolean = objDeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.IsEnable
        Dim IsFileNameConfirm As Boolean = objDeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.IsFileNameConfirm
        ' Each GetData writes into the object the caller passed, and every setting is written
        ' whether or not its row is shown in the list.
        Me.ctlTwainLockTime.GetData(objDeviceAdminSetting.PermanentSetting.Scan.ScanFunction.RealTwainDefault.PanelLockTimeOut)
        Me.ctlCompressMono.GetData(objDeviceAdminSetting.PermanentSetting.Scan.CompressMono)
        Me.ctlCompressJPEG.GetData(objDeviceAdminSetting.PermanentSetting.Scan.CompressJpeg)
        Me.ctlCompressCompactPDF.GetData(objDeviceAdminSetting.PermanentSetting.Scan.CompactPdfQuality)
        Me.ctlCompactPDFOperationSetting.GetData(objDeviceAdminSetting.PermanentSetting.Scan.CompactPDFOperationSetting)
        Me.ctlOcrSetting.GetData(objDeviceAdminSetting.PermanentSetting.Scan.OcrSetting)
        Me.ctlGraphicOutline.GetData(objDeviceAdminSetting.PermanentSetting.Scan.GraphicOutline)
        Me.ctlScanFileNameSetting.GetData(IsScanFileNameInit,
                                          objDeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.AddString,
                                          objDeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.AnyString)
        Me.ctlSearchablePdfFileNameCreate.GetData(IsSearchablePdfCreateEnable,
                                                  objDeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.MaxLength,
                                                  IsFileNameConfirm)
        Me.ctlPdf_A.GetData(objDeviceAdminSetting.PermanentSetting.Scan.Pdf_A)
        ' Linearized PDF is the only setting taken from a return value rather than passed into
        ' GetData.
        objDeviceAdminSetting.PermanentSetting.Scan.IsLinearizedPdf = ctlLinearizedPdf.GetData()
        ' These write-backs must follow the GetData calls that take the locals; otherwise the
        ' object would keep its pre-edit flags.
        objDeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.IsFunctionInitial = IsScanFileNameInit
        objDeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.IsEnable = IsSearchablePdfCreateEnable
        objDeviceAdminSetting.PermanentSetting.Scan.SearchablePdfFileNameCreate.IsFileNameConfirm = IsFileNameConfirm
    End Sub


#Region "リストの選択・解除イベント"
    ''' <summary>
    ''' リストの選択
    ''' 選択されている場合、対象となるパネルを表示する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, with a count of 0. In
        ' that case nothing is hidden, and the last panel stays on screen.
        If Me.lstSetting.SelectedIndices.Count > 0 Then
            AllOff()
            ' Only the first selected index is used. It is looked up in myTypeList, so the list
            ' order must match the row order from InitForm.
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices.Item(0))) 'コントロール表示
        End If
    End Sub

    ''' <summary>
    ''' Hides all eleven panels, so the one shown next is the only one visible.
    ''' </summary>
    Private Sub AllOff()
        ctlTwainLockTime.Visible = False
        ctlCompressMono.Visible = False
        ctlCompressJPEG.Visible = False
        ctlCompressCompactPDF.Visible = False
        ctlCompactPDFOperationSetting.Visible = False
        ctlOcrSetting.Visible = False
        ctlGraphicOutline.Visible = False
        ctlScanFileNameSetting.Visible = False
        ctlSearchablePdfFileNameCreate.Visible = False
        ctlPdf_A.Visible = False
        ctlLinearizedPdf.Visible = False
    End Sub

#End Region 'リストの選択・解除イベント

#Region "コントロール初期設定"
    ''' <summary>
    ''' 全てのコントロールを初期化して不許可にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()

        ' Every panel fills its parent. This is why showing one at a time depends on AllOff hiding
        ' the rest first.
        ctlTwainLockTime.Dock = DockStyle.Fill
        ctlCompressMono.Dock = DockStyle.Fill
        ctlCompressJPEG.Dock = DockStyle.Fill
        ctlCompressCompactPDF.Dock = DockStyle.Fill
        ctlCompactPDFOperationSetting.Dock = DockStyle.Fill
        ctlOcrSetting.Dock = DockStyle.Fill
        ctlGraphicOutline.Dock = DockStyle.Fill
        ctlScanFileNameSetting.Dock = DockStyle.Fill
        ctlSearchablePdfFileNameCreate.Dock = DockStyle.Fill
        ctlPdf_A.Dock = DockStyle.Fill
        ctlLinearizedPdf.Dock = DockStyle.Fill

    End Sub

#End Region 'コントロール初期設定

#Region "コントロールイベント処理"
    ''' <summary>
    ''' コントロールのハンドラ追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()
        ' One handler is attached per panel, eleven in all, matching the panels that AllOff hides
        ' and AllInitialize docks.
        AddHandler ctlTwainLockTime.DataChanged, AddressOf Me.ctlTwainLockTime_DataChanged
        AddHandler ctlCompressMono.DataChanged, AddressOf Me.ctlCompressMono_DataChanged
        AddHandler ctlCompressJPEG.DataChanged, AddressOf Me.ctlCompressJPEG_DataChanged
        AddHandler ctlCompressCompactPDF.DataChanged, AddressOf Me.ctlCompressCompactPDF_DataChanged
        AddHandler ctlCompactPDFOperationSetting.DataChanged, AddressOf Me.ctlCompactPDFOperationSetting_DataChanged
        AddHandler ctlOcrSetting.DataChanged, AddressOf Me.ctlOcrSetting_DataChanged
        AddHandler ctlGraphicOutline.DataChanged, AddressOf Me.ctlGraphicOutline_DataChanged
        AddHandler ctlScanFileNameSetting.DataChanged, AddressOf Me.ctlScanFileNameSetting_DataChanged
        AddHandler ctlSearchablePdfFileNameCreate.DataChanged, AddressOf Me.ctlSearchablePdfFileNameCreate_DataChanged
        AddHandler ctlPdf_A.DataChanged, AddressOf Me.ctlPdf_A_DataChanged
        AddHandler ctlLinearizedPdf.DataChanged, AddressOf Me.ctlLinearizedPdf_DataChanged
    End Sub

    ''' <summary>
    ''' Twainパネルロック時間変更時のイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlTwainLockTime_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each handler follows the same pattern: it passes its own setting type with the parameter
        ' and device info to DataChengedProcess, which does the actual change handling.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlTwainLockTime, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' 白黒2値圧縮方法
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlCompressMono_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlCompressMono, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' JPEG圧縮方法
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlCompressJPEG_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlCompressJPEG, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' コンパクトPDF圧縮方法
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlCompressCompactPDF_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlCompressCompactPDF, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' コンパクトPDF設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlCompactPDFOperationSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlCompactPDFOperationSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' ADF傾き補正の設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlADFSkewSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlADFSkewSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' OCR動作時の設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlOcrSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlOcrSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' 図形のアウトライン化の読取レベル設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlGraphicOutline_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlGraphicOutline, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' USB保存設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlScanToUSB_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlScanToUSB, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' スキャンファイル名設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlScanFileNameSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlScanFileNameSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' スキャナブルＰＤＦファイル名設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlSearchablePdfFileNameCreate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSearchablePdfFileNameCreate, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' PDF/Aデフォルト設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlPdf_A_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPdf_A, m_ParameterInfo, m_DeviceInfo)
    End Sub


    ''' <summary>
    ''' PDFのWeb表示最適化デフォルトキー設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlLinearizedPdf_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The linearized-PDF change is forwarded the same way as the others, using its own type
        ' constant.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlLinearizedPdf, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' Device values reach the panels at Load time rather than in the constructor, after myInit has
    ''' docked the panels and prepared the list.
    ''' </summary>
    Private Sub MfpScannerSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ObjectToGUI()
    End Sub

#End Region 'コントロールイベント処理

#Region "個別設定の未設定確認"
    ''' <summary>
    ''' Returns the helper's edit flag for the individual settings, using the same -1 that the
    ''' constructor gave the helper.
    ''' </summary>
    Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Return myControl.ReviewSubItem(-1)
    End Function
#End Region '個別設定の未設定確認

End Class
End Namespace
