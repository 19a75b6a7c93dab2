' Groups nine definition items for general contact details, such as site name, help and corporate
' links, phone number and email address. Copy creates a new instance and refills each of the nine
' slots from that item's own Copy. Equals compares the same nine items in declaration order.
' Because every property starts as a new CDefineItem, both methods work on a freshly constructed
' object.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.System
    ''' <summary>
    ''' Definition items of GeneralContact (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CGeneralContact
        Public Property SiteName As New CDefineItem
        Public Property Info As New CDefineItem
        Public Property ProductHelpUrl As New CDefineItem
        Public Property CorpUrl As New CDefineItem
        Public Property SupplyInfo As New CDefineItem
        Public Property PhoneNumber As New CDefineItem
        Public Property EmailAddress As New CDefineItem
        Public Property UtilityLink As New CDefineItem
        Public Property OnlineHelpUrl As New CDefineItem

        ''' <summary>
        ''' Adding an item to this class needs a matching line here and in Equals. Without it,
        ''' clones leave the new item at its initializer value and comparisons ignore it.
        ''' </summary>
        Public Function Copy() As CGeneralContact
            Dim objCopy As New CGeneralContact
            objCopy.SiteName = Me.SiteName.Copy()
            objCopy.Info = Me.Info.Copy()
            objCopy.ProductHelpUrl = Me.ProductHelpUrl.Copy()
            objCopy.CorpUrl = Me.CorpUrl.Copy()
            objCopy.SupplyInfo = Me.SupplyInfo.Copy()
            objCopy.PhoneNumber = Me.PhoneNumber.Copy()
            objCopy.EmailAddress = Me.EmailAddress.Copy()
            objCopy.UtilityLink = Me.UtilityLink.Copy()
            objCopy.OnlineHelpUrl = Me.OnlineHelpUrl.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' SiteName is tested first and OnlineHelpUrl last, and the first mismatch returns False.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CGeneralContact) As Boolean
            If Me.SiteName.Equals(objInfo.SiteName) = False Then Return False
            If Me.Info.Equals(objInfo.Info) = False Then Return False
            If Me.ProductHelpUrl.Equals(objInfo.ProductHelpUrl) = False Then Return False
            If Me.CorpUrl.Equals(objInfo.CorpUrl) = False Then Return False
            If Me.SupplyInfo.Equals(objInfo.SupplyInfo) = False Then Return False
            If Me.PhoneNumber.Equals(objInfo.PhoneNumber) = False Then Return False
            If Me.EmailAddress.Equals(objInfo.EmailAddress) = False Then Return False
            If Me.UtilityLink.Equals(objInfo.UtilityLink) = False Then Return False
            If Me.OnlineHelpUrl.Equals(objInfo.OnlineHelpUrl) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
