' Wraps the USB list definition for the box settings and passes Copy and Equals straight through
' to it.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of Box (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CBox
        ''' <summary>
        ''' Global. makes the name resolve from the root namespace, so this is the CUsbList of this
        ''' same namespace wherever the code is read from.
        ''' </summary>
        Public Property UsbList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.CUsbList

        Public Function Copy() As CBox
            Dim objCopy As New CBox
            objCopy.UsbList = Me.UsbList.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CBox) As Boolean
            If Me.UsbList.Equals(objInfo.UsbList) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
