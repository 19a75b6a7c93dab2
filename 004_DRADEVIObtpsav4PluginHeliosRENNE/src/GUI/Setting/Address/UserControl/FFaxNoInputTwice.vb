' Asks the user to type a fax number a second time and accepts it only when it equals the string
' passed to the constructor. The constructor stores the parameter info and that string, then calls
' myInit, which styles the form and builds the message box from the parameter info. InitControl
' sets up the number box from a CFaxMode definition. On OK a mismatch shows an error and keeps the
' dialog open, while a match closes it with DialogResult.OK.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
Public Class FFaxNoInputTwice
    Dim myPassword As String = ""
    Public Sub New(ByVal strPassword As String, ByVal _ParameterInfo As CParameterInfo, ByVal helpKeyWord As String)

        InitializeComponent()
        Me.HelpProvider1.SetHelpKeyword(Me, helpKeyWord)

        myParameterInfo = _ParameterInfo
        myPassword = strPassword

        ' myInit reads myParameterInfo.HelpFolderPath and MessageBoxTitle, so both fields must be
        ' assigned before this call, or it would throw a NullReferenceException.
        myInit()

    End Sub
    Private Sub myInit()
        '
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_180, _
                                                        btnOK, _
                                                        btnCancel, Nothing, _
                                                        ToolTip1, _
                                                        HelpProvider1, _
                                                        myParameterInfo.HelpFolderPath, True, False, True)
        ' btnOK_Click uses this box to report a mismatch, so it must exist before the user can
        ' press OK.
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)


    End Sub

    Public Sub InitControl(ByVal objDefine As CFaxMode, ByRef objLabelNecessary As Label, _
                                ByRef objToolTip As ToolTip, ByVal blnSupportFax2nd As Boolean)

        ' The phone number definition and the caller's required-field label and tooltip go to the
        ' text box, which applies the fax-number input rules.
        Me.txtNumber.InitControl(objDefine.PhoneNumber, PsaInputText.ControlType.FaxNumber, _
                                                        Me.lblNumber_Acs, objLabelNecessary, objToolTip)

    End Sub

    Private myMessageBox As CMessageBox

    Private myParameterInfo As CParameterInfo
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The whole text is compared with the value given to the constructor, so any character
        ' difference counts as a mismatch.
        If Me.txtNumber.Text <> myPassword Then
            myMessageBox.ShowErrorMsg("Message_FFaxNoInputTwice", "")
            ' DialogResult is left unset here, so the modal dialog stays open and the user can
            ' correct the entry.
            Exit Sub
        End If

        ' Setting DialogResult closes the modal form and returns OK to the ShowDialog caller.
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

End Class
End Namespace
