' Collects the eleven definition items of the Android panel in one flat class. Copy rebuilds them
' on a new instance and Equals compares them, both walking the properties in declaration order.
' Any property added must be added to both methods.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of AndroidPanel (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAndroidPanel
        ''' <summary>
        ''' Every property starts as a New item, so a freshly created panel can be copied or
        ''' compared without null checks. Assigning Nothing through a setter would make both Copy
        ''' and Equals throw.
        ''' </summary>
        Public Property DisplayMethod As New CDefineItem
        Public Property ConnectionTimeout As New CDefineItem
        Public Property AllowConnection As New CDefineItem
        Public Property ContinuedOperationCheckDisplay As New CDefineItem
        Public Property RemoteKeyboard As New CDefineItem
        Public Property ConnectConfirmationScreen As New CDefineItem
        Public Property AddressBookCollaboration As New CDefineItem
        Public Property ScanToAndroid As New CDefineItem
        Public Property PreferredBootMode As New CDefineItem
        Public Property KeyboardLinkNfcRestriction As New CDefineItem
        Public Property AddressLinkNfcRestriction As New CDefineItem

        ''' <summary>
        ''' The new instance's own initial items are discarded, and all eleven are replaced by the
        ''' source items' Copy results. A property left out here would leave the copy holding a
        ''' fresh default item instead of the source's value.
        ''' </summary>
        Public Function Copy() As CAndroidPanel
            Dim objCopy As New CAndroidPanel
            objCopy.DisplayMethod = Me.DisplayMethod.Copy()
            objCopy.ConnectionTimeout = Me.ConnectionTimeout.Copy()
            objCopy.AllowConnection = Me.AllowConnection.Copy()
            objCopy.ContinuedOperationCheckDisplay = Me.ContinuedOperationCheckDisplay.Copy()
            objCopy.RemoteKeyboard = Me.RemoteKeyboard.Copy()
            objCopy.ConnectConfirmationScreen = Me.ConnectConfirmationScreen.Copy()
            objCopy.AddressBookCollaboration = Me.AddressBookCollaboration.Copy()
            objCopy.ScanToAndroid = Me.ScanToAndroid.Copy()
            objCopy.PreferredBootMode = Me.PreferredBootMode.Copy()
            objCopy.KeyboardLinkNfcRestriction = Me.KeyboardLinkNfcRestriction.Copy()
            objCopy.AddressLinkNfcRestriction = Me.AddressLinkNfcRestriction.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Runs eleven checks in declaration order and returns at the first False. Two panels that
        ''' differ only in AddressLinkNfcRestriction run all eleven comparisons, while a
        ''' DisplayMethod difference ends after one. Because it is an overload, a call through an
        ''' Object-typed reference uses the inherited Object.Equals instead.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAndroidPanel) As Boolean
            If Me.DisplayMethod.Equals(objInfo.DisplayMethod) = False Then Return False
            If Me.ConnectionTimeout.Equals(objInfo.ConnectionTimeout) = False Then Return False
            If Me.AllowConnection.Equals(objInfo.AllowConnection) = False Then Return False
            If Me.ContinuedOperationCheckDisplay.Equals(objInfo.ContinuedOperationCheckDisplay) = False Then Return False
            If Me.RemoteKeyboard.Equals(objInfo.RemoteKeyboard) = False Then Return False
            If Me.ConnectConfirmationScreen.Equals(objInfo.ConnectConfirmationScreen) = False Then Return False
            If Me.AddressBookCollaboration.Equals(objInfo.AddressBookCollaboration) = False Then Return False
            If Me.ScanToAndroid.Equals(objInfo.ScanToAndroid) = False Then Return False
            If Me.PreferredBootMode.Equals(objInfo.PreferredBootMode) = False Then Return False
            If Me.KeyboardLinkNfcRestriction.Equals(objInfo.KeyboardLinkNfcRestriction) = False Then Return False
            If Me.AddressLinkNfcRestriction.Equals(objInfo.AddressLinkNfcRestriction) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
