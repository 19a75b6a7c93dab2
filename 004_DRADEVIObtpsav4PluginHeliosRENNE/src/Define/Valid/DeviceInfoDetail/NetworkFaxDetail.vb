' Declares a validator class for network fax details that inherits CommonCheck but adds no
' members.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant

Namespace Define.Valid.DeviceInfoDetail
    Public Class NetworkFaxDetail
        Inherits CommonCheck

    End Class
End Namespace
