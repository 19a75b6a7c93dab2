' Edits an Ifax program entry: a destination mail address and an Ifax capability switch with
' compression, original paper width and resolution choices. The device object passed to the
' constructor is kept for InitControl, which fills the three combo boxes, the paper size list
' being built from that device. ObjectToGUI turns capability flags into one selection per combo,
' and GUIToObject turns the selections back into flags. Both fall back to MH, A4 and 200_200 when
' nothing else applies. The combos are enabled only while the Ifax checkbox is checked, and the
' CheckedChanged handler applies the same rule.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
Public Class UCtlIfaxProgram

    ''' <summary>
    ''' Set once in the constructor and read only by InitControl to build the paper size list, so it
    ''' is already set whenever InitControl runs.
    ''' </summary>
    Private myDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice

    Public Sub New(ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice)

        '　この宣言はデザイナーで必要です。
        InitializeComponent()

        '　InitializeComponent() 宣言の後で初期化を追加します。
        Call Me.myInit(_DeviceInfo)
    End Sub

    ''' <summary>
    ''' デバイス2画面操作を実行する際の初期処理
    ''' </summary>
    Private Sub myInit(ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice)
        '　デバイス情報をセット
        myDeviceInfo = _DeviceInfo
    End Sub


    Public Sub ObjectToGUI(ByVal objIfaxMode As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIfaxMode, _
                           ByVal objCapability As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCapability)

        '　2012/02/24 すでに登録済みのプロゴラムでIfax機能が未サポートの場合コンボボックスをDISABLEとする
        Me.cmbComp.Enabled = True
        ' The combos are re-enabled first so that a reload with an Ifax-capable program does not
        ' keep a disabled state from an earlier load. They are disabled again at the end only when
        ' the checkbox is off.
        Me.cmbSize.Enabled = True
        Me.cmbReso.Enabled = True

        '　データ　→　画面
        Me.txtAddress.Text = objIfaxMode.ToInfo '--mail address.
        Me.chkIfaxSetting.Checked = objCapability.IsIfaxCapability

        ' Each chain tests flags from the highest value down, so the first True flag wins. For
        ' example, IsMr and IsMh both True selects MR, and 600_600 outranks 400_400. With no flag
        ' set, the chain falls back to MH, A4 or 200_200, the same values GUIToObject writes when
        ' Ifax is off.
        If objCapability.Compression.IsMmr = True Then
            Me.cmbComp.SelectedValue = "MMR"
        ElseIf objCapability.Compression.IsMr = True Then
            Me.cmbComp.SelectedValue = "MR"
        ElseIf objCapability.Compression.IsMh = True Then
            Me.cmbComp.SelectedValue = "MH"
        Else
            Me.cmbComp.SelectedValue = "MH"
        End If

        '--Paper size.
        If objCapability.PaperCapability.IsFaxOriginalWidth3 = True Then
            Me.cmbSize.SelectedValue = "A3"
        ElseIf objCapability.PaperCapability.IsFaxOriginalWidth2 = True Then
            Me.cmbSize.SelectedValue = "B4"
        ElseIf objCapability.PaperCapability.IsFaxOriginalWidth1 = True Then
            Me.cmbSize.SelectedValue = "A4"
        Else
            Me.cmbSize.SelectedValue = "A4"
        End If

        '--Resolution Ifax.
        If objCapability.ResolutionCapability.IsResol600_600 = True Then
            Me.cmbReso.SelectedValue = "600_600"
        ElseIf objCapability.ResolutionCapability.IsResol400_400 = True Then
            Me.cmbReso.SelectedValue = "400_400"
        ElseIf objCapability.ResolutionCapability.IsResol200_200 = True Then
            Me.cmbReso.SelectedValue = "200_200"
        ElseIf objCapability.ResolutionCapability.IsResol200_100 = True Then
            Me.cmbReso.SelectedValue = "200_100"
        Else
            Me.cmbReso.SelectedValue = "200_200"
        End If

        '　2012/02/24 すでに登録済みのプロゴラムでIfax機能が未サポートの場合コンボボックスをDISABLEとする
        If Me.chkIfaxSetting.Checked = False Then
            Me.cmbComp.Enabled = False
            Me.cmbSize.Enabled = False
            Me.cmbReso.Enabled = False
        End If

    End Sub

    Public Sub GUIToObject(ByRef objIfaxMode As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIfaxMode, _
                           ByRef objCapability As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCapability)

        '　画面　→　データ
        objIfaxMode.ToInfo = Me.txtAddress.Text '--mail address.
        objCapability.IsIfaxCapability = Me.chkIfaxSetting.Checked

        ' Every flag in a group is cleared before one is set, so at most one flag per group ends
        ' up True. If SelectedValue is Nothing or unrecognized, Convert.ToString gives a string
        ' that matches no Case, and all flags in that group stay False.
        objCapability.Compression.IsMmr = False
        objCapability.Compression.IsMr = False
        objCapability.Compression.IsMh = False

        Dim strIfaxComp As String
        If Me.chkIfaxSetting.Checked = True Then
            strIfaxComp = Convert.ToString(Me.cmbComp.SelectedValue)
            Select Case strIfaxComp
                Case "MMR"
                    objCapability.Compression.IsMmr = True
                Case "MR"
                    objCapability.Compression.IsMr = True
                Case "MH"
                    objCapability.Compression.IsMh = True
                Case Else

            End Select
        Else
            ' With Ifax off, the combos are ignored and fixed defaults are stored: MH here, A4 at
            ' the paper width and 200_200 at the resolution. ObjectToGUI shows the same values
            ' when no flag is set.
            objCapability.Compression.IsMh = True
        End If

        '--Paper size.
        objCapability.PaperCapability.IsFaxOriginalWidth3 = False
        objCapability.PaperCapability.IsFaxOriginalWidth2 = False
        objCapability.PaperCapability.IsFaxOriginalWidth1 = False
        Dim strFaxOriginal As String
        If Me.chkIfaxSetting.Checked = True Then
            strFaxOriginal = Convert.ToString(Me.cmbSize.SelectedValue)
            Select Case strFaxOriginal
                Case "A3"
                    objCapability.PaperCapability.IsFaxOriginalWidth3 = True
                Case "B4"
                    objCapability.PaperCapability.IsFaxOriginalWidth2 = True
                Case "A4"
                    objCapability.PaperCapability.IsFaxOriginalWidth1 = True
                Case Else

            End Select
        Else
            objCapability.PaperCapability.IsFaxOriginalWidth1 = True
        End If

        '--Resolution Ifax.
        objCapability.ResolutionCapability.IsResol600_600 = False
        objCapability.ResolutionCapability.IsResol400_400 = False
        ' IsResol300_300 is cleared on every save. No combo value sets it and ObjectToGUI does not
        ' read it, so a stored 300x300 flag does not survive a load and save.
        objCapability.ResolutionCapability.IsResol300_300 = False
        objCapability.ResolutionCapability.IsResol200_200 = False
        objCapability.ResolutionCapability.IsResol200_100 = False
        Dim strReso As String
        If Me.chkIfaxSetting.Checked = True Then
            strReso = Convert.ToString(Me.cmbReso.SelectedValue)
            Select Case strReso
                Case "600_600"
                    objCapability.ResolutionCapability.IsResol600_600 = True
                Case "400_400"
                    objCapability.ResolutionCapability.IsResol400_400 = True
                Case "200_200"
                    objCapability.ResolutionCapability.IsResol200_200 = True
                Case "200_100"
                    objCapability.ResolutionCapability.IsResol200_100 = True
                Case Else

            End Select
        Else
            objCapability.ResolutionCapability.IsResol200_200 = True
        End If
    End Sub

    ''' <summary>
    ''' The item lists loaded here are what the SelectedValue strings in ObjectToGUI and GUIToObject
    ''' must match. The paper size list depends on the device object given to the constructor.
    ''' </summary>
    Public Sub InitControl( _
        ByVal objDefine As Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CIfaxMode, _
        ByRef objLabelNecessary As System.Windows.Forms.Label, _
        ByRef objToolTip As System.Windows.Forms.ToolTip)

        '　コントロールを初期化
        With objDefine
            'MailAddress
            Me.txtAddress.InitControl( _
                               .ToInfo, _
                               PsaInputText.ControlType.AlphabetAndNumeric, _
                               Me.lblIfaxAddress_Acs, _
                               objLabelNecessary, _
                               objToolTip)

            CCheckBox.InitControl(Me.chkIfaxSetting, objToolTip)
            ' Nothing is passed as the first argument for all three combos, unlike the mail
            ' address box, which gets its definition from objDefine.
            CComboBox.InitControl(Nothing, Me.cmbComp, Me.lblComp_Acs, objToolTip)
            CComboBox.InitControl(Nothing, Me.cmbSize, Me.lblSize_Acs, objToolTip)
            CComboBox.InitControl(Nothing, Me.cmbReso, Me.lblReso_Acs, objToolTip)

            '--Compression.
            Library.CFormUtility.SetComboBoxItem(Me.cmbComp, Utility.CProgramKey.GetCompressionItemList())
            '--Original width.
            Library.CFormUtility.SetComboBoxItem(Me.cmbSize, Utility.CProgramKey.GetPaperSizeItemList(myDeviceInfo))
            '--Resolution for docucolor.
            Library.CFormUtility.SetComboBoxItem(Me.cmbReso, Utility.CProgramKey.GetResolutionItemList())
        End With
    End Sub

    '2012/02/24 すでに登録済みのプロゴラムでIfax機能が未サポートの場合コンボボックスをDISABLEとする
    Private Sub chkIfaxSetting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Mirrors the enable rule at the end of ObjectToGUI for user toggles. The combos stay
        ' editable only while Ifax is on, which is the only state in which GUIToObject reads them.
        If Me.chkIfaxSetting.Checked = True Then
            Me.cmbComp.Enabled = True
            Me.cmbSize.Enabled = True
            Me.cmbReso.Enabled = True
        Else
            Me.cmbComp.Enabled = False
            Me.cmbSize.Enabled = False
            Me.cmbReso.Enabled = False
        End If
    End Sub
End Class
End Namespace
