Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' An on/off setting with a value that belongs to it (e.g. manual staple priority and its start
    ''' time), as UCtlAdminCheckText; the value stays editable whatever the check box.
    ''' </summary>
    Public Class UCtlAdminTextAndCheck
        Inherits UCtlAdminCheckText

        Public Overloads Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                                         ByVal enmControlType As PsaInputText.ControlType, _
                                         ByRef objToolTip As ToolTip, _
                                         ByVal objParameterInfo As CParameterInfo, _
                                         ByVal strOnMessage As String, _
                                         ByVal strOffMessage As String, _
                                         ByVal strDisableValue As String)
            MyBase.InitControl(objDefineItem, enmControlType, objToolTip, objParameterInfo, strOnMessage, strOffMessage, strDisableValue, _
                               Common.CConst.DoControlEnable.No, Common.CConst.IsReadOnly.No)
        End Sub

    End Class

End Namespace
