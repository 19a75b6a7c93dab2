' Describes the definition items of the Windows network area. It has plain items for workgroup,
' host, comment, direct hosting and browsing, two nested groups for SMB server settings and
' printing, and two groups declared in the Parameter.WindowsNetwork namespace. Copy builds a new
' instance and refills every member from that member's own Copy. Equals compares the nine members
' in declaration order and ends at the first mismatch. Both methods descend into the nested
' groups, so a clone or a detected difference reaches down to the CDefineItem leaves.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of WindowsNetwork (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CWindowsNetwork
        Public Property WorkGroup As New CDefineItem
        Public Property Host As New CDefineItem
        Public Property Comment As New CDefineItem
        ''' <summary>
        ''' ScanFunction and Wins take their types from the Parameter.WindowsNetwork namespace. They
        ''' depend on those types providing matching Copy and typed Equals methods.
        ''' </summary>
        Public Property ScanFunction As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork.CScanFunction
        Public Property SmbServerCommon As New CSmbServerCommon
        Public Property PrintFunction As New CPrintFunction
        Public Property Wins As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork.CWins
        Public Property DirectHosting As New CDefineItem
        ''' <summary>
        ''' This is the last item Equals compares, so a difference here is found only after every
        ''' other member matches.
        ''' </summary>
        Public Property SmbBrowsing As New CDefineItem

        ''' <summary>
        ''' Definition items of SmbServerCommon (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CSmbServerCommon
            ''' <summary>
            ''' This is the only item in the group, so its Copy and Equals reduce to handling this
            ''' one item.
            ''' </summary>
            Public Property SmbMsgSigningSetting As New CDefineItem

            Public Function Copy() As CSmbServerCommon
                Dim objCopy As New CSmbServerCommon
                objCopy.SmbMsgSigningSetting = Me.SmbMsgSigningSetting.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CSmbServerCommon) As Boolean
                If Me.SmbMsgSigningSetting.Equals(objInfo.SmbMsgSigningSetting) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of PrintFunction (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CPrintFunction
            Public Property Enable As New CDefineItem
            ''' <summary>
            ''' A list definition declared in Parameter.WindowsNetwork. The print group's Equals
            ''' turns False when either Enable or this list differs.
            ''' </summary>
            Public Property SmbPrinterList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork.CSmbPrinterList

            Public Function Copy() As CPrintFunction
                Dim objCopy As New CPrintFunction
                objCopy.Enable = Me.Enable.Copy()
                objCopy.SmbPrinterList = Me.SmbPrinterList.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CPrintFunction) As Boolean
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                If Me.SmbPrinterList.Equals(objInfo.SmbPrinterList) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' SmbServerCommon and PrintFunction are cloned by the nested classes above, while
        ''' ScanFunction and Wins are cloned by their external types.
        ''' </summary>
        Public Function Copy() As CWindowsNetwork
            Dim objCopy As New CWindowsNetwork
            objCopy.WorkGroup = Me.WorkGroup.Copy()
            objCopy.Host = Me.Host.Copy()
            objCopy.Comment = Me.Comment.Copy()
            objCopy.ScanFunction = Me.ScanFunction.Copy()
            objCopy.SmbServerCommon = Me.SmbServerCommon.Copy()
            objCopy.PrintFunction = Me.PrintFunction.Copy()
            objCopy.Wins = Me.Wins.Copy()
            objCopy.DirectHosting = Me.DirectHosting.Copy()
            objCopy.SmbBrowsing = Me.SmbBrowsing.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Example: two objects that are equal everywhere except SmbBrowsing run all eight earlier
        ''' checks, including both nested and both external groups, before the last line returns
        ''' False.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CWindowsNetwork) As Boolean
            If Me.WorkGroup.Equals(objInfo.WorkGroup) = False Then Return False
            If Me.Host.Equals(objInfo.Host) = False Then Return False
            If Me.Comment.Equals(objInfo.Comment) = False Then Return False
            If Me.ScanFunction.Equals(objInfo.ScanFunction) = False Then Return False
            If Me.SmbServerCommon.Equals(objInfo.SmbServerCommon) = False Then Return False
            If Me.PrintFunction.Equals(objInfo.PrintFunction) = False Then Return False
            If Me.Wins.Equals(objInfo.Wins) = False Then Return False
            If Me.DirectHosting.Equals(objInfo.DirectHosting) = False Then Return False
            If Me.SmbBrowsing.Equals(objInfo.SmbBrowsing) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
