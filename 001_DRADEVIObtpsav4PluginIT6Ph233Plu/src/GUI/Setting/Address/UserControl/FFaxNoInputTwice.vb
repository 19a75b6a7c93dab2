' Confirmation dialog that makes the user type a fax number a second time and accepts it only if
' it matches the value the caller already has. The constructor stores the expected value and the
' shared parameter info, then applies the common form style. The caller must call InitControl
' before showing the dialog so the text box is set up as a fax-number field. OK closes the dialog
' only when the typed text equals the stored value; otherwise an error is shown and the dialog
' stays open.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Setting.Address.UserControl
Public Class FFaxNoInputTwice
#Region "PrivateField"
    Private myParameterInfo As CParameterInfo
    Private myMessageBox As CMessageBox
#End Region

#Region "Constructor"
    ''' <summary>
    '''　コンストラクタ
    ''' </summary>
    ''' <param name="strPassword"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="helpKeyWord"></param>
    ''' <remarks>
    ''' </remarks>
    Private myPassword As String = ""
    Sub New(ByVal strPassword As String, ByVal _ParameterInfo As CParameterInfo, ByVal helpKeyWord As String)
        InitializeComponent()

        Me.HelpProvider1.SetHelpKeyword(Me, helpKeyWord)
        ' This must be assigned before myInit runs, because myInit reads HelpFolderPath and
        ' MessageBoxTitle from it.
        myParameterInfo = _ParameterInfo

        myPassword = strPassword
        myInit()
    End Sub

    Private Sub myInit()
        CFormUtility.SetFormStyle(Me, _
                CFormUtility.FormSizeType.Size_400_180, _
                btnOK, _
                btnCancel, _
                Nothing, _
                ToolTip1, _
                HelpProvider1, myParameterInfo.HelpFolderPath, _
                True, _
                False, _
                True _
            )
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
    End Sub
    ''' <summary>
    ''' 内容:初始化控件
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub InitControl( _
        ByVal objDefine As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Address.Parameter.Abbr.CFaxMode, _
        ByRef objLabelNecessary As System.Windows.Forms.Label, _
        ByRef objToolTip As System.Windows.Forms.ToolTip, _
        ByVal blnSupportFax2nd As Boolean _
    )
        ' The passed necessary-mark label and tooltip, together with lblNumber_Acs, are handed to
        ' the input control so it can validate and annotate the field as a fax number.
        Me.txtNumber.InitControl(objDefine.PhoneNumber, UserComponent.PsaInputText.ControlType.FaxNumber, Me.lblNumber_Acs, objLabelNecessary, objToolTip)
    End Sub

#End Region

#Region "Control's Event"
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' Exact string comparison against the value given to the constructor; if both are empty
        ' the check passes.
        If (Me.txtNumber.Text <> myPassword) Then
            ' Returning without setting DialogResult keeps the modal dialog open so the user can
            ' retype.
            Me.myMessageBox.ShowErrorMsg("Message_FFaxNoInputTwice", "")
            Return
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub
#End Region

End Class
End Namespace
