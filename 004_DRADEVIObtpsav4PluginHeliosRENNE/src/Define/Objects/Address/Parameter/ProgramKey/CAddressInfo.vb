' Holds the definition items for an address entry, combining plain CDefineItem limits with one
' nested mode object per transmission type. Copy builds a new tree by asking every member to copy
' itself. Equals walks the same members in declared order and stops at the first mismatch. Both
' methods must list the same members. A property added without a line in Copy comes out of a copy
' as the initializer's fresh default, and one left out of Equals is ignored when comparing.
' CWebDavMode is the only mode class declared here; the others are sibling classes, with
' IPAddressFaxMode and IPFaxT38 taken from the Abbr namespace.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of AddressInfo (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAddressInfo
        ''' <summary>
        ''' Every property starts as its own new object through the initializer. Unless a caller
        ''' assigns Nothing, Copy and Equals can call into each member without checks.
        ''' </summary>
        Public Property SendMode As New CDefineItem
        Public Property AbbrNo As New CDefineItem
        ''' <summary>
        ''' The Global-qualified name binds to the ProgramKey class no matter what like-named types
        ''' the imports make reachable.
        ''' </summary>
        Public Property FtpServerMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CFtpServerMode
        Public Property SmbMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CSmbMode
        Public Property BoxMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CBoxMode
        Public Property FaxMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CFaxMode
        Public Property GroupAbbrNo As New CDefineItem
        ''' <summary>
        ''' This property and IPFaxT38 are typed from the Abbr namespace, not ProgramKey, so they
        ''' share their definition classes with that area.
        ''' </summary>
        Public Property IPAddressFaxMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CIPAddressFaxMode
        Public Property SipFaxMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CSipFaxMode
        ''' <summary>
        ''' Unqualified, so it binds to the nested CWebDavMode declared below in this class.
        ''' </summary>
        Public Property WebDavMode As New CWebDavMode
        Public Property EmailMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CEmailMode
        Public Property IfaxMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CIfaxMode
        Public Property IPFaxT38 As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CIPFaxT38

        ''' <summary>
        ''' Definition items of WebDavMode (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CWebDavMode
            ''' <summary>
            ''' Seven flat items. Copy and Equals below list the same seven in the same order.
            ''' </summary>
            Public Property User As New CDefineItem
            Public Property Password As New CDefineItem
            Public Property Folder As New CDefineItem
            Public Property Address As New CDefineItem
            Public Property PortNo As New CDefineItem
            Public Property Proxy As New CDefineItem
            Public Property Ssl As New CDefineItem

            ''' <summary>
            ''' The New CWebDavMode already holds fresh items from its initializers. Each of these
            ''' is then overwritten by the matching source item's Copy, so the copy holds whatever
            ''' CDefineItem.Copy returns.
            ''' </summary>
            Public Function Copy() As CWebDavMode
                Dim objCopy As New CWebDavMode
                objCopy.User = Me.User.Copy()
                objCopy.Password = Me.Password.Copy()
                objCopy.Folder = Me.Folder.Copy()
                objCopy.Address = Me.Address.Copy()
                objCopy.PortNo = Me.PortNo.Copy()
                objCopy.Proxy = Me.Proxy.Copy()
                objCopy.Ssl = Me.Ssl.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Compares the items in declaration order and returns False at the first difference.
            ''' objInfo must not be Nothing, because reading objInfo.User would throw
            ''' NullReferenceException. It overloads Object.Equals rather than overriding it, so a
            ''' call made through an Object reference does not reach this method.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CWebDavMode) As Boolean
                If Me.User.Equals(objInfo.User) = False Then Return False
                If Me.Password.Equals(objInfo.Password) = False Then Return False
                If Me.Folder.Equals(objInfo.Folder) = False Then Return False
                If Me.Address.Equals(objInfo.Address) = False Then Return False
                If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
                If Me.Proxy.Equals(objInfo.Proxy) = False Then Return False
                If Me.Ssl.Equals(objInfo.Ssl) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Each of the thirteen members, including the nested WebDavMode above, is replaced by the
        ''' result of its own Copy. Any new property needs a line here as well.
        ''' </summary>
        Public Function Copy() As CAddressInfo
            Dim objCopy As New CAddressInfo
            objCopy.SendMode = Me.SendMode.Copy()
            objCopy.AbbrNo = Me.AbbrNo.Copy()
            objCopy.FtpServerMode = Me.FtpServerMode.Copy()
            objCopy.SmbMode = Me.SmbMode.Copy()
            objCopy.BoxMode = Me.BoxMode.Copy()
            objCopy.FaxMode = Me.FaxMode.Copy()
            objCopy.GroupAbbrNo = Me.GroupAbbrNo.Copy()
            objCopy.IPAddressFaxMode = Me.IPAddressFaxMode.Copy()
            objCopy.SipFaxMode = Me.SipFaxMode.Copy()
            objCopy.WebDavMode = Me.WebDavMode.Copy()
            objCopy.EmailMode = Me.EmailMode.Copy()
            objCopy.IfaxMode = Me.IfaxMode.Copy()
            objCopy.IPFaxT38 = Me.IPFaxT38.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Checks the same thirteen members in the same order as Copy. For example, two instances
        ''' that differ only in IfaxMode pass the first eleven checks and return False at IfaxMode,
        ''' never reaching IPFaxT38.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAddressInfo) As Boolean
            If Me.SendMode.Equals(objInfo.SendMode) = False Then Return False
            If Me.AbbrNo.Equals(objInfo.AbbrNo) = False Then Return False
            If Me.FtpServerMode.Equals(objInfo.FtpServerMode) = False Then Return False
            If Me.SmbMode.Equals(objInfo.SmbMode) = False Then Return False
            If Me.BoxMode.Equals(objInfo.BoxMode) = False Then Return False
            If Me.FaxMode.Equals(objInfo.FaxMode) = False Then Return False
            If Me.GroupAbbrNo.Equals(objInfo.GroupAbbrNo) = False Then Return False
            If Me.IPAddressFaxMode.Equals(objInfo.IPAddressFaxMode) = False Then Return False
            If Me.SipFaxMode.Equals(objInfo.SipFaxMode) = False Then Return False
            If Me.WebDavMode.Equals(objInfo.WebDavMode) = False Then Return False
            If Me.EmailMode.Equals(objInfo.EmailMode) = False Then Return False
            If Me.IfaxMode.Equals(objInfo.IfaxMode) = False Then Return False
            If Me.IPFaxT38.Equals(objInfo.IPFaxT38) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
