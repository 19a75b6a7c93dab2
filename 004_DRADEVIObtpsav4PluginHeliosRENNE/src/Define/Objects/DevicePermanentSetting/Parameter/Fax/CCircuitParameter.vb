Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    ''' <summary>
    ''' Definition items of CircuitParameter (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CCircuitParameter
        Public Property DialType As New CDefineItem
        Public Property RingPattern As New CDefineItem
        Public Property NumberOfReceive As New CDefineItem
        Public Property TimeOfReceive As New CDefineItem
        Public Property CircuitMonitorSound As New CCircuitMonitorSound
        Public Property Pausetime As New CDefineItem

        ''' <summary>
        ''' Definition items of CircuitMonitorSound (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CCircuitMonitorSound
            Public Property Enable As New CDefineItem

            Public Function Copy() As CCircuitMonitorSound
                Dim objCopy As New CCircuitMonitorSound
                objCopy.Enable = Me.Enable.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CCircuitMonitorSound) As Boolean
                If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                Return True
            End Function
        End Class

        Public Function Copy() As CCircuitParameter
            Dim objCopy As New CCircuitParameter
            objCopy.DialType = Me.DialType.Copy()
            objCopy.RingPattern = Me.RingPattern.Copy()
            objCopy.NumberOfReceive = Me.NumberOfReceive.Copy()
            objCopy.TimeOfReceive = Me.TimeOfReceive.Copy()
            objCopy.CircuitMonitorSound = Me.CircuitMonitorSound.Copy()
            objCopy.Pausetime = Me.Pausetime.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CCircuitParameter) As Boolean
            If Me.DialType.Equals(objInfo.DialType) = False Then Return False
            If Me.RingPattern.Equals(objInfo.RingPattern) = False Then Return False
            If Me.NumberOfReceive.Equals(objInfo.NumberOfReceive) = False Then Return False
            If Me.TimeOfReceive.Equals(objInfo.TimeOfReceive) = False Then Return False
            If Me.CircuitMonitorSound.Equals(objInfo.CircuitMonitorSound) = False Then Return False
            If Me.Pausetime.Equals(objInfo.Pausetime) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
