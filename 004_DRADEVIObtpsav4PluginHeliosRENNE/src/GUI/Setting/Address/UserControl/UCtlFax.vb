' Counterpart of plugin 001's control of the same name, on V719 data.
Imports System.Windows
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Partition
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Data.DeviceAdmin
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Edits one fax destination. InitControl must run before ObjectToGUI, because it fills cmbLine and
''' sets IsDisplay and myIsPrefixSuffix, and ObjectToGUI and SetControlEnabled both read them.
''' </summary>
Public Class UCtlFax
    Inherits System.Windows.Forms.UserControl

    '*****************************************************************************************************
    '* Description:	コンストラクタ
    '*
    '* Parameters:	
    '*				
    '*                          
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '*2008/02/13	   ---------------    create 
    '*****************************************************************************************************
    Public Sub New()
        MyBase.New()

        '(1.2)フォームデザインのコントロール初期化呼び出し
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        '(1.2)本画面コントロールの初期化処理
        'Add any initialization after the InitializeComponent() call
        myInit()

    End Sub

    '*****************************************************************************************************
    '* Description: (1.2)本画面コントロールの初期化処理
    '*
    '* Parameters:	
    '*				1．In．なし		
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '* 2008/04/11   --------------  Create 
    '*****************************************************************************************************
    Private Sub myInit()
    End Sub

    '*****************************************************************************************************
    '* Description: 処理オブジェクトを入力値としてGUI画面を初期化する処理
    '*
    '* Parameters:	
    '*				1．In		 	処理オブジェクト
    '* 
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '* 2008/02/13   ---------------    Create 
    '*****************************************************************************************************
    Public Sub ObjectToGUI(ByVal objFaxMode As CFaxMode, ByVal objFaxCommonMode As CFaxCommonMode)

        '宛先情報グループ
        txtNumber.Text = objFaxMode.PhoneNumber

        'ファクス機能を使用する
        chkG3_Acs.Checked = objFaxCommonMode.IsFaxCapability

        '海外通信機能ON
        chkComm_Acs.Checked = objFaxCommonMode.IsOverseas

        'Check beforeTX
        chkCheck_Acs.Checked = objFaxCommonMode.IsCheck

        'V34ECM
        If objFaxCommonMode.IsV34ModemOFF = True Then
            'V34：オフ
            rdoV34_Acs.Checked = True
        ElseIf objFaxCommonMode.IsEcmOFF = True Then
            'ECM ：OFF
            rdoECM_Acs.Checked = True
        Else
            '設定しない
            rdoNoSetting_Acs.Checked = True
        End If


        '回線指定
        cmbLine.SelectedValue = objFaxCommonMode.CommLine.CommLine
        ' When the stored line matches no item in cmbLine, SelectedValue reads back as Nothing, so
        ' the first line is chosen instead of leaving the list blank.
        If cmbLine.SelectedValue Is Nothing Then
            cmbLine.SelectedValue = "Line1"

        End If

        '宛先(Fax)情報グループ
        SetControlEnabled()


    End Sub

    '*****************************************************************************************************
    '* Description: GUI画面を入力値として処理オブジェクトに設定する処理
    '*
    '* Parameters:	
    '*				1．In		 	処理オブジェクト
    '* 
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '* 2008/02/13   ---------------    Create 
    '*****************************************************************************************************
    Public Sub GUIToObject(ByRef objFaxMode As CFaxMode, ByRef objFaxCommonMode As CFaxCommonMode)

        '宛先情報グループ
        objFaxMode.PhoneNumber = txtNumber.Text

        ' The remaining fields are written only while fax use is checked. When it is unchecked,
        ' the object keeps its earlier overseas, check, V34/ECM and line values. The radio buttons
        ' are exclusive, so at most one of IsV34ModemOFF and IsEcmOFF is written as True.
        objFaxCommonMode.IsFaxCapability = chkG3_Acs.Checked
        If objFaxCommonMode.IsFaxCapability Then
            '海外通信機能ON
            objFaxCommonMode.IsOverseas = chkComm_Acs.Checked

            'IsV34ModemOFF
            objFaxCommonMode.IsV34ModemOFF = rdoV34_Acs.Checked

            'ECM ：OFF
            objFaxCommonMode.IsEcmOFF = rdoECM_Acs.Checked

            'Check beforeTX
            objFaxCommonMode.IsCheck = chkCheck_Acs.Checked

            '回線指定
            objFaxCommonMode.CommLine.CommLine = Convert.ToString(cmbLine.SelectedValue)

        End If


    End Sub

    '*****************************************************************************************************
    '*Description 起動時にコントロールの初期処理を行います。
    '*            サポートする機能によってコントロールの表示、非表示を設定します。
    '*
    '* Parameters:	
    '*				 0 blnSupportFax2nd   CStartupInfo プロパティ
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '*2008/01/04	   ---------------    create 
    '*****************************************************************************************************
    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.Abbr.CFaxMode, _
                            ByRef objLabelNecessary As Label, _
                            ByRef objToolTip As ToolTip, _
                            ByVal blnSupportFax2nd As Boolean, _
                            ByVal blnSupportPrefixSuffix As Boolean, _
                            ByVal objDevice As CDevice)
        ' objDevice must not be Nothing. IsDisplay comes from whether the device has an HDD, and
        ' it decides whether the overseas, check and V34/ECM controls are shown at all.
        Dim objDeviceAdmin As CDeviceAdmin = objDevice.DeviceData.DeviceAdminSetting
        IsDisplay = objDevice.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist

        '(3.2)全てのコントロールに対してContainerクラス.InitControlの呼び出し      
        '宛先情報グループ            
        Me.txtNumber.InitControl(objDefine.PhoneNumber, _
                                  PsaInputText.ControlType.FaxNumber, _
                                  Me.lblNumber_Acs, _
                                  objLabelNecessary, objToolTip)

        CCheckBox.InitControl(Me.chkG3_Acs, objToolTip)

        ' These controls are set up only when they will be shown. Without an HDD,
        ' SetControlEnabled keeps them hidden.
        If IsDisplay = True Then
            CCheckBox.InitControl(Me.chkComm_Acs, objToolTip)
            CCheckBox.InitControl(Me.chkCheck_Acs, objToolTip)
            CRadioButton.InitControl(Me.rdoNoSetting_Acs, objToolTip)
            CRadioButton.InitControl(Me.rdoV34_Acs, objToolTip)
            CRadioButton.InitControl(Me.rdoECM_Acs, objToolTip)
        End If


        '回線指定
        CComboBox.InitControl(Nothing, _
                              cmbLine, _
                              lblLine_Acs, _
                              objToolTip)
        ' The line items must be loaded before ObjectToGUI, which selects one of them by CommLine
        ' value.
        CFormUtility.SetComboBoxItem(Me.cmbLine, CAbbr.GetComLineItemList(objDevice))

        ' The line choice is shown only when the device supports a second fax line. Prefix-suffix
        ' mode below hides it in every case.
        Me.lblLine_Acs.Visible = blnSupportFax2nd
        Me.cmbLine.Visible = blnSupportFax2nd


        ' In prefix-suffix mode the whole panel is locked. With an HDD the option controls are
        ' disabled but stay visible; without one they are hidden.
        If blnSupportPrefixSuffix Then
            chkG3_Acs.Enabled = False
            'Prefix-Suffix中、
            If IsDisplay = True Then
                chkComm_Acs.Enabled = False
                chkCheck_Acs.Enabled = False
                grpV34ECM.Enabled = False
            Else
                chkComm_Acs.Visible = False
                chkCheck_Acs.Visible = False
                grpV34ECM.Visible = False
            End If

            Me.lblLine_Acs.Visible = False
            Me.cmbLine.Visible = False

            ' This makes SetControlEnabled return at once, so a later change of fax use cannot
            ' re-enable what was locked here.
            myIsPrefixSuffix = True
        End If

    End Sub


    Private myIsPrefixSuffix As Boolean

    '*****************************************************************************************************
    '*Description 「ファクス機能使用する」変更身の処理
    '*            
    '*
    '* Parameters:	
    '*				
    '*				
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '*2008/02/18	   ---------------    create 
    '*****************************************************************************************************
    Private Sub chkG3_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkG3_Acs.CheckedChanged

        ' This also fires from ObjectToGUI whenever loading changes the Checked value.
        SetControlEnabled()


    End Sub

    '*****************************************************************************************************
    '*Description コントロール画面の表示処理
    '*            
    '*
    '* Parameters:	
    '*				
    '*				
    '*				
    '* Return:		
    '*				
    '************************CHANGE HISTORY***************************************************************
    '* Date         |Person in Charge	|Change flag		|Remark
    '*2008/02/18	   ---------------    create 
    '*****************************************************************************************************
    Private IsDisplay As Boolean

    ''' <summary>
    ''' Enables the option and line controls only while fax use is checked.
    ''' </summary>
    Private Sub SetControlEnabled()
        Dim booFlg As Boolean

        booFlg = chkG3_Acs.Checked()

        ' Leaves the state set by InitControl in prefix-suffix mode untouched.
        If myIsPrefixSuffix = True Then
            'Prefix-Suffix中
            Return
        End If

        'Prefix-Suffix以外の場合
        If IsDisplay = True Then
            chkComm_Acs.Enabled = booFlg
            chkCheck_Acs.Enabled = booFlg
            grpV34ECM.Enabled = booFlg
        Else
            ' Without an HDD the option controls stay hidden whatever fax use is.
            chkComm_Acs.Visible = False
            chkCheck_Acs.Visible = False
            grpV34ECM.Visible = False
        End If
        ' The line controls follow fax use whether or not an HDD exists. They can still be
        ' invisible from InitControl.
        lblLine_Acs.Enabled = booFlg
        cmbLine.Enabled = booFlg

    End Sub

End Class
End Namespace
