' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AuthSetting.UserControl
    ''' <summary>
    ''' Lets the user pick five certificate checks: expiry, CN, key usage, chain and revocation.
    ''' SetData keeps the starting values so GetData and GetValue can return them while the control
    ''' is disabled.
    ''' </summary>
    Public Class UCtlCheckCertificate

        ''' <summary>
        ''' Raised for each checkbox whose Checked value changes, including changes made by SetData
        ''' and ObjectToGUI, not only by the user.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#Region "Property"
        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

#End Region

#Region " フィールド定義 "
        ' -----------------------------------------------------------------------------
        ' <summary>
        '  　パラメータ情報</summary>
        ' -----------------------------------------------------------------------------
        Private myParameterInfo As CParameterInfo

        ' -----------------------------------------------------------------------------
        ' <summary>
        '     初期表示の検証項目 </summary>
        ' -----------------------------------------------------------------------------
        Private myInitExpirationDate As Boolean
        Private myInitCN As Boolean
        Private myInitKeyDirections As Boolean
        Private myInitChain As Boolean
        Private myInitLapseConfirmation As Boolean

        Private myExpirationDateTitle As String
        Private myCNTitle As String
        Private myKeyDirectionsTitle As String
        Private myChainTitle As String
        Private myLapseConfirmationTitle As String
#End Region

#Region " Public メソッド "
        ' -----------------------------------------------------------------------------
        ' <summary>
        '     CVerificationStrength Object 値変換 </summary>
        ' -----------------------------------------------------------------------------
        Public Sub ObjectToGUI(ByVal objVerificationStrength As DataObjectV719.Device.AdminSetting.Network.CVerificationStrength)
            ' Setting Checked raises DataChanged for each box whose value differs. The myInit
            ' fields are left as they were, so a disabled control still reports the SetData
            ' values.
            chkExpirationDate.Checked = objVerificationStrength.IsExpirationDate
            chkCN.Checked = objVerificationStrength.IsCN
            chkKeyDirections.Checked = objVerificationStrength.IsKeyDirections
            chkChain.Checked = objVerificationStrength.IsChain
            chkLapseConfirmation.Checked = objVerificationStrength.IsLapseConfirmation
        End Sub

        Public Sub GUIToObject(ByVal objVerificationStrength As DataObjectV719.Device.AdminSetting.Network.CVerificationStrength)
            objVerificationStrength.IsExpirationDate = chkExpirationDate.Checked
            objVerificationStrength.IsCN = chkCN.Checked
            objVerificationStrength.IsKeyDirections = chkKeyDirections.Checked
            objVerificationStrength.IsChain = chkChain.Checked
            objVerificationStrength.IsLapseConfirmation = chkLapseConfirmation.Checked
        End Sub
        ' -----------------------------------------------------------------------------
        ' <summary>
        '     コントロールの初期化を行います。 </summary>
        ' -----------------------------------------------------------------------------
        Public Sub InitControl(ByVal objExpirationDate As CDefineItem, ByVal objCN As CDefineItem, ByVal objKeyDirections As CDefineItem, ByVal objChain As CDefineItem, ByVal objLapseConfirmation As CDefineItem, ByRef objToolTip As ToolTip _
                     , ByVal objParameterInfo As CParameterInfo)
            myParameterInfo = objParameterInfo

            ' The titles are read once here and used by GetText. Call InitControl before GetText,
            ' which builds its summary from them.
            myExpirationDateTitle = CResource.GetResource("ColumnName_ExpirationDate", "", "")
            myCNTitle = CResource.GetResource("ColumnName_CN", "", "")
            myKeyDirectionsTitle = CResource.GetResource("ColumnName_KeyDirections", "", "")
            myChainTitle = CResource.GetResource("ColumnName_Chain", "", "")
            myLapseConfirmationTitle = CResource.GetResource("ColumnName_LapseConfirmation", "", "")

            Call CCheckBox.InitControl(chkExpirationDate, objToolTip)
            Call CCheckBox.InitControl(chkCN, objToolTip)
            Call CCheckBox.InitControl(chkKeyDirections, objToolTip)
            Call CCheckBox.InitControl(chkChain, objToolTip)
            Call CCheckBox.InitControl(chkLapseConfirmation, objToolTip)

        End Sub

        Public Sub SetData(ByVal _ValueExpirationDate As Boolean, ByVal _ValueCN As Boolean, ByVal _ValueKeyDirections As Boolean, ByVal _ValueChain As Boolean, ByVal _ValueSLapseConfirmation As Boolean)
            ' This baseline is what GetData and GetValue return while the control is disabled.
            myInitExpirationDate = _ValueExpirationDate
            myInitCN = _ValueCN
            myInitKeyDirections = _ValueKeyDirections
            myInitChain = _ValueChain
            myInitLapseConfirmation = _ValueSLapseConfirmation

            ' Assigning Checked raises DataChanged for each box that changes, so callers that load
            ' data may receive events.
            chkExpirationDate.Checked = _ValueExpirationDate
            chkCN.Checked = _ValueCN
            chkKeyDirections.Checked = _ValueKeyDirections
            chkChain.Checked = _ValueChain
            chkLapseConfirmation.Checked = _ValueSLapseConfirmation

        End Sub

        Public Sub GetData(ByRef _ValueExpirationDate As Boolean, ByRef _ValueCN As Boolean, ByRef _ValueKeyDirections As Boolean, ByRef _ValueChain As Boolean, ByRef _ValueSLapseConfirmation As Boolean)
            ' A disabled control reports the SetData values, not the checkboxes. Values set by
            ' ObjectToGUI while disabled are therefore not returned here.
            If (Me.Enabled = True) Then
                _ValueExpirationDate = chkExpirationDate.Checked
                _ValueCN = chkCN.Checked
                _ValueKeyDirections = chkKeyDirections.Checked
                _ValueChain = chkChain.Checked
                _ValueSLapseConfirmation = chkLapseConfirmation.Checked

            Else
                _ValueExpirationDate = myInitExpirationDate
                _ValueCN = myInitCN
                _ValueKeyDirections = myInitKeyDirections
                _ValueChain = myInitChain
                _ValueSLapseConfirmation = myInitLapseConfirmation

            End If
        End Sub

        Public Function CreateValueList(ByVal _ValueExpirationDate As Boolean, ByVal _ValueCN As Boolean, ByVal _ValueKeyDirections As Boolean, ByVal _ValueChain As Boolean, ByVal _ValueSLapseConfirmation As Boolean) As String
            ' The order is fixed: expiry, CN, key usage, chain, revocation. For example, (True,
            ' False, True, True, False) gives "True,False,True,True,False".
            Return _ValueExpirationDate.ToString & "," & _ValueCN.ToString & "," & _ValueKeyDirections.ToString & "," & _ValueChain.ToString & "," & _ValueSLapseConfirmation.ToString
        End Function

        Public Function GetValue() As String
            If (Me.Enabled = True) Then
                Return CreateValueList(chkExpirationDate.Checked, chkCN.Checked, chkKeyDirections.Checked, chkChain.Checked, chkLapseConfirmation.Checked)
            Else
                Return CreateValueList(myInitExpirationDate, myInitCN, myInitKeyDirections, myInitChain, myInitLapseConfirmation)
            End If
        End Function

        ''' <summary>
        ''' Unlike GetValue, this reads the checkboxes even when the control is disabled. Checked
        ''' titles are joined with commas in the fixed order. With expiry and chain checked, the
        ''' result is the expiry title, a comma, then the chain title.
        ''' </summary>
        Public Function GetText() As String
            Dim ValueText As String = ""

            If chkExpirationDate.Checked = True Then
                ValueText = myExpirationDateTitle
            End If
            If chkCN.Checked = True Then
                If ValueText.Length() > 0 Then ValueText += ","
                ValueText += myCNTitle
            End If

            If chkKeyDirections.Checked = True Then
                If ValueText.Length() > 0 Then ValueText += ","
                ValueText += myKeyDirectionsTitle
            End If
            If chkChain.Checked = True Then
                If ValueText.Length() > 0 Then ValueText += ","
                ValueText += myChainTitle
            End If
            If chkLapseConfirmation.Checked = True Then
                If ValueText.Length() > 0 Then ValueText += ","
                ValueText += myLapseConfirmationTitle
            End If
            ' When no check is selected, the SendMode_Off resource text is shown instead of an
            ' empty string.
            If ValueText = String.Empty Then
                ValueText = CResource.GetResource("SendMode_Off", "", "")
            End If

            Return ValueText

        End Function

        Private Function GetDispMessage(ByVal blnEnable As Boolean) As String
            If blnEnable = True Then
                Return CResource.GetResource("ManageOn", "", "")
            Else
                Return CResource.GetResource("ManageOff", "", "")
            End If
        End Function

#End Region

#Region " イベントハンドラ "
        ''' <summary>
        ''' Listeners get this control as sender, not the checkbox, so they cannot tell which box
        ''' changed.
        ''' </summary>
        Private Sub chkExpirationDate_CheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkCN_CheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkKeyDirections_CheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkChain_CheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkLapseConfirmation_CheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

#End Region
    End Class
End Namespace
