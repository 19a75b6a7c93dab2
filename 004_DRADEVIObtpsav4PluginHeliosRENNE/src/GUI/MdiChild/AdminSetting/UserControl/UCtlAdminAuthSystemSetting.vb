' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst

Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' 認証要素管理ユーザーコントロール
    ''' </summary>
    Public Class UCtlAdminAuthSystemSetting
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised for every check box change, including those made by SetData and ObjectToGUI when
        ''' a value differs.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#Region " Enum "

        ''' <summary>
        ''' Set once in the constructor and applied only by SetControlEnable during InitControl. A
        ''' change made after InitControl does not reach the check boxes.
        ''' </summary>
        Private myIsFipsMode As Boolean

#End Region

#Region " Windows フォーム デザイナで生成されたコード "

        ''' <summary>
        ''' FIPS mode has to be known at construction, because InitControl locks the weak methods
        ''' from this flag.
        ''' </summary>
        Public Sub New(ByVal IsFipsMode As Boolean)
            MyBase.New()

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
            myIsFipsMode = IsFipsMode
        End Sub

#End Region

        '==========================================================================================
        ' Property:HelpText
        ' Note:HelpDetail
        '==========================================================================================
        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

        '==========================================================================================
        ' Name:ObjectToGUI
        ' Note:eSCLの設定をGUIに表示する処理
        ' Param:objAuthSystemSetting -  CAuthSystemSetting
        '==========================================================================================
        Public Sub ObjectToGUI(ByVal objAuthSystemSetting As _
                               bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAuthSystemSetting)
            ' Unlike SetData, this does not record initial values. GetData and GetValue on a
            ' disabled control still return what SetData last stored.
            Me.chkKerberos.Checked = objAuthSystemSetting.IsKerberos
            Me.chkNTLMv1.Checked = objAuthSystemSetting.IsNtlm_v1
            Me.chkDIGEST_MD5.Checked = objAuthSystemSetting.IsDigest_Md5
            Me.chkCRAM_MD5.Checked = objAuthSystemSetting.IsCram_Md5
            Me.chkLOGIN.Checked = objAuthSystemSetting.IsLogin
            Me.chkPLAIN.Checked = objAuthSystemSetting.IsPlain
        End Sub

        '==========================================================================================
        ' Name:GUIToObject
        ' Note:GUIの設定をeSCLにセットする処理
        ' Param:objAuthSystemSetting - CAuthSystemSetting
        '==========================================================================================
        Public Sub GUIToObject(ByVal objAuthSystemSetting As _
                               bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAuthSystemSetting)
            ' Every flag is written, including the ones locked in FIPS mode.
            objAuthSystemSetting.IsKerberos = Me.chkKerberos.Checked
            objAuthSystemSetting.IsNtlm_v1 = Me.chkNTLMv1.Checked
            objAuthSystemSetting.IsDigest_Md5 = Me.chkDIGEST_MD5.Checked
            objAuthSystemSetting.IsCram_Md5 = Me.chkCRAM_MD5.Checked
            objAuthSystemSetting.IsLogin = Me.chkLOGIN.Checked
            objAuthSystemSetting.IsPlain = Me.chkPLAIN.Checked
        End Sub

        '==========================================================================================
        ' Name:InitControl
        ' Note:コントロールの初期設定処理
        ' Param:objParameterInfo - CParameterInfo
        '       objToolTip - Tooltip
        '==========================================================================================
        Public Sub InitControl(ByVal objParameterInfo As CParameterInfo, _
                               ByRef objToolTip As System.Windows.Forms.ToolTip)
            ' GetText takes its no-setting message from this object, so InitControl has to run
            ' before GetText.
            myParameterInfo = objParameterInfo

            Call GUI.UserComponent.CCheckBox.InitControl(Me.chkKerberos, objToolTip)
            Call GUI.UserComponent.CCheckBox.InitControl(Me.chkNTLMv1, objToolTip)
            Call GUI.UserComponent.CCheckBox.InitControl(Me.chkDIGEST_MD5, objToolTip)
            Call GUI.UserComponent.CCheckBox.InitControl(Me.chkCRAM_MD5, objToolTip)
            Call GUI.UserComponent.CCheckBox.InitControl(Me.chkLOGIN, objToolTip)
            Call GUI.UserComponent.CCheckBox.InitControl(Me.chkPLAIN, objToolTip)

            ' set the display name of each security protocol for the text control
            myKerberosTitle = Library.CResource.GetResource("ColumnName_Kerberos", "", "")
            myNtlm_v1Title = Library.CResource.GetResource("ColumnName_Ntlm_v1", "", "")
            myDigest_Md5Title = Library.CResource.GetResource("ColumnName_Digest_Md5", "", "")
            myCram_Md5Title = Library.CResource.GetResource("ColumnName_Cram_Md5", "", "")
            myLoginTitle = Library.CResource.GetResource("ColumnName_Login", "", "")
            myPlainTitle = Library.CResource.GetResource("ColumnName_Plain", "", "")

            SetControlEnable()
        End Sub

        '==========================================================================================
        ' Name:SetData
        ' Note:旧GUI側の設定データをセットする処理
        ' Param:IN  _ValueKerberos
        '       IN  _ValueNtlm_v1
        '       IN  _ValueDigest_Md5
        '       IN  _ValueCram_Md5
        '       IN  _ValueLogin
        '       IN  _ValuePlain
        '==========================================================================================
        Public Sub SetData(ByVal _ValueKerberos As Boolean, _
                           ByVal _ValueNtlm_v1 As Boolean, _
                           ByVal _ValueDigest_Md5 As Boolean, _
                           ByVal _ValueCram_Md5 As Boolean, _
                           ByVal _ValueLogin As Boolean, _
                           ByVal _ValuePlain As Boolean)
            ' Initial values are stored before the check boxes change. A DataChanged listener that
            ' calls GetValue on a disabled control during these assignments therefore already sees
            ' the new set.
            myInitKerberos = _ValueKerberos
            myInitNtlm_v1 = _ValueNtlm_v1
            myInitDigest_Md5 = _ValueDigest_Md5
            myInitCram_Md5 = _ValueCram_Md5
            myInitLogin = _ValueLogin
            myInitPlain = _ValuePlain

            Me.chkKerberos.Checked = _ValueKerberos
            Me.chkNTLMv1.Checked = _ValueNtlm_v1
            Me.chkDIGEST_MD5.Checked = _ValueDigest_Md5
            Me.chkCRAM_MD5.Checked = _ValueCram_Md5
            Me.chkLOGIN.Checked = _ValueLogin
            Me.chkPLAIN.Checked = _ValuePlain
        End Sub

        '==========================================================================================
        ' Name:GetData
        ' Note:旧GUI側に設定データを戻す処理
        ' Param:OUT _ValueKerberos
        '       OUT _ValueNtlm_v1
        '       OUT _ValueDigest_Md5
        '       OUT _ValueCram_Md5
        '       OUT  _ValueLogin
        '       OUT  _ValuePlain
        '==========================================================================================
        Public Sub GetData(ByRef _ValueKerberos As Boolean, _
                           ByRef _ValueNtlm_v1 As Boolean, _
                           ByRef _ValueDigest_Md5 As Boolean, _
                           ByRef _ValueCram_Md5 As Boolean, _
                           ByRef _ValueLogin As Boolean, _
                           ByRef _ValuePlain As Boolean)
            ' A disabled control returns the values from SetData, not the check boxes.
            If Me.Enabled Then
                _ValueKerberos = Me.chkKerberos.Checked
                _ValueNtlm_v1 = Me.chkNTLMv1.Checked
                _ValueDigest_Md5 = Me.chkDIGEST_MD5.Checked
                _ValueCram_Md5 = Me.chkCRAM_MD5.Checked
                _ValueLogin = Me.chkLOGIN.Checked
                _ValuePlain = Me.chkPLAIN.Checked
            Else
                _ValueKerberos = myInitKerberos
                _ValueNtlm_v1 = myInitNtlm_v1
                _ValueDigest_Md5 = myInitDigest_Md5
                _ValueCram_Md5 = myInitCram_Md5
                _ValueLogin = myInitLogin
                _ValuePlain = myInitPlain
            End If
        End Sub

        '==========================================================================================
        ' Name:CreateValueList
        ' Note:欠損のない設定データを生成する処理
        ' Param:IN  _ValueKerberos
        '       IN  _ValueNtlm_v1
        '       IN  _ValueDigest_Md5
        '       IN  _ValueCram_Md5
        '       IN  _ValueLogin
        '       IN  _ValuePlain
        ' Return:String
        '==========================================================================================
        Public Function CreateValueList(ByVal _ValueKerberos As Boolean, _
                                        ByVal _ValueNtlm_v1 As Boolean, _
                                        ByVal _ValueDigest_Md5 As Boolean, _
                                        ByVal _ValueCram_Md5 As Boolean, _
                                        ByVal _ValueLogin As Boolean, _
                                        ByVal _ValuePlain As Boolean) As String
            ' The order is fixed: Kerberos, NTLM v1, DIGEST-MD5, CRAM-MD5, LOGIN, PLAIN. Only
            ' Kerberos and PLAIN on gives "True,False,False,False,False,True".
            Return _ValueKerberos.ToString() & "," & _
                _ValueNtlm_v1.ToString() & "," & _
                _ValueDigest_Md5.ToString() & "," & _
                _ValueCram_Md5.ToString() & "," & _
                _ValueLogin.ToString() & "," & _
                _ValuePlain.ToString()
        End Function

        '==========================================================================================
        ' Name:GetValue
        ' Note:現在設定されている元データ文字列を返します
        ' Return:String
        '==========================================================================================
        Public Function GetValue() As String
            If Me.Enabled Then
                Return CreateValueList(Me.chkKerberos.Checked, _
                                       Me.chkNTLMv1.Checked, _
                                       Me.chkDIGEST_MD5.Checked, _
                                       Me.chkCRAM_MD5.Checked, _
                                       Me.chkLOGIN.Checked, _
                                       Me.chkPLAIN.Checked)
            Else
                Return CreateValueList(myInitKerberos, _
                                       myInitNtlm_v1, _
                                       myInitDigest_Md5, _
                                        myInitCram_Md5,
                                        myInitLogin,
                                        myInitPlain)
            End If
        End Function

        '==========================================================================================
        ' Name:GetText
        ' Note:TreeにDispするテキストを作成するメソッド
        ' Return:ValueList
        '==========================================================================================
        Public Function GetText() As String
            ' Lists the titles of the checked methods in the same fixed order. If none are
            ' checked, the result is an empty string.
            If Me.Enabled Or GetDoDispValueOnSpread(myDispSpread) Then
                Dim Text As String = ""

                If Me.chkKerberos.Checked Then
                    Text &= myKerberosTitle
                End If
                If Me.chkNTLMv1.Checked Then
                    ' A comma goes only between titles, with no leading comma and no space, e.g.
                    ' "<Kerberos title>,<PLAIN title>".
                    If Text.Length > 0 Then
                        Text &= ","
                    End If
                    Text &= myNtlm_v1Title
                End If
                If Me.chkDIGEST_MD5.Checked Then
                    If Text.Length > 0 Then
                        Text &= ","
                    End If
                    Text &= myDigest_Md5Title
                End If
                If Me.chkCRAM_MD5.Checked Then
                    If Text.Length > 0 Then
                        Text &= ","
                    End If
                    Text &= myCram_Md5Title
                End If
                If Me.chkLOGIN.Checked Then
                    If Text.Length > 0 Then
                        Text &= ","
                    End If
                    Text &= myLoginTitle
                End If
                If Me.chkPLAIN.Checked Then
                    If Text.Length > 0 Then
                        Text &= ","
                    End If
                    Text &= myPlainTitle
                End If

                Return Text
            Else
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        Private Sub chkKerberos_CheckedChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles chkKerberos.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkNTLMv1_CheckedChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles chkNTLMv1.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkDIGEST_MD5_CheckedChanged(ByVal sender As System.Object, _
                                                 ByVal e As System.EventArgs) _
                                                 Handles chkDIGEST_MD5.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkCRAM_MD5_CheckedChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles chkCRAM_MD5.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkLOGIN_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkLOGIN.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkPLAIN_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkPLAIN.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region " Privateと項目項目へのアクセス "

        Private myParameterInfo As CParameterInfo
        Private myDispSpread As Common.CConst.DoDispValueOnSpread

        Private myInitKerberos As Boolean
        Private myInitNtlm_v1 As Boolean
        Private myInitDigest_Md5 As Boolean
        Private myInitCram_Md5 As Boolean
        Private myInitLogin As Boolean
        Private myInitPlain As Boolean

        Private myKerberosTitle As String
        Private myNtlm_v1Title As String
        Private myDigest_Md5Title As String
        Private myCram_Md5Title As String
        Private myLoginTitle As String
        Private myPlainTitle As String

        '==========================================================================================
        '<summary>
        'colntrolのイネーブルを設定する
        '</summary>
        '==========================================================================================

        Private Sub SetControlEnable()
            ' Only the NTLM v1, DIGEST-MD5 and CRAM-MD5 boxes are disabled, and their Checked
            ' state stays as loaded. A method that is already on therefore stays on in GetData,
            ' GetValue and GUIToObject. Nothing is re-enabled when FIPS mode is off.
            If (myIsFipsMode) Then
                Me.chkNTLMv1.Enabled = False
                Me.chkDIGEST_MD5.Enabled = False
                Me.chkCRAM_MD5.Enabled = False
            End If
        End Sub

#End Region

    End Class
End Namespace
