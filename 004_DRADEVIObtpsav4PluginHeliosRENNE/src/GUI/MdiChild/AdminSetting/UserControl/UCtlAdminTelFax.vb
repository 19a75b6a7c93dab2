' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Edits automatic line switching, ring sound, call time and voice check. Sound, call time and
    ''' voice check are enabled only while automatic switching is checked.
    ''' </summary>
    Public Class UCtlAdminTelFax

#Region "イベント"

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "プロパティ"

        Private myParameterInfo As CParameterInfo

        Private myAutoOnTitle As String
        Private myAutoOffTitle As String
        Private mySoundOnTitle As String
        Private mySoundOffTitle As String
        Private myCallTimeTitle As String

        Private myDispSpread As Common.CConst.DoDispValueOnSpread

#End Region

#Region "外部で使用するプロパティ"

#Region "FAX設定(回線自動切替し 無効時)"
        Public Property TitleTextOnOff() As String
            Get
                Return Me.chkOnOff_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkOnOff_Acs.Text = Value
            End Set
        End Property

        Public Property TitleTextSound() As String
            Get
                Return Me.chkSound_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkSound_Acs.Text = Value
            End Set
        End Property

        Public Property TitleTextCallTime() As String
            Get
                Return Me.lblCallTime_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblCallTime_Acs.Text = Value
            End Set
        End Property

        Public Property TelFaxVoiceCheck() As String
            Get
                Return Me.chkTelFaxVoiceCheck_Ace.Text
            End Get
            Set(ByVal value As String)
                Me.chkTelFaxVoiceCheck_Ace.Text = value
            End Set
        End Property
#End Region

        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

#End Region

#Region "メソッド"

#End Region

#Region "データセットメソッド"

        ''' <summary>
        ''' Setting Checked raises CheckedChanged, so loading data can raise DataChanged. Call
        ''' InitControl first so the call time list exists to select from.
        ''' </summary>
        Public Sub SetData(ByVal _AutoCircuitChange As Boolean, ByVal _OuterTelephone As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COuterTelephone, ByVal _TelFaxVoiceCheck As Boolean)

            Me.chkOnOff_Acs.Checked = _AutoCircuitChange

            Me.chkSound_Acs.Checked = _OuterTelephone.IsSound
            ' This only selects an entry if the value is in the list filled by InitControl. Once
            ' InitControl has attached its handler, a change here also raises DataChanged.
            Me.cmbCallTime.SelectedValue = _OuterTelephone.CallTime

            Me.chkTelFaxVoiceCheck_Ace.Checked = _TelFaxVoiceCheck

            ' CheckedChanged fires only when the value really changes, so the enabled state is
            ' applied here as well. Without this, loading the same value could leave the child
            ' controls in the wrong state.
            SetControlEnabled(Me.chkOnOff_Acs.Checked)

        End Sub
#End Region

#Region "データゲットメソッド"

        ''' <summary>
        ''' _OuterTelephone is filled in place and must not be Nothing. Unlike UCtlAdminText, the
        ''' current control state is returned even when the panel is disabled.
        ''' </summary>
        Public Sub GetData(ByRef _AutoCircuitChange As Boolean, ByRef _OuterTelephone As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COuterTelephone, ByRef _TelFaxVoiceCheck As Boolean)

            _AutoCircuitChange = Me.chkOnOff_Acs.Checked

            _OuterTelephone.IsSound = Me.chkSound_Acs.Checked
            ' With nothing selected, SelectedValue is Nothing, and Convert.ToString turns that
            ' into an empty string.
            _OuterTelephone.CallTime = System.Convert.ToString(Me.cmbCallTime.SelectedValue)

            _TelFaxVoiceCheck = Me.chkTelFaxVoiceCheck_Ace.Checked

        End Sub

#End Region

#Region "GetTextメソッド"

        Public Function GetText() As String

            ' When disabled and the display flag does not allow it, the no-setting message is
            ' shown instead. That needs myParameterInfo from InitControl.
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(Me.myDispSpread) Then

                Dim strResult As String = ""

                If Me.chkOnOff_Acs.Checked Then
                    ' The titles stay Nothing until InitControl loads them from resources.
                    strResult += Me.myAutoOnTitle
                Else
                    strResult += Me.myAutoOffTitle
                End If

                strResult += ", "

                If Me.chkSound_Acs.Checked Then
                    strResult += Me.mySoundOnTitle
                    ' The call time appears only when sound is on, and it shows the list text, not
                    ' the value. Voice check is never part of this summary.
                    strResult += (", " + Me.myCallTimeTitle + "=" + Me.cmbCallTime.Text)
                Else
                    strResult += Me.mySoundOffTitle
                End If

                Return strResult

            Else

                '規定値で表示できるよう変更()
                Return myParameterInfo.GetNoSettingMessage()

            End If

        End Function

        Public Function GetValue() As String
            ' This ignores Enabled and always uses what the controls show.
            Return CreateValueList(Me.chkOnOff_Acs.Checked, Me.chkSound_Acs.Checked, System.Convert.ToString(Me.cmbCallTime.SelectedValue), Me.chkTelFaxVoiceCheck_Ace.Checked)
        End Function

        ''' <summary>
        ''' The field count depends on _AutoCircuitChange. For example, True, False, "30", True
        ''' gives "True,False,30,True", while False, True, "30", True gives "False,True".
        ''' </summary>
        Public Function CreateValueList(ByVal _AutoCircuitChange As Boolean, ByVal _Sound As Boolean, ByVal _CallTime As String, ByVal _TelFaxVoiceCheck As Boolean) As String

            Dim strRet As String = ""

            ''回線自動切替し
            strRet = System.Convert.ToString(_AutoCircuitChange)

            If _AutoCircuitChange Then
                ''サウンド
                strRet += ("," + System.Convert.ToString(_Sound))
                ''呼び出し時間
                strRet += ("," + _CallTime)
            End If

            ''Fax設定かつ回線自動切替時有効にする
            strRet += ("," + System.Convert.ToString(_TelFaxVoiceCheck))

            Return strRet

        End Function

#End Region

#Region "チェックボックスチェンジイベント"
        Private Sub chkOnOff_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnOff_Acs.CheckedChanged
            ' Enabling runs before DataChanged so that listeners see the new enabled state.
            Me.SetControlEnabled(Me.chkOnOff_Acs.Checked)
            RaiseEvent DataChanged(Me, e)
        End Sub
        Private Sub chkSound_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSound_Acs.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
#End Region

        ''' <summary>
        ''' This has no Handles clause; InitControl attaches it after filling the list, so filling
        ''' does not raise DataChanged. Each InitControl call attaches it once more.
        ''' </summary>
        Private Sub cmbCallTime_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkOnOff_Acs_TelFaxVoiceCheck(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTelFaxVoiceCheck_Ace.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' The label is disabled too, so it greys out together with its combo box.
        ''' </summary>
        Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)

            ''Fax子コントロールに対する有効・無効処理

            'サウンド
            Me.chkSound_Acs.Enabled = blnEnabled

            '呼び出し時間
            Me.lblCallTime_Acs.Enabled = blnEnabled
            Me.cmbCallTime.Enabled = blnEnabled

            ''Fax設定かつ回線自動切替時有効にする
            Me.chkTelFaxVoiceCheck_Ace.Enabled = blnEnabled
        End Sub

#Region "初期化"

        ''' <summary>
        ''' 初期化
        ''' </summary>
        ''' <param name="objDefineItem"></param>
        ''' <param name="objToolTip"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <param name="enmDispSpread"></param>
        ''' <remarks></remarks>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)

            Me.myParameterInfo = objParameterInfo

            ''回線自動切替 初期化
            UserComponent.CCheckBox.InitControl(chkOnOff_Acs, objToolTip)

            ''サウンド 初期化
            UserComponent.CCheckBox.InitControl(chkSound_Acs, objToolTip)

            ''呼び出し時間 選択値リストにアイテムをセット
            Library.CFormUtility.SetComboBoxItem(cmbCallTime, CAdmin.GetCallTimeItemList())

            ' This must follow SetComboBoxItem, which fills the list it sets up.
            UserComponent.CComboBox.InitControl(objDefineItem, cmbCallTime, lblCallTime_Acs, objToolTip)

            UserComponent.CCheckBox.InitControl(chkTelFaxVoiceCheck_Ace, objToolTip)

            ''リソースマネージャからデータを取得する
            myAutoOnTitle = Library.CResource.GetResource("AdminAutoCircuitChangeOn", "", "")
            myAutoOffTitle = Library.CResource.GetResource("AdminAutoCircuitChangeOff", "", "")
            mySoundOnTitle = Library.CResource.GetResource("AdminSoundOn", "", "")
            mySoundOffTitle = Library.CResource.GetResource("AdminSoundOff", "", "")
            myCallTimeTitle = Library.CResource.GetResource("AdminCallTime", "", "")

            Me.myDispSpread = enmDispSpread

            ' The handler is attached last, so no step above raises DataChanged through the combo
            ' box.
            AddHandler cmbCallTime.SelectedValueChanged, AddressOf cmbCallTime_SelectedValueChanged

        End Sub
#End Region

    End Class

End Namespace
