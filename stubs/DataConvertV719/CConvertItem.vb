' Stand-in for the maker's converters DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity: lists and single
' items (clipboard entries, templates) between V719 and the other formats, by the same-named copy
' (CSameNameCopy). Into V719 the target item, when the caller passes one, is filled and returned;
' out of V719 the other format's type of the same name is made.

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV50.UserAuth
    ''' <summary>
    ''' Every method here hands its work to CSameNameCopy and keeps no state of its own. Item
    ''' methods into V719 take the target ByRef, create one when it is Nothing, fill it with
    ''' CopyInto and return that same object; the V20toV50 pair instead returns Nothing and copies
    ''' nothing when no target is given. Collection methods call Convert with the V719 type and
    ''' CType the result, so Nothing passes through but a different type throws
    ''' InvalidCastException. Methods out of V719 find the target type by its full name through
    ''' CVersionTypes.Find and return Object. None of these methods reads option or isMonoMachine.
    ''' </summary>
    Public NotInheritable Class CTrack
        Public Shared Function ConvertTrackSetting(ByVal source As Object, ByRef target As Object, Optional ByVal [option] As Object = Nothing) As Object
            If target Is Nothing Then Return Nothing
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV50.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function ConvertAuthUserSetting(ByVal source As Object, ByRef target As Object, Optional ByVal [option] As Object = Nothing) As Object
            If target Is Nothing Then Return Nothing
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function ConvertItem(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr
            If target Is Nothing Then target = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.Admin
    Public NotInheritable Class CIPFiltering
        Public Shared Function ConvertItem(ByVal source As Object, Optional ByVal [option] As Object = Nothing) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.Admin
    Public NotInheritable Class CIPv6Filtering
        Public Shared Function ConvertItem(ByVal source As Object, Optional ByVal [option] As Object = Nothing) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.Admin
    Public NotInheritable Class CWeeklyTimer
        Public Shared Function ConvertList(ByVal source As Object) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection)
        End Function
        Public Shared Function ConvertLunchTime(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLunchTime, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLunchTime
            If target Is Nothing Then target = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLunchTime
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
        Public Shared Function ConvertOverTime(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COverTime, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COverTime
            If target Is Nothing Then target = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.COverTime
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth
    Public NotInheritable Class CAuthSetting
        Public Shared Function ConvertItem(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting
            If target Is Nothing Then target = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function ConvertTrackSetting(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting
            If target Is Nothing Then target = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V23toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V23toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V23toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V30toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V30toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V30toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V31toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V31toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V31toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V322toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V322toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V322toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V32toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V32toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V32toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V345toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V345toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V345toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V34toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V34toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V34toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V401toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V401toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V401toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V40toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V40toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V40toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V41toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V41toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V41toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V421toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V421toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V421toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V422toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V422toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V422toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V42toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V42toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V42toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V50toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V50toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function ConvertItem(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo
            If target Is Nothing Then target = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
        Public Shared Function ConvertTrackSetting(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting
            If target Is Nothing Then target = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V50toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function ConvertItem(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo
            If target Is Nothing Then target = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
        Public Shared Function ConvertAuthUserSetting(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting
            If target Is Nothing Then target = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V511stoV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V511stoV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V511stoV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V512stoV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V512stoV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V512stoV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V515stoV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V515stoV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V515stoV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V51toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V51toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V51toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V521toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V521toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V521toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V52toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V52toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V52toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V53toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V53toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V53toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V54toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V54toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V54toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V55toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V55toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V55toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V60toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V60toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V60toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V611toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V611toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V611toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V612toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V612toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V612toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V613toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V613toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V613toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V61toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V61toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V61toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V62toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V62toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V62toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V63toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V63toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V63toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V64toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V64toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V64toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V65toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V65toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V65toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66stoV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66stoV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66stoV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V66toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V67toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V67toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V67toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V70toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V70toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V70toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V711toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V711toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V711toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V716toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V716toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V716toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV20.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV20.Admin
    Public NotInheritable Class CIPFiltering
        Public Shared Function ConvertItem(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering, Optional ByVal [option] As Object = Nothing) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CIPFiltering"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV20.Admin
    Public NotInheritable Class CIPv6Filtering
        Public Shared Function ConvertItem(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering, Optional ByVal [option] As Object = Nothing) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CIPFiltering"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV20.Admin
    Public NotInheritable Class CWeeklyTimer
        Public Shared Function ConvertItem(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWeeklyTimer, Optional ByVal [option] As Object = Nothing) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.CWeeklyTimer"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV20.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV20.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV23.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV23.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV23.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV30.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV30.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV30.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV31.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV31.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV31.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV32.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV32.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV32.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV32.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV322.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV322.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV322.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV322.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV34.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV34.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV34.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV345.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV345.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV345.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV40.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV40.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV40.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV40.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV401.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV401.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV401.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV401.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV41.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV41.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV41.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV41.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV42.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV42.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV42.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV42.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV421.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV421.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV421.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV421.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV421.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV421.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV422.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV422.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV422.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV422.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV50.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV50.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV50.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV50.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV51.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV51.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV51.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV51.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV511s.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV511s.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV511s.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV512s.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV512s.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV512s.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV512s.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV512s.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV512s.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV515s.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV515s.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV515s.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV52.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV52.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV52.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV52.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV521.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV521.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV521.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV53.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV53.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV53.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV53.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV54.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV54.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV54.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV54.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV55.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV55.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV55.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV55.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV60.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV60.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV60.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV60.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV60.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV60.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV61.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV61.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV61.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV61.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV61.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV611.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV611.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV611.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV612.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV612.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV612.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV612.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV613.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV613.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV613.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV613.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV62.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV62.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV62.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV62.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV62.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV62.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV63.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV63.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV63.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV63.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV63.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV63.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV64.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV64.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV64.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV64.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV65.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV65.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV65.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV65.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV66.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV66.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV66.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV66s.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66s.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV66s.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV66s.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV67.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV67.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV67.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV70.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV70.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV70.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV70.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV70.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV70.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV71.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV71.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV71.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV711.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV711.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV711.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV711.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV711.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV711.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV716.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV716.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV716.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV716.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV74.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV74.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV74.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV74.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV74.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV74.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV77.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV77.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV77.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV77.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV79.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV79.Device.Address.CAbbrCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV79.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV79.Device.UserAuth.CTrackInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V719toV79.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Object
            Return CSameNameCopy.Convert(source, CVersionTypes.Find("DRADEVIO.bt.psa.v4.DataObjectV79.Device.UserAuth.CUserInfoCollection"))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V71toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V71toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V71toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V74toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V74toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V74toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V77toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V77toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V77toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V79toV719.Address
    Public NotInheritable Class CAbbr
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V79toV719.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V79toV719.UserAuth
    Public NotInheritable Class CUser
        Public Shared Function CreateCollection(ByVal source As Object, Optional ByVal [option] As Object = Nothing, Optional ByVal isMonoMachine As Boolean = False) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
            Return CType(CSameNameCopy.Convert(source, GetType(Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
        End Function
    End Class
End Namespace

