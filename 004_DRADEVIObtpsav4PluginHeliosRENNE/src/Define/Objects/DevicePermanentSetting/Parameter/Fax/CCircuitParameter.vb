' Describes the definition items for the fax circuit parameters in fifteen properties. Twelve are
' plain CDefineItem. The rest are a nested CCircuitMonitorSound (Enable and three volume items)
' and the COuterTelephone and CVoIPSetting classes of this namespace. Copy builds a new instance
' and fills every property from the matching child's Copy. The typed Equals compares the same
' properties in the same order and returns False at the first one that differs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    ''' <summary>
    ''' Definition items of CircuitParameter (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CCircuitParameter
        Public Property DialType As New CDefineItem
        Public Property ReceiveType As New CDefineItem
        Public Property RingPattern As New CDefineItem
        Public Property NumberOfReceive As New CDefineItem
        Public Property TimeOfReceive As New CDefineItem
        Public Property NumberOfReDial As New CDefineItem
        Public Property IntervalOfReDial As New CDefineItem
        Public Property AutoCircuitChange As New CDefineItem
        ''' <summary>
        ''' Global. and the full namespace make the name resolve from the root, so a same-named type
        ''' nearer in scope cannot capture it. Copying and comparing it use COuterTelephone's own
        ''' methods.
        ''' </summary>
        Public Property OuterTelephone As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.COuterTelephone
        Public Property AnsweringDevice As New CDefineItem
        Public Property CircuitMonitorSound As New CCircuitMonitorSound
        Public Property ManualReceptionV34 As New CDefineItem
        Public Property ExternalPhoneSeparation As New CDefineItem
        Public Property Pausetime As New CDefineItem
        Public Property VoIPSetting As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CVoIPSetting

        ''' <summary>
        ''' Definition items of CircuitMonitorSound (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CCircuitMonitorSound
            ''' <summary>
            ''' An item added here needs the same line in this class's Copy and Equals. Otherwise
            ''' copies get a fresh default item and comparison ignores it.
            ''' </summary>
            Public Property Enable As New CDefineItem
            Public Property ReceiveVolume As New CDefineItem
            Public Property SendVolume As New CDefineItem
            Public Property Volume As New CDefineItem

            Public Function Copy() As CCircuitMonitorSound
                Dim objCopy As New CCircuitMonitorSound
                objCopy.Enable = Me.Enable.Copy()
                objCopy.ReceiveVolume = Me.ReceiveVolume.Copy()
                objCopy.SendVolume = Me.SendVolume.Copy()
                objCopy.Volume = Me.Volume.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Enable, ReceiveVolume, SendVolume and Volume are checked in that order. objInfo must
            ''' not be Nothing.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CCircuitMonitorSound) As Boolean
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                If Me.ReceiveVolume.Equals(objInfo.ReceiveVolume) = False Then Return False
                If Me.SendVolume.Equals(objInfo.SendVolume) = False Then Return False
                If Me.Volume.Equals(objInfo.Volume) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' All fifteen properties are reassigned from the source in declaration order. A property
        ''' set to Nothing on the source makes its Copy call throw.
        ''' </summary>
        Public Function Copy() As CCircuitParameter
            Dim objCopy As New CCircuitParameter
            objCopy.DialType = Me.DialType.Copy()
            objCopy.ReceiveType = Me.ReceiveType.Copy()
            objCopy.RingPattern = Me.RingPattern.Copy()
            objCopy.NumberOfReceive = Me.NumberOfReceive.Copy()
            objCopy.TimeOfReceive = Me.TimeOfReceive.Copy()
            objCopy.NumberOfReDial = Me.NumberOfReDial.Copy()
            objCopy.IntervalOfReDial = Me.IntervalOfReDial.Copy()
            objCopy.AutoCircuitChange = Me.AutoCircuitChange.Copy()
            objCopy.OuterTelephone = Me.OuterTelephone.Copy()
            objCopy.AnsweringDevice = Me.AnsweringDevice.Copy()
            objCopy.CircuitMonitorSound = Me.CircuitMonitorSound.Copy()
            objCopy.ManualReceptionV34 = Me.ManualReceptionV34.Copy()
            objCopy.ExternalPhoneSeparation = Me.ExternalPhoneSeparation.Copy()
            objCopy.Pausetime = Me.Pausetime.Copy()
            objCopy.VoIPSetting = Me.VoIPSetting.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Example: if only VoIPSetting differs, fourteen checks pass and CVoIPSetting.Equals
        ''' decides the result. This is an Overloads method, so an argument typed Object goes to
        ''' Object.Equals and compares references instead.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CCircuitParameter) As Boolean
            If Me.DialType.Equals(objInfo.DialType) = False Then Return False
            If Me.ReceiveType.Equals(objInfo.ReceiveType) = False Then Return False
            If Me.RingPattern.Equals(objInfo.RingPattern) = False Then Return False
            If Me.NumberOfReceive.Equals(objInfo.NumberOfReceive) = False Then Return False
            If Me.TimeOfReceive.Equals(objInfo.TimeOfReceive) = False Then Return False
            If Me.NumberOfReDial.Equals(objInfo.NumberOfReDial) = False Then Return False
            If Me.IntervalOfReDial.Equals(objInfo.IntervalOfReDial) = False Then Return False
            If Me.AutoCircuitChange.Equals(objInfo.AutoCircuitChange) = False Then Return False
            If Me.OuterTelephone.Equals(objInfo.OuterTelephone) = False Then Return False
            If Me.AnsweringDevice.Equals(objInfo.AnsweringDevice) = False Then Return False
            If Me.CircuitMonitorSound.Equals(objInfo.CircuitMonitorSound) = False Then Return False
            If Me.ManualReceptionV34.Equals(objInfo.ManualReceptionV34) = False Then Return False
            If Me.ExternalPhoneSeparation.Equals(objInfo.ExternalPhoneSeparation) = False Then Return False
            If Me.Pausetime.Equals(objInfo.Pausetime) = False Then Return False
            If Me.VoIPSetting.Equals(objInfo.VoIPSetting) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
