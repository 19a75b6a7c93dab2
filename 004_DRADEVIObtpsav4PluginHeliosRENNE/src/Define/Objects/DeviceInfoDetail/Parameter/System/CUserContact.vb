' Holds four definition items for user contact details and provides a clone and a typed
' comparison. Copy fills a new instance from each item's own Copy. Equals checks Contact, Name,
' Location and InternalNumber in that order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.System
    ''' <summary>
    ''' Definition items of UserContact (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CUserContact
        Public Property Contact As New CDefineItem
        Public Property Name As New CDefineItem
        Public Property Location As New CDefineItem
        Public Property InternalNumber As New CDefineItem

        Public Function Copy() As CUserContact
            Dim objCopy As New CUserContact
            objCopy.Contact = Me.Contact.Copy()
            objCopy.Name = Me.Name.Copy()
            objCopy.Location = Me.Location.Copy()
            objCopy.InternalNumber = Me.InternalNumber.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' If only InternalNumber differs, the first three checks pass and the last returns False.
        ''' Passing Nothing throws NullReferenceException.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserContact) As Boolean
            If Me.Contact.Equals(objInfo.Contact) = False Then Return False
            If Me.Name.Equals(objInfo.Name) = False Then Return False
            If Me.Location.Equals(objInfo.Location) = False Then Return False
            If Me.InternalNumber.Equals(objInfo.InternalNumber) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
