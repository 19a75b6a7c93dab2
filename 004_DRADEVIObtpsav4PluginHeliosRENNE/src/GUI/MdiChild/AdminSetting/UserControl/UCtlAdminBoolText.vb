Imports System.Windows.Forms

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' An on/off setting listed with its own texts (enabled / disabled), e.g. the S/MIME condition;
    ''' a check box as UCtlAdminCheck, set up from the setting's definition item.
    ''' </summary>
    Public Class UCtlAdminBoolText
        Inherits UCtlAdminCheck

        ''' <summary>strOnMessage / strOffMessage are the listed texts; the definition item names the check box.</summary>
        Public Overloads Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal strOnMessage As String, ByVal strOffMessage As String, _
                                         ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            Dim objToolTip As ToolTip = Nothing
            MyBase.InitControl(strOnMessage, strOffMessage, objToolTip, objParameterInfo, enmDispSpread)
        End Sub

    End Class

End Namespace
