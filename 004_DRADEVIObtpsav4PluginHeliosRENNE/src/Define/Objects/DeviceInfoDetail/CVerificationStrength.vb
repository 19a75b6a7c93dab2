' Groups five definition items that hold the limits for verification-strength settings, and offers
' a clone and a typed comparison over them. Each property starts as its own new CDefineItem, so a
' freshly built instance has no Nothing members. Copy builds a new instance and fills each slot
' from that item's own Copy. Equals checks the same five items in declaration order. Other setting
' groups embed this type and reach both methods through their own Copy and Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of VerificationStrength (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CVerificationStrength
        Public Property ExpirationDate As New CDefineItem
        Public Property KeyDirections As New CDefineItem
        Public Property Chain As New CDefineItem
        Public Property LapseConfirmation As New CDefineItem
        Public Property CN As New CDefineItem

        Public Function Copy() As CVerificationStrength
            Dim objCopy As New CVerificationStrength
            objCopy.ExpirationDate = Me.ExpirationDate.Copy()
            objCopy.KeyDirections = Me.KeyDirections.Copy()
            objCopy.Chain = Me.Chain.Copy()
            objCopy.LapseConfirmation = Me.LapseConfirmation.Copy()
            objCopy.CN = Me.CN.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Returns False at the first item that differs, so later items are not compared. Passing
        ''' Nothing throws NullReferenceException on the first member read.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CVerificationStrength) As Boolean
            If Me.ExpirationDate.Equals(objInfo.ExpirationDate) = False Then Return False
            If Me.KeyDirections.Equals(objInfo.KeyDirections) = False Then Return False
            If Me.Chain.Equals(objInfo.Chain) = False Then Return False
            If Me.LapseConfirmation.Equals(objInfo.LapseConfirmation) = False Then Return False
            If Me.CN.Equals(objInfo.CN) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
