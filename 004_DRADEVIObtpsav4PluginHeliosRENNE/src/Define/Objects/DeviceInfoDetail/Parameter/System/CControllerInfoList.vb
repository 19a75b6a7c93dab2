Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.System
    ''' <summary>
    ''' Definition items of ControllerInfoList (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CControllerInfoList

        Public Function Copy() As CControllerInfoList
            Dim objCopy As New CControllerInfoList
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CControllerInfoList) As Boolean
            Return True
        End Function
    End Class
End Namespace
