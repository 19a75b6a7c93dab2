' Shows a division switch with a size text box, loads it with SetData and reads it back through
' GetData, GetValue and GetText. SetData records the loaded pair in myCheckInit and mySizeInit.
' Every read goes through GetData, which returns those recorded values instead of the live
' controls while the whole control is disabled. InitControl supplies the messages, parameter info
' and the enable and display modes that SetControlEnabled and GetText consult, so it should run
' before the control is read. Each change to the check box or the size text is passed on as
' DataChanged.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Mail binary division: a check box (divide) and the division size (txtSize, enabled with the
    ''' check box when asked). Its value is the size, as CEmailSmtpSetting builds the loaded one
    ''' with CreateValueList; with the check box off the size is not sent, so the value is empty.
    ''' </summary>
    Public Class UCtlAdminBinaryDivisionSL
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblTitleName_Acs As Label
        Friend WithEvents txtSize As PsaInputText
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        Private myControlEnable As Common.CConst.DoControlEnable = Common.CConst.DoControlEnable.No
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        ''' <summary>
        ''' The values last passed to SetData; GetData falls back to them while the control is
        ''' disabled.
        ''' </summary>
        Private myCheckInit As Boolean
        Private mySizeInit As String = ""

        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblTitleName_Acs = New Label()
            Me.txtSize = New PsaInputText()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.SetBounds(0, 0, 400, 24)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.SetBounds(20, 32, 160, 20)
            Me.txtSize.Name = "txtSize"
            Me.txtSize.Location = New Drawing.Point(184, 28)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.SetBounds(0, 58, 400, 28)
            Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.lblTitleName_Acs, Me.txtSize, Me.lblDetail})
            Me.Size = New Drawing.Size(404, 90)
            Me.ResumeLayout(False)
        End Sub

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

        ''' <summary>
        ''' A Nothing size becomes an empty string, both in the stored copy and in the box. Setting
        ''' Checked or Text to a different value raises DataChanged through the handlers below, so
        ''' listeners are notified during loading too.
        ''' </summary>
        Public Sub SetData(ByVal _Enable As Boolean, ByVal _DivisionSize As String)
            myCheckInit = _Enable
            mySizeInit = If(_DivisionSize, "")
            Me.chkData_Acs.Checked = _Enable
            Me.txtSize.Text = mySizeInit
            SetControlEnabled()
        End Sub

        ''' <summary>
        ''' The live check box and text are read only while the control is enabled. A disabled
        ''' control reports the SetData values, so an unavailable setting reads back exactly as it
        ''' was loaded.
        ''' </summary>
        Public Sub GetData(ByRef _Enable As Boolean, ByRef _DivisionSize As String)
            If Me.Enabled Then
                _Enable = Me.chkData_Acs.Checked
                _DivisionSize = Me.txtSize.Text
            Else
                _Enable = myCheckInit
                _DivisionSize = mySizeInit
            End If
        End Sub

        ''' <summary>
        ''' Maps Nothing to an empty string and otherwise returns the size unchanged, so a size of
        ''' 512 yields 512.
        ''' </summary>
        Public Function CreateValueList(ByVal _DivisionSize As String) As String
            Return If(_DivisionSize, "")
        End Function

        ''' <summary>
        ''' The value is built from the size alone; the flag that GetData returns does not enter it.
        ''' </summary>
        Public Function GetValue() As String
            Dim blnEnable As Boolean
            Dim strSize As String = ""
            GetData(blnEnable, strSize)
            Return CreateValueList(strSize)
        End Function

        Public Function GetText() As String
            ' With the check box on, the text is the on message, DISP_SEPARATER and the size; with
            ' it off, the text is the off message. A disabled control still shows this unless the
            ' display mode says otherwise. In that case it shows the parameter's no-setting
            ' message, or an empty string when there is no parameter info.
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim blnEnable As Boolean
                Dim strSize As String = ""
                GetData(blnEnable, strSize)
                If blnEnable Then Return myOnMessage & GUI.Common.CConst.DISP_SEPARATER & strSize
                Return myOffMessage
            End If
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function

        ''' <summary>
        ''' The label and size box follow the check box only when the DoControlEnable mode is on;
        ''' otherwise their Enabled state is left as it is.
        ''' </summary>
        Private Sub SetControlEnabled()
            If Common.CConst.GetDoControlEnable(myControlEnable) Then
                Me.lblTitleName_Acs.Enabled = Me.chkData_Acs.Checked
                Me.txtSize.Enabled = Me.chkData_Acs.Checked
            End If
        End Sub

        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            SetControlEnabled()
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub txtSize_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSize.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strOnMessage As String, _
                               ByVal strOffMessage As String, _
                               ByVal strSizeTitle As String, _
                               ByVal enmControlEnable As Common.CConst.DoControlEnable, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            myControlEnable = enmControlEnable
            myDispSpread = enmDispSpread
            ' An empty title keeps the current label text.
            If strSizeTitle <> "" Then Me.lblTitleName_Acs.Text = strSizeTitle
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            ' The size box is set up as a value area from the item definition, with the title
            ' label passed along. SetControlEnabled then applies the stored mode to the current
            ' check state.
            Me.txtSize.InitControl(objDefineItem, PsaInputText.ControlType.ValueArea, Me.lblTitleName_Acs, Nothing, objToolTip)
            SetControlEnabled()
        End Sub

    End Class

End Namespace
