Imports System.Reflection

Namespace GUI.MdiChild.AdminSetting.Common
    ''' <summary>
    ''' The screen's process class (Common.Process.*, picked by the screen's class name), which
    ''' does the per-screen work of an admin screen: set up its editors (InitControl), say which
    ''' control holds a setting (GetControl), its value and shown text (GetDisplayData,
    ''' GetDisplayValue), show its editor (VisibleTargetPanel) and write the editors into the
    ''' device data (GUIToObject). A screen without a process class is driven by the control
    ''' named as the setting (the rest of CControl).
    ''' </summary>
    Partial Public Class CControl

        Private myProcessDevice As DataObjectV751.CDevice

        ''' <summary>
        ''' Calls the process class's Shared method strMethod, each parameter given by its type:
        ''' the parameter info, the screen for a Control, objSetting for a CDeviceAdminSetting, the
        ''' type and the device. False when the screen has no process class or that class has no such method.
        ''' </summary>
        Private Function InvokeProcess(ByVal strMethod As String, ByVal objSetting As DataObjectV751.Device.CDeviceAdminSetting, _
                                       ByVal enmType As CConst.TypeAdminSetting, ByVal objDevice As DataObjectV751.CDevice, ByRef objResult As Object) As Boolean
            Dim objProcessType As Type = GetProcessType(myForm.GetType().Name)
            If objProcessType Is Nothing Then
                Return False
            End If
            If objDevice IsNot Nothing Then
                myProcessDevice = objDevice
            End If
            Dim objMethod As MethodInfo = objProcessType.GetMethod(strMethod, BindingFlags.Public Or BindingFlags.Static)
            If objMethod Is Nothing Then
                Return False
            End If
            Dim aryParameter() As ParameterInfo = objMethod.GetParameters()
            Dim aryArgument(aryParameter.Length - 1) As Object
            For intIndex As Integer = 0 To aryParameter.Length - 1
                Dim objType As Type = aryParameter(intIndex).ParameterType
                If objType.IsByRef Then
                    objType = objType.GetElementType()
                End If
                If objType Is GetType(CParameterInfo) Then
                    aryArgument(intIndex) = myParameterInfo
                ElseIf GetType(System.Windows.Forms.Control).IsAssignableFrom(objType) Then
                    aryArgument(intIndex) = myForm
                ElseIf objType Is GetType(DataObjectV751.Device.CDeviceAdminSetting) Then
                    aryArgument(intIndex) = objSetting
                ElseIf objType Is GetType(CConst.TypeAdminSetting) Then
                    aryArgument(intIndex) = enmType
                ElseIf objType Is GetType(DataObjectV751.CDevice) Then
                    aryArgument(intIndex) = myProcessDevice
                End If
            Next
            Try
                objResult = objMethod.Invoke(Nothing, aryArgument)
            Catch ex As TargetInvocationException
                Throw ex.InnerException
            End Try
            Return True
        End Function

        ''' <summary>The process class of a screen (by the screen's class name); Nothing for a screen without one.</summary>
        Private Shared Function GetProcessType(ByVal strScreen As String) As Type
            Select Case strScreen
                Case "MfpFaxSetting" : Return GetType(Process.CFaxSetting)
                Case "MfpMultiLineSetting2" : Return GetType(Process.Fax.CMultiLineSetting2)
                Case "MfpEmailSmtpSetting" : Return GetType(Process.Network.CEmailSmtpSetting)
                Case "MfpSleepSetting" : Return GetType(Process.PowerManage.CSleepSetting)
                Case Else
                    Return Nothing
            End Select
        End Function

    End Class
End Namespace
