' Keeps the seven definition items for writing card information and lets callers duplicate or
' compare them as a unit. Copy and the typed Equals cover the same seven properties in declaration
' order, so a new property has to be added to both.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Definition items of CardInformationWriteSetting (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CCardInformationWriteSetting
        Public Property UserName As New CDefineItem
        Public Property Server1UserName As New CDefineItem
        Public Property Server2UserName As New CDefineItem
        Public Property UserNameSelect As New CDefineItem
        Public Property RegistIccInfoServer As New CDefineItem
        Public Property PriorityUserName As New CDefineItem
        Public Property AlternateUserName As New CDefineItem

        Public Function Copy() As CCardInformationWriteSetting
            ' Each property of the new instance is replaced by the matching item's Copy result, so
            ' none of the constructor's default items survives.
            Dim objCopy As New CCardInformationWriteSetting
            objCopy.UserName = Me.UserName.Copy()
            objCopy.Server1UserName = Me.Server1UserName.Copy()
            objCopy.Server2UserName = Me.Server2UserName.Copy()
            objCopy.UserNameSelect = Me.UserNameSelect.Copy()
            objCopy.RegistIccInfoServer = Me.RegistIccInfoServer.Copy()
            objCopy.PriorityUserName = Me.PriorityUserName.Copy()
            objCopy.AlternateUserName = Me.AlternateUserName.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Returns False at the first of the seven members whose Equals fails and True only when
        ''' all seven match. For example, items that differ only in AlternateUserName reach the last
        ''' check before returning False. The argument must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CCardInformationWriteSetting) As Boolean
            If Me.UserName.Equals(objInfo.UserName) = False Then Return False
            If Me.Server1UserName.Equals(objInfo.Server1UserName) = False Then Return False
            If Me.Server2UserName.Equals(objInfo.Server2UserName) = False Then Return False
            If Me.UserNameSelect.Equals(objInfo.UserNameSelect) = False Then Return False
            If Me.RegistIccInfoServer.Equals(objInfo.RegistIccInfoServer) = False Then Return False
            If Me.PriorityUserName.Equals(objInfo.PriorityUserName) = False Then Return False
            If Me.AlternateUserName.Equals(objInfo.AlternateUserName) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
