' Shows an automatic power-off switch with hour and minute combos, fills the combos in
' InitControl, and loads them with SetData. SetData records the loaded flag, hour and minute.
' GetData reports the live controls while enabled and those records while disabled, falling back
' to the records when a combo has no selected value. GetValue joins the flag and time into a
' comparison string, and GetText builds the list text from the messages stored by InitControl. The
' switch and both combos report changes through DataChanged.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Automatic power off: a check box and the time (hour and minute combos, enabled with the check
    ''' box when asked). Its value is built as CSleepSetting builds the loaded one (CreateValueList
    ''' of the flag, hour and minute). While disabled it reports the values last given to SetData.
    ''' </summary>
    Public Class UCtlAdminPowerOff
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblTitleName_Acs As Label
        Friend WithEvents cmbHour As ComboBox
        Friend WithEvents cmbMinute As ComboBox
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        Private myDisableValue As String = ""
        Private myControlEnable As Common.CConst.DoControlEnable = Common.CConst.DoControlEnable.No
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        Private myCheckInit As Boolean
        Private myHourInit As String = ""
        Private myMinuteInit As String = ""

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblTitleName_Acs = New Label()
            Me.cmbHour = New ComboBox()
            Me.cmbMinute = New ComboBox()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.SetBounds(0, 0, 400, 24)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.SetBounds(20, 32, 160, 20)
            Me.cmbHour.Name = "cmbHour"
            ' DropDownList lets the user only pick a listed hour and minute, not type a time.
            Me.cmbHour.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cmbHour.SetBounds(184, 28, 100, 22)
            Me.cmbMinute.Name = "cmbMinute"
            Me.cmbMinute.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cmbMinute.SetBounds(292, 28, 100, 22)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.SetBounds(0, 58, 400, 28)
            Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.lblTitleName_Acs, Me.cmbHour, Me.cmbMinute, Me.lblDetail})
            Me.Size = New Drawing.Size(404, 90)
            Me.ResumeLayout(False)
        End Sub

#Region "外部で使用するプロパティ"
        Public Property CheckText() As String
            Get
                Return Me.chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkData_Acs.Text = Value
            End Set
        End Property

        Public Property LabelText() As String
            Get
                Return Me.lblTitleName_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblTitleName_Acs.Text = Value
            End Set
        End Property

        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property
#End Region

#Region "データセット・ゲット"
        ''' <summary>
        ''' The stored copies are set first, then the controls, so GetData's fallbacks are ready
        ''' before CheckedChanged or SelectedValueChanged raise DataChanged. Nothing hour or minute
        ''' values are kept as empty strings.
        ''' </summary>
        Public Sub SetData(ByVal _Enable As Boolean, ByVal _Hour As String, ByVal _Minute As String)
            myCheckInit = _Enable
            myHourInit = If(_Hour, "")
            myMinuteInit = If(_Minute, "")
            Me.chkData_Acs.Checked = _Enable
            Me.cmbHour.SelectedValue = myHourInit
            Me.cmbMinute.SelectedValue = myMinuteInit
            SetControlEnabled()
        End Sub

        Public Sub GetData(ByRef _Enable As Boolean, ByRef _Hour As String, ByRef _Minute As String)
            If Me.Enabled Then
                _Enable = Me.chkData_Acs.Checked
                ' A combo with no selected value, for example when the loaded hour is not among
                ' its items, reports the hour given to SetData instead of Nothing.
                _Hour = If(Me.cmbHour.SelectedValue Is Nothing, myHourInit, Convert.ToString(Me.cmbHour.SelectedValue))
                _Minute = If(Me.cmbMinute.SelectedValue Is Nothing, myMinuteInit, Convert.ToString(Me.cmbMinute.SelectedValue))
            Else
                _Enable = myCheckInit
                _Hour = myHourInit
                _Minute = myMinuteInit
            End If
        End Sub

        Public Function CreateValueList(ByVal _Enable As Boolean, ByVal _Hour As String, ByVal _Minute As String) As String
            ' When the switch is on, the flag, hour and minute are joined with DATA_SEPARATER, so
            ' on at 10:30 gives True, 10 and 30 in that order. When it is off, only False is
            ' returned and the time does not take part in comparison.
            If _Enable Then Return String.Join(GUI.Common.CConst.DATA_SEPARATER, New String() {Convert.ToString(_Enable), _Hour, _Minute})
            Return Convert.ToString(_Enable)
        End Function

        Public Function GetValue() As String
            Dim blnEnable As Boolean
            Dim strHour As String = ""
            Dim strMinute As String = ""
            GetData(blnEnable, strHour, strMinute)
            Return CreateValueList(blnEnable, strHour, strMinute)
        End Function

        Public Function GetText() As String
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim blnEnable As Boolean
                Dim strHour As String = ""
                Dim strMinute As String = ""
                GetData(blnEnable, strHour, strMinute)
                ' The on text shows the combos' displayed texts joined by a colon, not the hour
                ' and minute that GetData returned.
                If blnEnable Then Return myOnMessage & GUI.Common.CConst.DISP_SEPARATER & Me.cmbHour.Text & ":" & Me.cmbMinute.Text
                ' A non-empty disable text replaces the off message.
                If myDisableValue <> "" Then Return myDisableValue
                Return myOffMessage
            End If
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function
#End Region

        ''' <summary>
        ''' Both combos and the label follow the check box only when the DoControlEnable mode is on;
        ''' otherwise their Enabled state is not touched.
        ''' </summary>
        Private Sub SetControlEnabled()
            If Common.CConst.GetDoControlEnable(myControlEnable) Then
                Me.lblTitleName_Acs.Enabled = Me.chkData_Acs.Checked
                Me.cmbHour.Enabled = Me.chkData_Acs.Checked
                Me.cmbMinute.Enabled = Me.chkData_Acs.Checked
            End If
        End Sub

        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            SetControlEnabled()
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' One handler serves both combos, so any change to the hour or the minute raises
        ''' DataChanged.
        ''' </summary>
        Private Sub Time_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHour.SelectedValueChanged, cmbMinute.SelectedValueChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        ''' <summary>objDefineAutoPowerOff is the setting's definition (its Enable item marks the time as required).</summary>
        Public Sub InitControl(ByVal objDefineAutoPowerOff As Define.Objects.DevicePermanentSetting.CPower.CAutoPowerOff, _
                               ByVal aryHourList As ArrayList, _
                               ByVal aryMinuteList As ArrayList, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strOnMessage As String, _
                               ByVal strOffMessage As String, _
                               ByVal strDisableValue As String, _
                               ByVal enmControlEnable As Common.CConst.DoControlEnable, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            myDisableValue = If(strDisableValue, "")
            myControlEnable = enmControlEnable
            myDispSpread = enmDispSpread
            ' The combos are filled before SetData runs, so the loaded hour and minute can be
            ' selected from their items.
            Library.CFormUtility.SetComboBoxItem(Me.cmbHour, aryHourList)
            Library.CFormUtility.SetComboBoxItem(Me.cmbMinute, aryMinuteList)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            ' Only the hour combo is set up with the definition's Enable item and the title label.
            ' A Nothing definition passes Nothing instead of dereferencing it.
            CComboBox.InitControl(If(objDefineAutoPowerOff Is Nothing, Nothing, objDefineAutoPowerOff.Enable), Me.cmbHour, Me.lblTitleName_Acs, objToolTip)
            SetControlEnabled()
        End Sub
#End Region

    End Class

End Namespace
