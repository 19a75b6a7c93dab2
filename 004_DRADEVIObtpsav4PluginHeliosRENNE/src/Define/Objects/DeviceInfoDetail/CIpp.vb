' Holds the ten IPP definition items and supports copying and comparing them as one object. Three
' of the items are nested holders for authentication, operations and printer URIs. Copy hands each
' member to its own Copy, and the typed Equals checks the ten members in declaration order until
' one differs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of Ipp (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CIpp
        Public Property Enable As New CDefineItem
        Public Property PrinterName As New CDefineItem
        Public Property Location As New CDefineItem
        Public Property Info As New CDefineItem
        Public Property AcceptingJob As New CDefineItem
        ''' <summary>
        ''' The three nested holders are copied and compared only through their own Copy and Equals,
        ''' so their depth is whatever those classes provide.
        ''' </summary>
        Public Property IppAuthentication As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.Ipp.CIppAuthentication
        Public Property OperationList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.Ipp.COperationList
        Public Property PrinterUriList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.Ipp.CPrinterUriList
        Public Property IppSslSetting As New CDefineItem
        Public Property HTTPVersionSetting As New CDefineItem

        Public Function Copy() As CIpp
            Dim objCopy As New CIpp
            objCopy.Enable = Me.Enable.Copy()
            objCopy.PrinterName = Me.PrinterName.Copy()
            objCopy.Location = Me.Location.Copy()
            objCopy.Info = Me.Info.Copy()
            objCopy.AcceptingJob = Me.AcceptingJob.Copy()
            objCopy.IppAuthentication = Me.IppAuthentication.Copy()
            objCopy.OperationList = Me.OperationList.Copy()
            objCopy.PrinterUriList = Me.PrinterUriList.Copy()
            objCopy.IppSslSetting = Me.IppSslSetting.Copy()
            objCopy.HTTPVersionSetting = Me.HTTPVersionSetting.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Returns False as soon as a member differs. For example, it stops at OperationList, the
        ''' seventh check, without comparing PrinterUriList or the two items after it. objInfo must
        ''' not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CIpp) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.PrinterName.Equals(objInfo.PrinterName) = False Then Return False
            If Me.Location.Equals(objInfo.Location) = False Then Return False
            If Me.Info.Equals(objInfo.Info) = False Then Return False
            If Me.AcceptingJob.Equals(objInfo.AcceptingJob) = False Then Return False
            If Me.IppAuthentication.Equals(objInfo.IppAuthentication) = False Then Return False
            If Me.OperationList.Equals(objInfo.OperationList) = False Then Return False
            If Me.PrinterUriList.Equals(objInfo.PrinterUriList) = False Then Return False
            If Me.IppSslSetting.Equals(objInfo.IppSslSetting) = False Then Return False
            If Me.HTTPVersionSetting.Equals(objInfo.HTTPVersionSetting) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
