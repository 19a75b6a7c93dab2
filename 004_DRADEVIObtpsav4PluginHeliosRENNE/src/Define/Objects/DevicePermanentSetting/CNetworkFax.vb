' Groups the network fax definition items into a tree. Report holds one error item.
' NetworkFaxSetting holds Type, CompressMono and a nested CSipFax with IpAddress and PortNo. Each
' class offers Copy, which rebuilds the tree through every child's Copy, and a typed Equals, which
' walks the same children in declaration order and stops at the first difference. Every property
' starts as a new instance, so a fresh object has no Nothing members.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of NetworkFax (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CNetworkFax
        ''' <summary>
        ''' A new property needs matching lines in Copy and Equals. If it is left out of Copy, the
        ''' copy keeps a fresh default item instead of the source's. If it is left out of Equals,
        ''' comparison ignores it.
        ''' </summary>
        Public Property Report As New CReport
        Public Property NetworkFaxSetting As New CNetworkFaxSetting

        ''' <summary>
        ''' Definition items of Report (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CReport
            Public Property NetworkFaxError As New CDefineItem

            Public Function Copy() As CReport
                Dim objCopy As New CReport
                objCopy.NetworkFaxError = Me.NetworkFaxError.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Overloads only adds a typed overload. A call whose argument is typed Object still
            ''' reaches Object.Equals, which is not overridden here, so it compares references.
            ''' objInfo must not be Nothing, or reading its member throws.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CReport) As Boolean
                If Me.NetworkFaxError.Equals(objInfo.NetworkFaxError) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of NetworkFaxSetting (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CNetworkFaxSetting
            Public Property Type As New CDefineItem
            Public Property SipFax As New CSipFax
            Public Property CompressMono As New CDefineItem

            ''' <summary>
            ''' Definition items of SipFax (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CSipFax
                Public Property IpAddress As New CDefineItem
                Public Property PortNo As New CDefineItem

                Public Function Copy() As CSipFax
                    Dim objCopy As New CSipFax
                    objCopy.IpAddress = Me.IpAddress.Copy()
                    objCopy.PortNo = Me.PortNo.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CSipFax) As Boolean
                    If Me.IpAddress.Equals(objInfo.IpAddress) = False Then Return False
                    If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
                    Return True
                End Function
            End Class

            Public Function Copy() As CNetworkFaxSetting
                Dim objCopy As New CNetworkFaxSetting
                objCopy.Type = Me.Type.Copy()
                objCopy.SipFax = Me.SipFax.Copy()
                objCopy.CompressMono = Me.CompressMono.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Example: two settings differ only in SipFax.PortNo. Type compares equal, then
            ''' CSipFax.Equals finds IpAddress equal and PortNo not and returns False. This method
            ''' then returns False without comparing CompressMono.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CNetworkFaxSetting) As Boolean
                If Me.Type.Equals(objInfo.Type) = False Then Return False
                If Me.SipFax.Equals(objInfo.SipFax) = False Then Return False
                If Me.CompressMono.Equals(objInfo.CompressMono) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' The new instance's default items are replaced, so the result holds what the children's
        ''' Copy calls return. A property set to Nothing on the source makes this throw.
        ''' </summary>
        Public Function Copy() As CNetworkFax
            Dim objCopy As New CNetworkFax
            objCopy.Report = Me.Report.Copy()
            objCopy.NetworkFaxSetting = Me.NetworkFaxSetting.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CNetworkFax) As Boolean
            If Me.Report.Equals(objInfo.Report) = False Then Return False
            If Me.NetworkFaxSetting.Equals(objInfo.NetworkFaxSetting) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
