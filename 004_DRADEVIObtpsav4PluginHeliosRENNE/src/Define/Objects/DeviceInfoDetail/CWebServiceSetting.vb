' Describes the definition items of the web-service area as a tree. Three nested groups cover the
' base web service, printing and scanning, and two more groups use types declared elsewhere under
' DeviceInfoDetail. Copy and Equals recurse through that tree: each node hands off to its
' children, and the leaves are CDefineItem instances. Every member is created by an As New
' initializer, so a freshly built object can be copied or compared without Nothing checks. Equals
' stops at the first differing child, in declaration order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of WebServiceSetting (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CWebServiceSetting
        ''' <summary>
        ''' The first three members use the nested types declared below. The last two use types from
        ''' the Parameter.WebService sub-namespace and from DeviceInfoDetail.
        ''' </summary>
        Public Property WebService As New CWebService
        Public Property PrintService As New CPrintService
        Public Property ScanService As New CScanService
        Public Property DistributedScanSetting As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.WebService.CDistributedScanSetting
        Public Property DpwsExtensionSetting As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CDpwsExtensionSetting

        ''' <summary>
        ''' Definition items of WebService (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CWebService
            Public Property EnableSsl As New CDefineItem
            Public Property FriendlyName As New CDefineItem
            Public Property PublicationService As New CDefineItem
            ''' <summary>
            ''' Holds its own CVerificationStrength instance, separate from the one inside
            ''' CWebDavSetting, so the two groups keep and compare their limits independently.
            ''' </summary>
            Public Property VerificationStrength As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CVerificationStrength

            ''' <summary>
            ''' The embedded verification-strength group is cloned through its own Copy, which
            ''' rebuilds all five of its items.
            ''' </summary>
            Public Function Copy() As CWebService
                Dim objCopy As New CWebService
                objCopy.EnableSsl = Me.EnableSsl.Copy()
                objCopy.FriendlyName = Me.FriendlyName.Copy()
                objCopy.PublicationService = Me.PublicationService.Copy()
                objCopy.VerificationStrength = Me.VerificationStrength.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' For example, two instances that differ only in the CN limit inside
            ''' VerificationStrength pass the first three checks and fail at the last one.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CWebService) As Boolean
                If Me.EnableSsl.Equals(objInfo.EnableSsl) = False Then Return False
                If Me.FriendlyName.Equals(objInfo.FriendlyName) = False Then Return False
                If Me.PublicationService.Equals(objInfo.PublicationService) = False Then Return False
                If Me.VerificationStrength.Equals(objInfo.VerificationStrength) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of PrintService (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CPrintService
            ''' <summary>
            ''' The print and scan groups share the Enable and PlaceName item names, but they are
            ''' separate types, so their limits are kept and compared independently.
            ''' </summary>
            Public Property Enable As New CDefineItem
            Public Property PrinterName As New CDefineItem
            Public Property PlaceName As New CDefineItem
            Public Property PrinterInfo As New CDefineItem
            Public Property WsdPrint As New CDefineItem

            Public Function Copy() As CPrintService
                Dim objCopy As New CPrintService
                objCopy.Enable = Me.Enable.Copy()
                objCopy.PrinterName = Me.PrinterName.Copy()
                objCopy.PlaceName = Me.PlaceName.Copy()
                objCopy.PrinterInfo = Me.PrinterInfo.Copy()
                objCopy.WsdPrint = Me.WsdPrint.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CPrintService) As Boolean
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                If Me.PrinterName.Equals(objInfo.PrinterName) = False Then Return False
                If Me.PlaceName.Equals(objInfo.PlaceName) = False Then Return False
                If Me.PrinterInfo.Equals(objInfo.PrinterInfo) = False Then Return False
                If Me.WsdPrint.Equals(objInfo.WsdPrint) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of ScanService (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CScanService
            Public Property Enable As New CDefineItem
            Public Property ScannerName As New CDefineItem
            Public Property PlaceName As New CDefineItem
            Public Property ScannerInfo As New CDefineItem
            ''' <summary>
            ''' TimeOut exists only on the scan side, just as WsdPrint exists only in the print
            ''' group.
            ''' </summary>
            Public Property TimeOut As New CDefineItem

            Public Function Copy() As CScanService
                Dim objCopy As New CScanService
                objCopy.Enable = Me.Enable.Copy()
                objCopy.ScannerName = Me.ScannerName.Copy()
                objCopy.PlaceName = Me.PlaceName.Copy()
                objCopy.ScannerInfo = Me.ScannerInfo.Copy()
                objCopy.TimeOut = Me.TimeOut.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CScanService) As Boolean
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                If Me.ScannerName.Equals(objInfo.ScannerName) = False Then Return False
                If Me.PlaceName.Equals(objInfo.PlaceName) = False Then Return False
                If Me.ScannerInfo.Equals(objInfo.ScannerInfo) = False Then Return False
                If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Replaces all five groups with the results of their own Copy methods. For the two
        ''' externally declared groups, how deep the clone goes depends on their Copy
        ''' implementations.
        ''' </summary>
        Public Function Copy() As CWebServiceSetting
            Dim objCopy As New CWebServiceSetting
            objCopy.WebService = Me.WebService.Copy()
            objCopy.PrintService = Me.PrintService.Copy()
            objCopy.ScanService = Me.ScanService.Copy()
            objCopy.DistributedScanSetting = Me.DistributedScanSetting.Copy()
            objCopy.DpwsExtensionSetting = Me.DpwsExtensionSetting.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' The nested groups are compared first and the two external groups last, and the first
        ''' False ends the walk. Passing Nothing throws NullReferenceException at
        ''' objInfo.WebService.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CWebServiceSetting) As Boolean
            If Me.WebService.Equals(objInfo.WebService) = False Then Return False
            If Me.PrintService.Equals(objInfo.PrintService) = False Then Return False
            If Me.ScanService.Equals(objInfo.ScanService) = False Then Return False
            ' DistributedScanSetting is reached only when all three nested groups compare equal.
            If Me.DistributedScanSetting.Equals(objInfo.DistributedScanSetting) = False Then Return False
            If Me.DpwsExtensionSetting.Equals(objInfo.DpwsExtensionSetting) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
