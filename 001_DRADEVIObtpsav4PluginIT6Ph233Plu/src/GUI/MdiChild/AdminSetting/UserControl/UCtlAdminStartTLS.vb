' Edits one mail encryption setting held as three values: an on/off flag, an encryption kind and a
' port number. InitControl fills the encryption list and sets up the children, so it should run
' before SetData. SetData loads the values and remembers them. GetData, GetValue and GetText read
' them back, and while the control itself is disabled they report the remembered values instead of
' the UI. A change in any child raises DataChanged, and a change of the check box also reapplies
' the enabling of the encryption and port rows.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Mail sending encryption: a check box (encrypt), the kind of encryption (cmbData, e.g.
    ''' STARTTLS or SSL/TLS) and the SSL/TLS port number (txtPort), the two enabled with the check
    ''' box when asked. While disabled it reports the values last given to SetData.
    ''' </summary>
    Public Class UCtlAdminStartTLS
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised with this control as sender whenever the check box, the selected encryption or
        ''' the port text changes. This includes changes made by SetData.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblTitleName_Acs As Label
        Friend WithEvents cmbData As ComboBox
        Friend lblPort_Acs As Label
        Friend WithEvents txtPort As PsaInputText
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        ''' <summary>
        ''' With the default No, SetControlEnabled does nothing, so the encryption and port rows
        ''' stay enabled whatever the check box shows. Only InitControl can change this.
        ''' </summary>
        Private myControlEnable As Common.CConst.DoControlEnable = Common.CConst.DoControlEnable.No
        ''' <summary>
        ''' With the default Yes, GetText shows the values even while the control is disabled.
        ''' </summary>
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        Private myCheckInit As Boolean
        Private myEncryptionInit As String = ""
        Private myPortInit As String = ""

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblTitleName_Acs = New Label()
            Me.cmbData = New ComboBox()
            Me.lblPort_Acs = New Label()
            Me.txtPort = New PsaInputText()
            Me.lblDetail = New Label()
            ' Layout is suspended while the six children are placed, giving a title row, an
            ' encryption row at y 28, a port row at y 56 and help text at y 86.
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.SetBounds(0, 0, 400, 24)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.SetBounds(20, 32, 160, 20)
            Me.cmbData.Name = "cmbData"
            Me.cmbData.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cmbData.SetBounds(184, 28, 216, 22)
            Me.lblPort_Acs.Name = "lblPort_Acs"
            Me.lblPort_Acs.SetBounds(20, 60, 160, 20)
            Me.txtPort.Name = "txtPort"
            Me.txtPort.Location = New Drawing.Point(184, 56)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.SetBounds(0, 86, 400, 28)
            Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.lblTitleName_Acs, Me.cmbData, Me.lblPort_Acs, Me.txtPort, Me.lblDetail})
            Me.Size = New Drawing.Size(404, 118)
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

        Public Property LabelPortText() As String
            Get
                Return Me.lblPort_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblPort_Acs.Text = Value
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

        ''' <summary>
        ''' Passed straight through to the port box, so the port can be masked as it is typed.
        ''' </summary>
        Public Property PasswordChar() As Char
            Get
                Return Me.txtPort.PasswordChar
            End Get
            Set(ByVal Value As Char)
                Me.txtPort.PasswordChar = Value
            End Set
        End Property
#End Region

#Region "データセット・ゲット"
        Public Sub SetData(ByVal _Enable As Boolean, ByVal _Encryption As String, ByVal _PortNo As String)
            myCheckInit = _Enable
            myEncryptionInit = If(_Encryption, "")
            myPortInit = If(_PortNo, "")
            ' This can raise CheckedChanged, which reapplies enabling and raises DataChanged
            ' before the other two values are loaded.
            Me.chkData_Acs.Checked = _Enable
            ' The match uses the item values loaded by InitControl. Nothing becomes "" so the
            ' assignment never receives Nothing.
            Me.cmbData.SelectedValue = myEncryptionInit
            Me.txtPort.Text = myPortInit
            ' Called again because CheckedChanged does not fire when the check state is unchanged.
            SetControlEnabled()
        End Sub

        Public Sub GetData(ByRef _Enable As Boolean, ByRef _Encryption As String, ByRef _PortNo As String)
            If Me.Enabled Then
                _Enable = Me.chkData_Acs.Checked
                ' With no selected item, the value from SetData is returned rather than Nothing.
                _Encryption = If(Me.cmbData.SelectedValue Is Nothing, myEncryptionInit, Convert.ToString(Me.cmbData.SelectedValue))
                _PortNo = Me.txtPort.Text
            Else
                _Enable = myCheckInit
                _Encryption = myEncryptionInit
                _PortNo = myPortInit
            End If
        End Sub

        Public Function CreateValueList(ByVal _Enable As Boolean, ByVal _Encryption As String, ByVal _PortNo As String) As String
            ' When enabled, the flag text, encryption and port are joined with DATA_SEPARATER, for
            ' example "True", the encryption and "465". When disabled, only "False" is returned
            ' and the other two values are dropped.
            If _Enable Then Return String.Join(GUI.Common.CConst.DATA_SEPARATER, New String() {Convert.ToString(_Enable), _Encryption, _PortNo})
            Return Convert.ToString(_Enable)
        End Function

        Public Function GetValue() As String
            Dim blnEnable As Boolean
            Dim strEncryption As String = ""
            Dim strPort As String = ""
            ' GetData decides whether these come from the UI or from the values kept by SetData.
            GetData(blnEnable, strEncryption, strPort)
            Return CreateValueList(blnEnable, strEncryption, strPort)
        End Function

        Public Function GetText() As String
            ' Values are shown if the control is enabled, or if the display flag allows it while
            ' disabled. Otherwise the no-setting message is shown.
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim blnEnable As Boolean
                Dim strEncryption As String = ""
                Dim strPort As String = ""
                GetData(blnEnable, strEncryption, strPort)
                ' Uses the combo's shown text rather than its stored value, so the summary reads
                ' as the user sees it: on-message, encryption text and port, separated by
                ' DISP_SEPARATER.
                If blnEnable Then Return myOnMessage & GUI.Common.CConst.DISP_SEPARATER & Me.cmbData.Text & GUI.Common.CConst.DISP_SEPARATER & strPort
                Return myOffMessage
            End If
            ' myParameterInfo is set only by InitControl, so before that call this returns an
            ' empty string.
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function
#End Region

        Private Sub SetControlEnabled()
            ' The check box itself is never disabled here. Only the rows it governs follow its
            ' state.
            If Common.CConst.GetDoControlEnable(myControlEnable) Then
                Me.lblTitleName_Acs.Enabled = Me.chkData_Acs.Checked
                Me.cmbData.Enabled = Me.chkData_Acs.Checked
                Me.lblPort_Acs.Enabled = Me.chkData_Acs.Checked
                Me.txtPort.Enabled = Me.chkData_Acs.Checked
            End If
        End Sub

        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            ' Enabling is updated before listeners hear of the change, so a handler sees the rows
            ' already in their new state.
            SetControlEnabled()
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub Value_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbData.SelectedValueChanged, txtPort.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        ''' <summary>objDefineItem is the port number's definition; aryComboList the kinds of encryption.</summary>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal enmControlType As PsaInputText.ControlType, _
                               ByVal aryComboList As ArrayList, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strOnMessage As String, _
                               ByVal strOffMessage As String, _
                               ByVal strEncryptionTitle As String, _
                               ByVal strPortTitle As String, _
                               ByVal enmControlEnable As Common.CConst.DoControlEnable, _
                               ByVal enmReadOnly As Common.CConst.IsReadOnly, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            myControlEnable = enmControlEnable
            myDispSpread = enmDispSpread
            ' An empty title keeps the label's current text rather than clearing it.
            If strEncryptionTitle <> "" Then Me.lblTitleName_Acs.Text = strEncryptionTitle
            If strPortTitle <> "" Then Me.lblPort_Acs.Text = strPortTitle
            ' The list must be filled before SetData can select an entry in it.
            Library.CFormUtility.SetComboBoxItem(Me.cmbData, aryComboList)
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            Me.txtPort.TextReadOnly = Common.CConst.GetReadOnly(enmReadOnly)
            ' The port label is given to the input box, which ties the label to the port field.
            Me.txtPort.InitControl(objDefineItem, enmControlType, Me.lblPort_Acs, Nothing, objToolTip)
            ' Applies the enabling rule to whatever check state the box already has, since
            ' myControlEnable may have just changed.
            SetControlEnabled()
        End Sub
#End Region

    End Class

End Namespace
