' Groups the three administrator definition items and gives them a field-by-field Copy plus an
' Equals overload that compares them in declaration order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of Admin (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAdmin
        Public Property Name As New CDefineItem
        Public Property InternalTelephone As New CDefineItem
        Public Property Address As New CDefineItem

        ''' <summary>
        ''' The new instance's initializer-built items are overwritten with the source items' Copy
        ''' results, so a property added to the class must also be assigned here.
        ''' </summary>
        Public Function Copy() As CAdmin
            Dim objCopy As New CAdmin
            objCopy.Name = Me.Name.Copy()
            objCopy.InternalTelephone = Me.InternalTelephone.Copy()
            objCopy.Address = Me.Address.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Stops at the first differing item. If objInfo is Nothing, this throws
        ''' NullReferenceException.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAdmin) As Boolean
            If Me.Name.Equals(objInfo.Name) = False Then Return False
            If Me.InternalTelephone.Equals(objInfo.InternalTelephone) = False Then Return False
            If Me.Address.Equals(objInfo.Address) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
