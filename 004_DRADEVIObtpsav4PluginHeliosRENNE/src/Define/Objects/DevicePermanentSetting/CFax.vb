' Describes the fax definition items as a tree of fifteen top-level groups. Eight are classes
' nested in CFax and seven are taken from the Parameter.Fax namespace. Each class declared here
' has a Copy that builds a new instance and fills every property from the source property's Copy.
' Each also has an Equals overload that compares properties in declaration order and stops at the
' first mismatch. A top-level Copy or Equals therefore descends through every group down to the
' individual CDefineItem values, so each class's properties, Copy and Equals must stay in step.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of Fax (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CFax
        ''' <summary>
        ''' The groups written with a Global. path come from the Parameter.Fax namespace. Each must
        ''' provide a parameterless Copy whose result can be assigned back to its property.
        ''' </summary>
        Public Property FaxID As New CFaxID
        Public Property FaxSender As New CFaxSender
        ''' <summary>
        ''' These external groups are copied and compared by the same calls as the nested ones, so
        ''' CFax relies only on their Copy and Equals and not on their fields.
        ''' </summary>
        Public Property Information As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CInformation
        Public Property CircuitParameter As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CCircuitParameter
        Public Property SendReceiveMode As New CSendReceiveMode
        Public Property Pbx As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CPbx
        Public Property Report As New CReport
        Public Property FunctionInfo As New CFunctionInfo
        Public Property Forwarding As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CForwarding
        Public Property DialIn As New CDialIn
        Public Property RemoteOn As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CRemoteOn
        Public Property MemoryReceive As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMemoryReceive
        Public Property Resend As New CResend
        Public Property CloseReceive As New CCloseReceive
        Public Property MultiLinesSetting As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMultiLinesSetting

        ''' <summary>
        ''' Definition items of FaxID (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CFaxID
            ''' <summary>
            ''' The FaxID group holds this single item, and its wrapper class gives it the same Copy
            ''' and Equals shape as the other groups.
            ''' </summary>
            Public Property ID As New CDefineItem

            Public Function Copy() As CFaxID
                Dim objCopy As New CFaxID
                objCopy.ID = Me.ID.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CFaxID) As Boolean
                If Me.ID.Equals(objInfo.ID) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of FaxSender (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CFaxSender
            ''' <summary>
            ''' DefaultVal is a separate item from the list below. Both are copied and compared,
            ''' DefaultVal first.
            ''' </summary>
            Public Property DefaultVal As New CDefineItem
            Public Property FaxSenderInfoList As New CFaxSenderInfoList

            ''' <summary>
            ''' Definition items of FaxSenderInfoList (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CFaxSenderInfoList
                ''' <summary>
                ''' Despite the list name, the class holds one FaxSenderInfo object and no
                ''' collection.
                ''' </summary>
                Public Property FaxSenderInfo As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxSenderInfo

                ''' <summary>
                ''' Copies the single entry through FaxSenderInfo's own Copy.
                ''' </summary>
                Public Function Copy() As CFaxSenderInfoList
                    Dim objCopy As New CFaxSenderInfoList
                    objCopy.FaxSenderInfo = Me.FaxSenderInfo.Copy()
                    Return objCopy
                End Function

                ''' <summary>
                ''' Equal exactly when the single entry is equal.
                ''' </summary>
                Public Overloads Function Equals(ByVal objInfo As CFaxSenderInfoList) As Boolean
                    If Me.FaxSenderInfo.Equals(objInfo.FaxSenderInfo) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Example: CFax.Copy reaches FaxSenderInfo through three calls, CFaxSender.Copy, then
            ''' CFaxSenderInfoList.Copy, then the entry's Copy, and each call wraps the result in a
            ''' new object of its level.
            ''' </summary>
            Public Function Copy() As CFaxSender
                Dim objCopy As New CFaxSender
                objCopy.DefaultVal = Me.DefaultVal.Copy()
                objCopy.FaxSenderInfoList = Me.FaxSenderInfoList.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' A DefaultVal mismatch returns False before the sender list is examined.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CFaxSender) As Boolean
                If Me.DefaultVal.Equals(objInfo.DefaultVal) = False Then Return False
                If Me.FaxSenderInfoList.Equals(objInfo.FaxSenderInfoList) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of SendReceiveMode (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CSendReceiveMode
            ''' <summary>
            ''' Seventeen send and receive settings: fifteen plain items plus the PaperSelect group
            ''' from Parameter.Fax and the nested BoxError group. Copy and Equals handle both groups
            ''' by recursion at their declared position.
            ''' </summary>
            Public Property SendMode As New CDefineItem
            Public Property ReceiveMode As New CDefineItem
            Public Property OutputTray As New CDefineItem
            Public Property PowerSave As New CDefineItem
            Public Property InchPaper As New CDefineItem
            Public Property PaperSelect As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CPaperSelect
            Public Property MinimumMagnification As New CDefineItem
            Public Property PageSplit As New CDefineItem
            Public Property FeedTray As New CDefineItem
            Public Property DeleteAfterPolling As New CDefineItem
            ''' <summary>
            ''' Copies is a definition item and is unrelated to the Copy method.
            ''' </summary>
            Public Property Copies As New CDefineItem
            Public Property Refuse As New CDefineItem
            Public Property DuplexPrint As New CDefineItem
            Public Property BoxError As New CBoxError
            Public Property AddressCheckDisplay As New CDefineItem
            Public Property ProhibitMultiSend As New CDefineItem
            Public Property ReceivePrintPermission As New CDefineItem

            ''' <summary>
            ''' Definition items of BoxError (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CBoxError
                ''' <summary>
                ''' The two BoxError items are copied and compared with Over4Digit first.
                ''' </summary>
                Public Property Over4Digit As New CDefineItem
                Public Property UnregisteredBox As New CDefineItem

                Public Function Copy() As CBoxError
                    Dim objCopy As New CBoxError
                    objCopy.Over4Digit = Me.Over4Digit.Copy()
                    objCopy.UnregisteredBox = Me.UnregisteredBox.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CBoxError) As Boolean
                    If Me.Over4Digit.Equals(objInfo.Over4Digit) = False Then Return False
                    If Me.UnregisteredBox.Equals(objInfo.UnregisteredBox) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' All seventeen properties are reassigned: PaperSelect and BoxError through their
            ''' groups' Copy, the rest through CDefineItem.Copy. The new instance's
            ''' initializer-built items are discarded, so leaving a property out here would make the
            ''' copy hold a fresh default instead of the source value.
            ''' </summary>
            Public Function Copy() As CSendReceiveMode
                Dim objCopy As New CSendReceiveMode
                objCopy.SendMode = Me.SendMode.Copy()
                objCopy.ReceiveMode = Me.ReceiveMode.Copy()
                objCopy.OutputTray = Me.OutputTray.Copy()
                objCopy.PowerSave = Me.PowerSave.Copy()
                objCopy.InchPaper = Me.InchPaper.Copy()
                objCopy.PaperSelect = Me.PaperSelect.Copy()
                objCopy.MinimumMagnification = Me.MinimumMagnification.Copy()
                objCopy.PageSplit = Me.PageSplit.Copy()
                objCopy.FeedTray = Me.FeedTray.Copy()
                objCopy.DeleteAfterPolling = Me.DeleteAfterPolling.Copy()
                ' Reads the Copies item and stores the result of its Copy method. The names do not
                ' collide because Copies is a property of CSendReceiveMode and Copy is a method of
                ' CDefineItem.
                objCopy.Copies = Me.Copies.Copy()
                objCopy.Refuse = Me.Refuse.Copy()
                objCopy.DuplexPrint = Me.DuplexPrint.Copy()
                objCopy.BoxError = Me.BoxError.Copy()
                objCopy.AddressCheckDisplay = Me.AddressCheckDisplay.Copy()
                objCopy.ProhibitMultiSend = Me.ProhibitMultiSend.Copy()
                objCopy.ReceivePrintPermission = Me.ReceivePrintPermission.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Compares in declaration order and returns at the first difference. If SendMode
            ''' differs, one comparison runs; if only ReceivePrintPermission differs, all seventeen
            ''' run, including the recursive PaperSelect and BoxError checks.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CSendReceiveMode) As Boolean
                If Me.SendMode.Equals(objInfo.SendMode) = False Then Return False
                If Me.ReceiveMode.Equals(objInfo.ReceiveMode) = False Then Return False
                If Me.OutputTray.Equals(objInfo.OutputTray) = False Then Return False
                If Me.PowerSave.Equals(objInfo.PowerSave) = False Then Return False
                If Me.InchPaper.Equals(objInfo.InchPaper) = False Then Return False
                If Me.PaperSelect.Equals(objInfo.PaperSelect) = False Then Return False
                If Me.MinimumMagnification.Equals(objInfo.MinimumMagnification) = False Then Return False
                If Me.PageSplit.Equals(objInfo.PageSplit) = False Then Return False
                If Me.FeedTray.Equals(objInfo.FeedTray) = False Then Return False
                If Me.DeleteAfterPolling.Equals(objInfo.DeleteAfterPolling) = False Then Return False
                If Me.Copies.Equals(objInfo.Copies) = False Then Return False
                If Me.Refuse.Equals(objInfo.Refuse) = False Then Return False
                If Me.DuplexPrint.Equals(objInfo.DuplexPrint) = False Then Return False
                If Me.BoxError.Equals(objInfo.BoxError) = False Then Return False
                If Me.AddressCheckDisplay.Equals(objInfo.AddressCheckDisplay) = False Then Return False
                If Me.ProhibitMultiSend.Equals(objInfo.ProhibitMultiSend) = False Then Return False
                If Me.ReceivePrintPermission.Equals(objInfo.ReceivePrintPermission) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of Report (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CReport
            ''' <summary>
            ''' Eleven report items, which Copy and Equals treat as a flat list.
            ''' </summary>
            Public Property CommunicationList As New CDefineItem
            Public Property Result As New CDefineItem
            Public Property Sequential As New CDefineItem
            Public Property TimerReserve As New CDefineItem
            Public Property Confidential As New CDefineItem
            Public Property Board As New CDefineItem
            Public Property RelayResult As New CDefineItem
            Public Property RelayAccept As New CDefineItem
            Public Property PcFaxError As New CDefineItem
            Public Property Broadcast As New CDefineItem
            Public Property ShowSendResult As New CDefineItem

            ''' <summary>
            ''' Every item is replaced with the source item's Copy, so a new report item needs a
            ''' line here and one in Equals.
            ''' </summary>
            Public Function Copy() As CReport
                Dim objCopy As New CReport
                objCopy.CommunicationList = Me.CommunicationList.Copy()
                objCopy.Result = Me.Result.Copy()
                objCopy.Sequential = Me.Sequential.Copy()
                objCopy.TimerReserve = Me.TimerReserve.Copy()
                objCopy.Confidential = Me.Confidential.Copy()
                objCopy.Board = Me.Board.Copy()
                objCopy.RelayResult = Me.RelayResult.Copy()
                objCopy.RelayAccept = Me.RelayAccept.Copy()
                objCopy.PcFaxError = Me.PcFaxError.Copy()
                objCopy.Broadcast = Me.Broadcast.Copy()
                objCopy.ShowSendResult = Me.ShowSendResult.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' The first differing item ends the comparison; objInfo must not be Nothing.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CReport) As Boolean
                If Me.CommunicationList.Equals(objInfo.CommunicationList) = False Then Return False
                If Me.Result.Equals(objInfo.Result) = False Then Return False
                If Me.Sequential.Equals(objInfo.Sequential) = False Then Return False
                If Me.TimerReserve.Equals(objInfo.TimerReserve) = False Then Return False
                If Me.Confidential.Equals(objInfo.Confidential) = False Then Return False
                If Me.Board.Equals(objInfo.Board) = False Then Return False
                If Me.RelayResult.Equals(objInfo.RelayResult) = False Then Return False
                If Me.RelayAccept.Equals(objInfo.RelayAccept) = False Then Return False
                If Me.PcFaxError.Equals(objInfo.PcFaxError) = False Then Return False
                If Me.Broadcast.Equals(objInfo.Broadcast) = False Then Return False
                If Me.ShowSendResult.Equals(objInfo.ShowSendResult) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of FunctionInfo (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CFunctionInfo
            ''' <summary>
            ''' Four plain items plus the nested SendAuthPassword group, which is the last property
            ''' both copied and compared.
            ''' </summary>
            Public Property FCode As New CDefineItem
            Public Property NumberDisplay As New CDefineItem
            Public Property NameDisplay As New CDefineItem
            Public Property Bind As New CDefineItem
            Public Property SendAuthPassword As New CSendAuthPassword

            ''' <summary>
            ''' Definition items of SendAuthPassword (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CSendAuthPassword
                ''' <summary>
                ''' This Password is a separate item from CCloseReceive.Password even though the
                ''' names match, and neither class's Equals looks at the other.
                ''' </summary>
                Public Property Password As New CDefineItem

                ''' <summary>
                ''' Wraps the single Password item in a new group object.
                ''' </summary>
                Public Function Copy() As CSendAuthPassword
                    Dim objCopy As New CSendAuthPassword
                    objCopy.Password = Me.Password.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CSendAuthPassword) As Boolean
                    If Me.Password.Equals(objInfo.Password) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' SendAuthPassword is copied through its own class, so the result gets a new
            ''' CSendAuthPassword rather than sharing the source's.
            ''' </summary>
            Public Function Copy() As CFunctionInfo
                Dim objCopy As New CFunctionInfo
                objCopy.FCode = Me.FCode.Copy()
                objCopy.NumberDisplay = Me.NumberDisplay.Copy()
                objCopy.NameDisplay = Me.NameDisplay.Copy()
                objCopy.Bind = Me.Bind.Copy()
                objCopy.SendAuthPassword = Me.SendAuthPassword.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' The password group is compared last, only after FCode, NumberDisplay, NameDisplay
            ''' and Bind have matched.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CFunctionInfo) As Boolean
                If Me.FCode.Equals(objInfo.FCode) = False Then Return False
                If Me.NumberDisplay.Equals(objInfo.NumberDisplay) = False Then Return False
                If Me.NameDisplay.Equals(objInfo.NameDisplay) = False Then Return False
                If Me.Bind.Equals(objInfo.Bind) = False Then Return False
                If Me.SendAuthPassword.Equals(objInfo.SendAuthPassword) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of DialIn (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CDialIn
            ''' <summary>
            ''' This Enable belongs to the dial-in group; CResend has its own Enable item.
            ''' </summary>
            Public Property Enable As New CDefineItem
            Public Property FaxNo As New CDefineItem
            Public Property TelNo As New CDefineItem
            Public Property PcFaxNo As New CDefineItem

            ''' <summary>
            ''' Replaces all four dial-in items on the new object.
            ''' </summary>
            Public Function Copy() As CDialIn
                Dim objCopy As New CDialIn
                objCopy.Enable = Me.Enable.Copy()
                objCopy.FaxNo = Me.FaxNo.Copy()
                objCopy.TelNo = Me.TelNo.Copy()
                objCopy.PcFaxNo = Me.PcFaxNo.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Returns False at the first of Enable, FaxNo, TelNo and PcFaxNo that differs.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CDialIn) As Boolean
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                If Me.FaxNo.Equals(objInfo.FaxNo) = False Then Return False
                If Me.TelNo.Equals(objInfo.TelNo) = False Then Return False
                If Me.PcFaxNo.Equals(objInfo.PcFaxNo) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of Resend (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CResend
            ''' <summary>
            ''' Two items, Enable then KeepTime, copied and compared in that order.
            ''' </summary>
            Public Property Enable As New CDefineItem
            Public Property KeepTime As New CDefineItem

            Public Function Copy() As CResend
                Dim objCopy As New CResend
                objCopy.Enable = Me.Enable.Copy()
                objCopy.KeepTime = Me.KeepTime.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CResend) As Boolean
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                If Me.KeepTime.Equals(objInfo.KeepTime) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of CloseReceive (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CCloseReceive
            ''' <summary>
            ''' CloseOn comes before Password in both Copy and Equals.
            ''' </summary>
            Public Property CloseOn As New CDefineItem
            Public Property Password As New CDefineItem

            Public Function Copy() As CCloseReceive
                Dim objCopy As New CCloseReceive
                objCopy.CloseOn = Me.CloseOn.Copy()
                objCopy.Password = Me.Password.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CCloseReceive) As Boolean
                If Me.CloseOn.Equals(objInfo.CloseOn) = False Then Return False
                If Me.Password.Equals(objInfo.Password) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Each of the fifteen groups goes through its own Copy, so the result gets a new object
        ''' for every group, whether nested here or from Parameter.Fax. A group added to CFax must
        ''' also be added here, or the copy keeps its freshly initialized default.
        ''' </summary>
        Public Function Copy() As CFax
            Dim objCopy As New CFax
            objCopy.FaxID = Me.FaxID.Copy()
            objCopy.FaxSender = Me.FaxSender.Copy()
            objCopy.Information = Me.Information.Copy()
            objCopy.CircuitParameter = Me.CircuitParameter.Copy()
            objCopy.SendReceiveMode = Me.SendReceiveMode.Copy()
            objCopy.Pbx = Me.Pbx.Copy()
            objCopy.Report = Me.Report.Copy()
            objCopy.FunctionInfo = Me.FunctionInfo.Copy()
            objCopy.Forwarding = Me.Forwarding.Copy()
            objCopy.DialIn = Me.DialIn.Copy()
            objCopy.RemoteOn = Me.RemoteOn.Copy()
            objCopy.MemoryReceive = Me.MemoryReceive.Copy()
            objCopy.Resend = Me.Resend.Copy()
            objCopy.CloseReceive = Me.CloseReceive.Copy()
            objCopy.MultiLinesSetting = Me.MultiLinesSetting.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Walks the fifteen groups in declaration order and returns False as soon as one reports
        ''' unequal. A FaxID difference ends after one group, while a MultiLinesSetting difference
        ''' needs every earlier group to match first. Passing Nothing throws at the first property
        ''' access. This overload is chosen only for a CFax-typed argument; Object-typed calls go to
        ''' Object.Equals.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CFax) As Boolean
            If Me.FaxID.Equals(objInfo.FaxID) = False Then Return False
            If Me.FaxSender.Equals(objInfo.FaxSender) = False Then Return False
            If Me.Information.Equals(objInfo.Information) = False Then Return False
            If Me.CircuitParameter.Equals(objInfo.CircuitParameter) = False Then Return False
            If Me.SendReceiveMode.Equals(objInfo.SendReceiveMode) = False Then Return False
            If Me.Pbx.Equals(objInfo.Pbx) = False Then Return False
            If Me.Report.Equals(objInfo.Report) = False Then Return False
            If Me.FunctionInfo.Equals(objInfo.FunctionInfo) = False Then Return False
            If Me.Forwarding.Equals(objInfo.Forwarding) = False Then Return False
            If Me.DialIn.Equals(objInfo.DialIn) = False Then Return False
            If Me.RemoteOn.Equals(objInfo.RemoteOn) = False Then Return False
            If Me.MemoryReceive.Equals(objInfo.MemoryReceive) = False Then Return False
            If Me.Resend.Equals(objInfo.Resend) = False Then Return False
            If Me.CloseReceive.Equals(objInfo.CloseReceive) = False Then Return False
            If Me.MultiLinesSetting.Equals(objInfo.MultiLinesSetting) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
