' Shows and edits a device's S/MIME administrator settings as a list of items, where each item has
' its own panel. The constructor builds the shared CControl helper and docks every panel. On Load,
' ObjectToGUI copies the device's Smime values into the panels. It then builds the list rows,
' applies the enable rules and only then attaches the DataChanged handlers. Picking a row hides
' all panels and shows the matching one. GUIToObject writes the panel values back into an
' admin-setting object that the caller supplies.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl

Namespace GUI.MdiChild.AdminSetting.Network
    Public Class MfpSmimeSetting
#Region "変数定義"
        ''' <summary>
        ''' Message box helper, created with the title from the parameter info.
        ''' </summary>
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Shared helper that owns the list view rows, panel visibility and change tracking for
        ''' this form; every row and change handler goes through it.
        ''' </summary>
        Private myControl As CControl
        ''' <summary>
        ''' Maps list row indices to setting types; lstSetting_SelectedIndexChanged indexes it with
        ''' the selected row, so its order must match the row order built in InitForm.
        ''' </summary>
        Private myTypeList() As CConst.TypeAdminSetting
        ''' <summary>
        ''' Copy of the device's Smime IsCondition taken when the form loads; SetControlEnable uses
        ''' it as a master gate, so a False value keeps every panel except the condition panel
        ''' disabled.
        ''' </summary>
        Private myCondition As Boolean
#End Region
#Region "New"

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="_DeviceManagementInfo"></param>
        ''' <param name="_DeviceInfo"></param>
        ''' <param name="_ParameterInfo"></param>
        ''' <remarks></remarks>
        Public Sub New(ByVal _DeviceManagementInfo As psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, _
                     ByVal _ParameterInfo As GUI.CParameterInfo)

            ' The base class receives the device and parameter info, and the later calls read them
            ' back through m_DeviceInfo and m_ParameterInfo.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()
        End Sub
#End Region

#Region "Function/Sub"

        ''' <summary>
        ''' 初期処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub myInit()

            ' Needs m_ParameterInfo, so it can only run after the base constructor has stored it.
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' The helper is bound to the B02 admin-setting data and to lstSetting, while
            ' ObjectToGUI reads the values it displays from DeviceData.
            myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

            '***** Formの共通部品生成 *****
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            '***** Formの初期化処理 *****
            GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

            'コントロールの初期化処理を行う。
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmimeSettingType, m_ParameterInfo, m_DeviceInfo)
            '共通初期化処理
            AllInitialize()

            ' Sets up the list view after the panels are docked; the row contents are added later
            ' by InitForm.
            myControl.InitListView(22, False)
        End Sub

        ''' <summary>
        ''' 子画面の初期設定
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitForm()

            ' The nine rows are added inside a Begin/EndUpdate pair, so the list redraws once
            ' instead of once per row.
            myControl.BeginUpdateListView()

            ' Each call ties a caption key to a setting type and passes myTypeList; rows are added
            ' in this order, so the condition row is index 0 and the certificate check row is
            ' index 8.
            myControl.CreateViewSubItem("ColumnName_SmimeCondition", CConst.TypeAdminSetting.ctlSmimeCondition, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SmimeEnable", CConst.TypeAdminSetting.ctlSmimeEnable, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SmimeSignature", CConst.TypeAdminSetting.ctlSmimeSignature, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SignatureMethod", CConst.TypeAdminSetting.ctlSmimeSignatureMethod, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SmimeEncryption", CConst.TypeAdminSetting.ctlSmimeEncryption, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SmimeUntrustedMail", CConst.TypeAdminSetting.ctlSmimeUntrustedMail, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SmimeAutomaticObtain", CConst.TypeAdminSetting.ctlSmimeAutomaticObtain, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SmimePrintInfomation", CConst.TypeAdminSetting.ctlSmimePrintInfomation, myTypeList)
            myControl.CreateViewSubItem("ColumnName_CheckCertificate", CConst.TypeAdminSetting.ctlSmimeCheckCertificate, myTypeList)

            ' Must pair with BeginUpdateListView above; if a step is added between them, keep this
            ' call after it.
            myControl.EndUpdateListView()

        End Sub

        ''' <summary>
        ''' S/MIME設定の表示
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()

            ' Captured before SetControlEnable runs further down, because that method reads
            ' myCondition rather than the device data.
            myCondition = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.IsCondition

            'S/MIME設定
            ctlSmimeCondition.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.IsCondition)
            'S/MIME設定を有効にする
            ctlSmimeEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.IsEnable)
            'デジタル署名
            ctlSmimeSignature.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.Signature)
            'デジタル署名方法
            ctlSmimeSignatureMethod.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.SignatureMethod)
            'メール本文の暗号化種類
            ctlSmimeEncryption.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.Encryption)
            '信頼できないメールを受信する
            ctlSmimeUntrustedMail.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.IsUntrustedMail)
            '証明書を自動取得する
            ctlSmimeAutomaticObtain.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.IsAutomaticObtain)
            'S/MIME情報をプリントする
            ctlSmimePrintInfomation.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.IsPrintInfomation)
            '証明書の検証強度
            ctlSmimeCheckCertificate.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsExpirationDate, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsKeyDirections, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsChain, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsLapseConfirmation)

            ' Builds the rows after every panel has its value, so the rows can reflect the loaded
            ' data.
            InitForm()

            ' Uses the checkbox state just loaded by SetData, so the first enable state matches
            ' the device's IsEnable value.
            SetControlEnable(ctlSmimeEnable.chkData_Acs.Checked)

            ' Passing -1 has the helper review its rows; the public ReviewSubItem makes the same
            ' call.
            myControl.ReviewSubItem(-1)

            ' GUI⇒Objectの紐付
            AddHandlerProcess()

        End Sub

        ''' <summary>
        ''' S/MIME設定の反映
        ''' </summary>
        ''' <param name="objDeviceAdminSetting">管理者設定</param>
        ''' <remarks></remarks>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

            ' The four locals start with the target object's current values and are handed to
            ' ctlSmimeCheckCertificate.GetData below; whatever they hold afterward is written back
            ' in the With block.
            Dim blnDateCheck As Boolean = objDeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsExpirationDate '有効期限のチェック
            Dim blnKeyUseCheck As Boolean = objDeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsKeyDirections '鍵用途のチェック
            Dim blnchainDocumentsCheck As Boolean = objDeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsChain 'チェーンの検証
            Dim blnValidationCheck As Boolean = objDeviceAdminSetting.NetworkSetting.Smime.VerificationStrength.IsLapseConfirmation '失効情報の確認

            'S/MIME設定
            objDeviceAdminSetting.NetworkSetting.Smime.IsCondition = ctlSmimeCondition.GetData
            'S/MIME設定を有効にする
            objDeviceAdminSetting.NetworkSetting.Smime.IsEnable = ctlSmimeEnable.GetData
            'デジタル署名
            ctlSmimeSignature.GetData(objDeviceAdminSetting.NetworkSetting.Smime.Signature)
            'デジタル署名方法
            ctlSmimeSignatureMethod.GetData(objDeviceAdminSetting.NetworkSetting.Smime.SignatureMethod)
            'メール本文の暗号化種類
            ctlSmimeEncryption.GetData(objDeviceAdminSetting.NetworkSetting.Smime.Encryption)
            '信頼できないメールを受信する
            objDeviceAdminSetting.NetworkSetting.Smime.IsUntrustedMail = ctlSmimeUntrustedMail.GetData
            '証明書を自動取得する
            objDeviceAdminSetting.NetworkSetting.Smime.IsAutomaticObtain = ctlSmimeAutomaticObtain.GetData
            'S/MIME情報をプリントする
            objDeviceAdminSetting.NetworkSetting.Smime.IsPrintInfomation = ctlSmimePrintInfomation.GetData
            'チェックボックスの値を更新
            ctlSmimeCheckCertificate.GetData(blnDateCheck, blnKeyUseCheck, blnchainDocumentsCheck, blnValidationCheck)
            '証明書の検証強度
            With objDeviceAdminSetting.NetworkSetting.Smime.VerificationStrength
                ' Written only after GetData has run, so a flag that GetData leaves alone keeps
                ' its previous value.
                .IsExpirationDate = blnDateCheck '有効期限のチェック
                .IsKeyDirections = blnKeyUseCheck '鍵用途のチェック
                .IsChain = blnchainDocumentsCheck 'チェーンの検証
                .IsLapseConfirmation = blnValidationCheck '失効情報の確認

            End With
        End Sub

        ''' <summary>
        ''' リストの選択による、表示処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged

            ' The event also fires when the selection is cleared, and then SelectedIndices is
            ' empty; the guard skips that case so index 0 is never read from an empty collection.
            If lstSetting.SelectedIndices.Count > 0 Then
                ' All panels are docked to fill the same area, so every one is hidden before the
                ' selected one is shown.
                AllOff()
                ' Example: selecting the fourth row (index 3) passes myTypeList(3), which
                ' InitForm's order sets to the signature method type.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If

        End Sub

        ''' <summary>
        ''' 利用可否の切り替え
        ''' </summary>
        ''' <param name="blnEnable">利用可否</param>
        ''' <remarks></remarks>
        Private Sub SetControlEnable(ByVal blnEnable As Boolean)
            ' Only myCondition gates the enable panel itself; the condition panel is never enabled
            ' or disabled here.
            ctlSmimeEnable.Enabled = myCondition
            ' Example: with myCondition True and blnEnable False, only ctlSmimeEnable stays
            ' enabled and every panel from here down is disabled.
            ctlSmimeSignature.Enabled = myCondition And blnEnable
            ctlSmimeSignatureMethod.Enabled = myCondition And blnEnable
            ctlSmimeEncryption.Enabled = myCondition And blnEnable
            ctlSmimeUntrustedMail.Enabled = myCondition And blnEnable
            ' The check compares against the exact text "High"; any other value, including an
            ' empty one, takes the Else branch.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel = "High" Then
                ' At the High level the automatic-obtain panel is disabled whatever the other
                ' flags are.
                ctlSmimeAutomaticObtain.Enabled = False
                ' Also forces the displayed value to False, so a later GUIToObject saves
                ' IsAutomaticObtain as False.
                ctlSmimeAutomaticObtain.SetData(False)
            Else
                ' Outside the High level, this panel follows the same condition-and-enable rule as
                ' the other panels.
                ctlSmimeAutomaticObtain.Enabled = myCondition And blnEnable
            End If
            ctlSmimePrintInfomation.Enabled = myCondition And blnEnable
            ctlSmimeCheckCertificate.Enabled = myCondition And blnEnable
        End Sub

        ''' <summary>
        ''' すべて閉じる
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllOff()

            ' Every panel is hidden, so a new panel type added to the form must also be added here
            ' or it will stay visible behind the selected one.
            ctlSmimeCondition.Visible = False
            ctlSmimeEnable.Visible = False
            ctlSmimeSignature.Visible = False
            ctlSmimeSignatureMethod.Visible = False
            ctlSmimeEncryption.Visible = False
            ctlSmimeUntrustedMail.Visible = False
            ctlSmimeAutomaticObtain.Visible = False
            ctlSmimePrintInfomation.Visible = False
            ctlSmimeCheckCertificate.Visible = False

        End Sub

        ''' <summary>
        ''' 共通初期化処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllInitialize()

            ' Filling the whole container makes all nine panels overlap in one place; AllOff and
            ' VisibleTargetPanel decide which one is seen.
            Me.ctlSmimeCondition.Dock = DockStyle.Fill
            Me.ctlSmimeEnable.Dock = DockStyle.Fill
            Me.ctlSmimeSignature.Dock = DockStyle.Fill
            Me.ctlSmimeSignatureMethod.Dock = DockStyle.Fill
            Me.ctlSmimeEncryption.Dock = DockStyle.Fill
            Me.ctlSmimeUntrustedMail.Dock = DockStyle.Fill
            Me.ctlSmimeAutomaticObtain.Dock = DockStyle.Fill
            Me.ctlSmimePrintInfomation.Dock = DockStyle.Fill
            Me.ctlSmimeCheckCertificate.Dock = DockStyle.Fill

        End Sub

        ''' <summary>
        ''' 表示内容変更処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddHandlerProcess()

            ' The handlers are attached only after ObjectToGUI has loaded every value, so the
            ' initial SetData calls do not reach DataChengedProcess. The condition panel gets no
            ' handler, so a change to it is not reported.
            AddHandler ctlSmimeEnable.DataChanged, AddressOf ctlSmimeEnable_DataChanged
            AddHandler ctlSmimeSignature.DataChanged, AddressOf ctlSmimeSignature_DataChanged
            AddHandler ctlSmimeSignatureMethod.DataChanged, AddressOf ctlSmimeSignatureMethod_DataChanged
            AddHandler ctlSmimeEncryption.DataChanged, AddressOf ctlSmimeEncryption_DataChanged
            AddHandler ctlSmimeUntrustedMail.DataChanged, AddressOf ctlSmimeUntrustedMail_DataChanged
            AddHandler ctlSmimeAutomaticObtain.DataChanged, AddressOf ctlSmimeAutomaticObtain_DataChanged
            AddHandler ctlSmimePrintInfomation.DataChanged, AddressOf ctlSmimePrintInfomation_DataChanged
            AddHandler ctlSmimeCheckCertificate.DataChanged, AddressOf ctlSmimeCheckCertificate_DataChanged

        End Sub
        ''' <summary>
        ''' Toggling S/MIME on or off re-runs the enable rules before the change is reported, so
        ''' dependent panels lock or unlock at once.
        ''' </summary>
        Private Sub ctlSmimeEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            ' Reads the checkbox directly instead of the event arguments, so the enable state
            ' follows whatever the checkbox shows now.
            SetControlEnable(ctlSmimeEnable.chkData_Acs.Checked)

            ' Each handler below reports its own setting type to the helper, which handles change
            ' tracking for that row.
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeEnable, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' Only reports the change; this panel's value does not affect the enable state of other
        ''' panels.
        ''' </summary>
        Private Sub ctlSmimeSignature_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeSignature, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlSmimeSignatureMethod_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeSignatureMethod, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlSmimeEncryption_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeEncryption, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlSmimeUntrustedMail_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeUntrustedMail, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlSmimeAutomaticObtain_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeAutomaticObtain, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlSmimePrintInfomation_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimePrintInfomation, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' The four certificate check flags share one panel, so a change to any of them is reported
        ''' under the single certificate check type.
        ''' </summary>
        Private Sub ctlSmimeCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeCheckCertificate, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Loading the form is the one place that fills the panels and attaches the change
        ''' handlers.
        ''' </summary>
        Private Sub MfpBonjourSetting_Load(sender As Object, e As EventArgs) Handles Me.Load
            ObjectToGUI()
        End Sub

        ''' <summary>
        ''' Lets the owner get the edit flag for this form; it makes the same helper call that ends
        ''' ObjectToGUI.
        ''' </summary>
        Public Function ReviewSubItem() As Device.Common.CEnumDefine.EEditFlag
            Return myControl.ReviewSubItem(-1)
        End Function
#End Region

    End Class
End Namespace
