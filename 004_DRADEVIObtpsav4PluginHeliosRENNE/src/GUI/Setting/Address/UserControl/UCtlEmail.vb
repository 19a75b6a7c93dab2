' Counterpart of plugin 001's control of the same name, on V719 data.
Imports System.IO
Imports System.Text
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Edits one address entry's e-mail and its S/MIME certificate. mySmimeSetting is the working copy.
''' myOldSmimeSetting is the saved baseline it is compared against for the status label.
''' </summary>
Public Class UCtlEmail

    Private myBlnPrg As Boolean
    Private myMessageBox As Library.CMessageBox
    Private myDevDate As String

    Private CanChangeSMIME As Boolean

#Region " Initialise "

    Private mySmimeSetting As New DataObjectV719.Device.Address.Parameter.CSMimeSetting
    Private myOldSmimeSetting As New DataObjectV719.Device.Address.Parameter.CSMimeSetting
    Private myAdrNo As String = ""

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub

    Private Sub myInit()

    End Sub

#End Region
    ''' <summary>
    ''' 画面へ情報を格納する
    ''' </summary>
    ''' <param name="objEmailMode">画面へ情報を格納する</param>
    ''' <remarks></remarks>
    Public Overloads Sub ObjectToGUI(ByVal objEmailMode As DataObjectV719.Device.Address.Parameter.CEmailMode, ByVal objSMime As Boolean, ByVal blnProgram As Boolean, ByVal objSMimeSetting As DataObjectV719.Device.Address.Parameter.CSMimeSetting, ByVal adrNo As String, ByVal objOldSMimeSetting As DataObjectV719.Device.Address.Parameter.CSMimeSetting, ByVal devDate As String)

        '①(8)-1
        txtAddress.Text = objEmailMode.ToInfo
        ' When objSMime is set, the address is locked so it cannot drift from a registered
        ' certificate. dispSMimeStatus unlocks it again whenever the working copy has no
        ' certificate.
        If objSMime = True Then
            Me.txtAddress.Enabled = False
            CanChangeSMIME = False
        Else
            Me.txtAddress.Enabled = True
            CanChangeSMIME = True
        End If
        'End

        mySmimeSetting = objSMimeSetting.Copy

        myBlnPrg = blnProgram
        myAdrNo = adrNo
        ' Kept without Copy, unlike the working setting, and used only for comparison.
        myOldSmimeSetting = objOldSMimeSetting

        ' Must parse with Convert.ToDateTime, otherwise every certificate load fails with the
        ' generic load error.
        myDevDate = devDate

        ' Runs last because it reads CanChangeSMIME and both settings assigned above.
        dispSMimeStatus()

    End Sub
    ''' <summary>
    ''' 画面から情報を格納する
    ''' </summary>
    ''' <param name="objEmailMode">画面から情報を格納する</param>
    ''' <remarks></remarks>
    Public Overloads Sub GUIToObject(ByRef objEmailMode As DataObjectV719.Device.Address.Parameter.CEmailMode, ByRef objSMimeSetting As DataObjectV719.Device.Address.Parameter.CSMimeSetting, ByRef smimeExit As Boolean)

        '①(8)-1
        objEmailMode.ToInfo = txtAddress.Text
        ' Returns a copy so later edits by the caller do not reach this control's state. smimeExit
        ' is True only for non-empty certificate bytes.
        objSMimeSetting = mySmimeSetting.Copy
        If mySmimeSetting.CertData Is Nothing OrElse mySmimeSetting.CertData.Length = 0 Then
            smimeExit = False
        Else
            smimeExit = True
        End If

    End Sub

    ''' <summary>
    ''' 各コントロールを初期化する
    ''' </summary>
    ''' <param name="objDefine">コード定義情報</param>
    ''' <param name="objLabelNecessary">警告時に表示するLabel</param>
    ''' <param name="objToolTip">ユーザコントロールに設定するTooltip</param>
    ''' <remarks></remarks>
    Public Overloads Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.Abbr.CEmailMode, ByRef objLabelNecessary As Label, ByRef objToolTip As ToolTip, ByVal msgTitle As String, ByVal IsInstalledHdd As Boolean)

        txtAddress.InitControl(objDefine.ToInfo, UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, lblAddress_Acs, objLabelNecessary, objToolTip)

        myMessageBox = New Library.CMessageBox(msgTitle)

        grpSMime.Enabled = IsInstalledHdd

    End Sub

    Private Sub btnSMimeLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMimeLoad_AcsD.Click


        Dim openFileDialog As OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Dim fileName As String = ""

        Try
            openFileDialog.DefaultExt = ".cer"
            openFileDialog.Filter = "(*.cer)|*.cer"
            openFileDialog.InitialDirectory = Application.StartupPath

            If openFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.Cancel Then
                Return
            End If

            fileName = openFileDialog.FileName


        Catch ex As Exception

        Finally
            openFileDialog.Dispose()
            openFileDialog = Nothing

        End Try

        ' Stays empty on cancel or on a dialog exception, so nothing is loaded.
        If fileName.Equals("") Then Return

        Dim isBase64 As Boolean = False
        Dim cert As Security.Cryptography.X509Certificates.X509Certificate = Nothing

        '-----------------------------------------------------------------
        '바로 로드 시도한다.
        '-----------------------------------------------------------------
        Try
            ' Tries the file as it is first. A CryptographicException falls through to parsing it
            ' as PEM text, and any other error aborts.
            cert = Security.Cryptography.X509Certificates.X509Certificate.CreateFromCertFile(fileName)
        Catch ex As Security.Cryptography.CryptographicException
            isBase64 = True
        Catch ex As Exception
            myMessageBox.ShowSystemErrorMsg(Library.CResource.GetResource("Message_FailedDataLoad", "", ""))
            Return
        End Try

        '-----------------------------------------------------------------
        '로드로 불가능하면 BASE64로 시도한다.
        '-----------------------------------------------------------------
        Try
            If isBase64 Then
                Dim fs As FileStream = New FileStream(fileName, FileMode.Open, FileAccess.Read)
                Dim byBuffer As Byte() = New Byte(Convert.ToInt32(fs.Length - 1)) {}

                Dim intFileData As Integer = Convert.ToInt32(fs.Length)
                intFileData = fs.Read(byBuffer, 0, intFileData)
                fs.Close()

                ' "-----BEGIN CERTIFICATE-----" 로 시작하는 경우 BASE64로 변환
                Dim str As String = Encoding.ASCII.GetString(byBuffer)
                ' With no BEGIN marker, idx is -1 and Substring throws, which ends in the
                ' load-failed message. Line breaks left after removing the markers are ignored by
                ' FromBase64String.
                Dim idx As Integer = str.IndexOf("-----BEGIN CERTIFICATE-----")
                Dim sb As StringBuilder = New StringBuilder(str.Substring(idx))

                sb.Replace("-----BEGIN CERTIFICATE-----", "")
                sb.Replace("-----END CERTIFICATE-----", "")

                byBuffer = Convert.FromBase64String(sb.ToString)

                cert = Nothing
                cert = New Security.Cryptography.X509Certificates.X509Certificate(byBuffer)
            End If

            ' The 8192 limit applies to the DER certificate bytes, not the file, so a PEM file may
            ' be larger.
            If cert.GetRawCertData().Length > 8192 Then
                myMessageBox.ShowSystemErrorMsg(
                    String.Format(Library.CResource.GetResource("Message.Error.FileSizeOver", "", ""), "8192")
                )
                Return
            End If

            ' The address must equal the subject's E value exactly. The empty check stops an empty
            ' address matching a certificate without E, where both sides are "".
            If Not txtAddress.Text = GetMailAddressFromCertName(cert.Subject) OrElse
            0 = txtAddress.Text.Length Then
                myMessageBox.ShowSystemErrorMsg(Library.CResource.GetResource("Error_SMime_File", "", ""))
                Return
            End If


            ' An expiry before the device date is rejected, and the same instant passes.
            If Convert.ToDateTime(cert.GetExpirationDateString()) < Convert.ToDateTime(myDevDate) Then
                myMessageBox.ShowSystemErrorMsg(Library.CResource.GetResource("Error_SMime_File", "", ""))
                Return
            End If


            ' Written only after every check, so a rejected file leaves the previous certificate
            ' in place.
            mySmimeSetting.AddressNo = myAdrNo
            mySmimeSetting.CertData = cert.GetRawCertData()


            If myBlnPrg Then
                mySmimeSetting.AddressType = "ProgramKey"
            Else
                mySmimeSetting.AddressType = "Abbr"
            End If


            dispSMimeStatus()

        Catch ex As Exception
            myMessageBox.ShowSystemErrorMsg(Library.CResource.GetResource("Message_FailedDataLoad", "", ""))
        End Try

    End Sub

    ''' <summary>
    ''' Null new with old set gives Delete, both null gives Unregistered, equal gives Registered,
    ''' and anything else gives Update. Delete is enabled only while the working copy holds a
    ''' certificate.
    ''' </summary>
    Private Sub dispSMimeStatus()

        Dim myStatus As String = ""
        btnSMimeDelete_AcsD.Enabled = False
        If mySmimeSetting.CertData Is Nothing AndAlso Not myOldSmimeSetting.CertData Is Nothing Then
            myStatus = Library.CResource.GetResource("EditMode_Delete", "", "")
            txtAddress.Enabled = True

        ElseIf mySmimeSetting.CertData Is Nothing AndAlso myOldSmimeSetting.CertData Is Nothing Then
            myStatus = Library.CResource.GetResource("EditMode_Unregistered", "", "")
            txtAddress.Enabled = True
        ElseIf mySmimeSetting.Equals(myOldSmimeSetting) Then
            myStatus = Library.CResource.GetResource("EditMode_Registered", "", "")
            btnSMimeDelete_AcsD.Enabled = True
            If CanChangeSMIME Then
                txtAddress.Enabled = True
            Else
                txtAddress.Enabled = False
            End If
        Else
            myStatus = Library.CResource.GetResource("EditMode_Update", "", "")
            btnSMimeDelete_AcsD.Enabled = True
            If CanChangeSMIME Then
                txtAddress.Enabled = True
            Else
                txtAddress.Enabled = False
            End If
        End If

        lblSMimeStates.Text = myStatus
    End Sub



    Private Sub btnSMimeDelete_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMimeDelete_AcsD.Click
        ' Only the working copy is cleared, so the status shows Delete until the caller saves.
        mySmimeSetting.CertData = Nothing
        dispSMimeStatus()
    End Sub

    Private Sub UCtlEmail_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        myMessageBox = Nothing
    End Sub

    ''' <summary>
    ''' Returns the first comma-separated "E=value" entry with the key trimmed but the value as is,
    ''' or "" if none is found. Entries whose value holds ',' or '=' are split apart and skipped.
    ''' </summary>
    Private Function GetMailAddressFromCertName(ByVal cert As String) As String
        Dim result As New Hashtable

        Try
            For Each val As String In cert.Split(","c)
                Dim temp As String() = val.Split("="c)
                If temp.Length = 2 Then
                    If "E".Equals(temp(0).Trim.ToUpper) Then
                        Return temp(1)
                    End If
                End If
            Next

            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
End Namespace
