' Groups a Notification definition item with a nested CEmailMode object, and copies and compares
' the pair by calling each member's own Copy and Equals in declaration order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of NotificationMode (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CNotificationMode
        Public Property Notification As New CDefineItem
        Public Property EmailMode As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.ProgramKey.CEmailMode

        ''' <summary>
        ''' How independent the copy is depends on CDefineItem.Copy and CEmailMode.Copy; this method
        ''' only calls them and stores the results in a new instance.
        ''' </summary>
        Public Function Copy() As CNotificationMode
            Dim objCopy As New CNotificationMode
            objCopy.Notification = Me.Notification.Copy()
            objCopy.EmailMode = Me.EmailMode.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Stops at the first member that differs, so EmailMode.Equals is never called when
        ''' Notification already differs; objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CNotificationMode) As Boolean
            If Me.Notification.Equals(objInfo.Notification) = False Then Return False
            If Me.EmailMode.Equals(objInfo.EmailMode) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
