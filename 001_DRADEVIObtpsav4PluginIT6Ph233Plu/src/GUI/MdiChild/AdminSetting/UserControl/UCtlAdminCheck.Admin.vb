Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' Set-up of an on/off admin setting as the admin process classes (Common.Process.CFaxSetting,
    ''' CSleepSetting, ...) do it: the texts of the two states, the parameter info and whether a
    ''' disabled control still shows its value in the list (as plugin 004's control takes them), and
    ''' the check box's tool tip.
    ''' </summary>
    Partial Public Class UCtlAdminCheck

        Private myOnMessage As String
        Private myOffMessage As String
        Private myParameterInfo As CParameterInfo
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes

        Public Sub InitControl(ByVal strOnMessage As String, ByVal strOffMessage As String, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            If objToolTip IsNot Nothing Then
                GUI.UserComponent.CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            End If
        End Sub

    End Class
End Namespace
