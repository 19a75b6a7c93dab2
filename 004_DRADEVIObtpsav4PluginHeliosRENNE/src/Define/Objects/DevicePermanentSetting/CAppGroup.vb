' Holds the three app-group definition items and copies or compares them as one unit.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' Definition items of AppGroup (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAppGroup
        Public Property AppGroupEnabled As New CDefineItem
        Public Property AppGroupName As New CDefineItem
        Public Property AppGroupIcon As New CDefineItem

        ''' <summary>
        ''' Replaces each of the three items on the new instance with the source item's Copy result.
        ''' </summary>
        Public Function Copy() As CAppGroup
            Dim objCopy As New CAppGroup
            objCopy.AppGroupEnabled = Me.AppGroupEnabled.Copy()
            objCopy.AppGroupName = Me.AppGroupName.Copy()
            objCopy.AppGroupIcon = Me.AppGroupIcon.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Checks AppGroupEnabled, then AppGroupName, then AppGroupIcon, and returns False at the
        ''' first difference; objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAppGroup) As Boolean
            If Me.AppGroupEnabled.Equals(objInfo.AppGroupEnabled) = False Then Return False
            If Me.AppGroupName.Equals(objInfo.AppGroupName) = False Then Return False
            If Me.AppGroupIcon.Equals(objInfo.AppGroupIcon) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
