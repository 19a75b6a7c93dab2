Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of RegAppList (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CRegAppList

        Public Function Copy() As CRegAppList
            Dim objCopy As New CRegAppList
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CRegAppList) As Boolean
            Return True
        End Function
    End Class
End Namespace
