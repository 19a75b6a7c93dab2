' Wraps one PfsInfoList definition group from the TcpipGeneral namespace, giving it the same Copy
' and typed Equals shape as the other groups. Both methods reduce to the matching call on that
' single member.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Definition items of CorrespondencePartAddress (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CCorrespondencePartAddress
        Public Property PfsInfoList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CPfsInfoList

        Public Function Copy() As CCorrespondencePartAddress
            Dim objCopy As New CCorrespondencePartAddress
            objCopy.PfsInfoList = Me.PfsInfoList.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' The result equals PfsInfoList's own Equals on the two lists. Passing Nothing throws
        ''' NullReferenceException.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CCorrespondencePartAddress) As Boolean
            If Me.PfsInfoList.Equals(objInfo.PfsInfoList) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
