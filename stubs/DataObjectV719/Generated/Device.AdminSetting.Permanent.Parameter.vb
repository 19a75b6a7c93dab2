' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
    <Serializable()> Partial Public Class CApplicationKey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CApplicationKey
            Return CType(DeepCopy(Me), CApplicationKey)
        End Function
        Public Property ApplicationId1 As String = ""
        Public Property ApplicationId2 As String = ""
        Public Property ApplicationId3 As String = ""
        Public Property ApplicationId4 As String = ""
        Public Property Key1 As String = ""
        Public Property Key2 As String = ""
        Public Property Key3 As String = ""
        Public Property Key4 As String = ""
    End Class
    <Serializable()> Partial Public Class CContentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CContentSetting
            Return CType(DeepCopy(Me), CContentSetting)
        End Function
        Public Property Content As String = ""
        Public Property ContentNo As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property Entry As String = ""
        Public Property IsEntry As Boolean
        Public Property IsExist As Boolean
    End Class
    <Serializable()> Partial Public Class CContentSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CContentSettingCollection
            Return CType(DeepCopy(Me), CContentSettingCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CEnableCardType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEnableCardType
            Return CType(DeepCopy(Me), CEnableCardType)
        End Function
        Public Property CardType As String = ""
        Public Property EnableAndroid As Boolean
        Public Property EnableFcfCampus As Boolean
        Public Property EnableFcfGeneral As Boolean
        Public Property EnableFelica As Boolean
        Public Property EnableFelicaPrivate As Boolean
        Public Property EnableHid As Boolean
        Public Property EnableHidiClass As Boolean
        Public Property EnableLegicPid As Boolean
        Public Property EnableMifare As Boolean
        Public Property EnableMifarePid As Boolean
        Public Property EnableMultiple As Boolean
        Public Property EnableSsfc As Boolean
    End Class
    <Serializable()> Partial Public Class CEnableCardTypeList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CEnableCardTypeList
            Return CType(DeepCopy(Me), CEnableCardTypeList)
        End Function
    End Class
    <Serializable()> Partial Public Class CFaxSender
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxSender
            Return CType(DeepCopy(Me), CFaxSender)
        End Function
        Public Property Default2 As String = ""
        Public Property Default3 As String = ""
        Public Property Default4 As String = ""
        Public Property DefaultVal As String = ""
        Public Property FaxSenderInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList
    End Class
    <Serializable()> Partial Public Class CFaxSenderInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxSenderInfo
            Return CType(DeepCopy(Me), CFaxSenderInfo)
        End Function
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Property Name As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxSenderInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CFaxSenderInfoList
            Return CType(DeepCopy(Me), CFaxSenderInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CGroupAffiliationApp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CGroupAffiliationApp
            Return CType(DeepCopy(Me), CGroupAffiliationApp)
        End Function
        Public Property AppGroupIndex As String = ""
        Public Property AppId As String = ""
        Public Property AppName As String = ""
    End Class
    <Serializable()> Partial Public Class CHeaderFooterStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHeaderFooterStamp
            Return CType(DeepCopy(Me), CHeaderFooterStamp)
        End Function
        Public Property Enable As String = ""
    End Class
    <Serializable()> Partial Public Class CHeaderFooterStampList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CHeaderFooterStampList
            Return CType(DeepCopy(Me), CHeaderFooterStampList)
        End Function
    End Class
    <Serializable()> Partial Public Class CLine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLine
            Return CType(DeepCopy(Me), CLine)
        End Function
        Public Property CordingAbility As String = ""
        Public Property ECM As String = ""
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsECM As Boolean
        Public Property IsEntry As Boolean
        Public Property IsV8V34Protocol As Boolean
        Public Property IsV8V34ProtocolTx As Boolean
        Public Property V17RxMaxSpeed As String = ""
        Public Property V17TxMaxSpeed As String = ""
        Public Property V8V34Protocol As String = ""
        Public Property V8V34ProtocolTx As String = ""
    End Class
    <Serializable()> Partial Public Class CLineList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CLineList
            Return CType(DeepCopy(Me), CLineList)
        End Function
    End Class
    <Serializable()> Partial Public Class CLowPower
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLowPower
            Return CType(DeepCopy(Me), CLowPower)
        End Function
        Public Property Value As String = ""
    End Class
    <Serializable()> Partial Public Class CLunchTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLunchTime
            Return CType(DeepCopy(Me), CLunchTime)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public Property OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
    End Class
    <Serializable()> Partial Public Class CManualStapleSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CManualStapleSetting
            Return CType(DeepCopy(Me), CManualStapleSetting)
        End Function
        Public Property IsManualStaplePriority As Boolean
        Public Property ManualStaplePriority As String = ""
        Public Property StapleStartTime As String = ""
    End Class
    <Serializable()> Partial Public Class CMultiLinesLineSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMultiLinesLineSetting
            Return CType(DeepCopy(Me), CMultiLinesLineSetting)
        End Function
        Public Property Line2Setting As String = ""
        Public Property Line3Setting As String = ""
        Public Property Line4Setting As String = ""
    End Class
    <Serializable()> Partial Public Class COpenapiAppGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COpenapiAppGroup
            Return CType(DeepCopy(Me), COpenapiAppGroup)
        End Function
        Public Property GroupName As String = ""
        Public Property IconData As String = ""
        Public Property IconFormat As String = ""
        Public Property Index As String = ""
        Public Property IsEnable As Boolean
        Public Property IsIconRegistration As Boolean
    End Class
    <Serializable()> Partial Public Class COuterTelephone
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COuterTelephone
            Return CType(DeepCopy(Me), COuterTelephone)
        End Function
        Public Property CallTime As String = ""
        Public Property IsSound As Boolean
        Public Property Sound As String = ""
    End Class
    <Serializable()> Partial Public Class COverTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COverTime
            Return CType(DeepCopy(Me), COverTime)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property IsPasswordEnable As Boolean
        Public Property Password As String = ""
    End Class
    <Serializable()> Partial Public Class CPanelTopMenu
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPanelTopMenu
            Return CType(DeepCopy(Me), CPanelTopMenu)
        End Function
        Public Property Index As String = ""
        Public Property OpenapiAppGroupId As String = ""
        Public Property SelectFunction As String = ""
    End Class
    <Serializable()> Partial Public Class CPrefixSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrefixSetting
            Return CType(DeepCopy(Me), CPrefixSetting)
        End Function
        Public Property EditFlag As String = ""
        Public Property Index As String = ""
        Public Property Prefix As String = ""
    End Class
    <Serializable()> Partial Public Class CPrefixSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CPrefixSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPrefixSettingCollection
            Return CType(DeepCopy(Me), CPrefixSettingCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CRegistFileStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRegistFileStamp
            Return CType(DeepCopy(Me), CRegistFileStamp)
        End Function
        Public Property DownloadFileID As String = ""
        Public Property Entry As String = ""
        Public Property Name As String = ""
    End Class
    <Serializable()> Partial Public Class CRegistFileStampList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CRegistFileStamp) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CRegistFileStampList
            Return CType(DeepCopy(Me), CRegistFileStampList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSoftKeySetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSoftKeySetting
            Return CType(DeepCopy(Me), CSoftKeySetting)
        End Function
        Public Property SoftkeyList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkeyList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkeyList
    End Class
    <Serializable()> Partial Public Class CSoftkey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSoftkey
            Return CType(DeepCopy(Me), CSoftkey)
        End Function
        Public Property ApplicationId As String = ""
        Public Property Index As String = ""
        Public Property Key As String = ""
    End Class
    <Serializable()> Partial Public Class CSoftkeyList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSoftkey) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSoftkeyList
            Return CType(DeepCopy(Me), CSoftkeyList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSubjectSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSubjectSetting
            Return CType(DeepCopy(Me), CSubjectSetting)
        End Function
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property Entry As String = ""
        Public Property IsEntry As Boolean
        Public Property IsExist As Boolean
        Public Property SubjectNo As String = ""
        Public Property SubjectTitle As String = ""
    End Class
    <Serializable()> Partial Public Class CSubjectSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSubjectSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSubjectSettingCollection
            Return CType(DeepCopy(Me), CSubjectSettingCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CSuffixSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSuffixSetting
            Return CType(DeepCopy(Me), CSuffixSetting)
        End Function
        Public Property EditFlag As String = ""
        Public Property Index As String = ""
        Public Property Suffix As String = ""
    End Class
    <Serializable()> Partial Public Class CSuffixSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CSuffixSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSuffixSettingCollection
            Return CType(DeepCopy(Me), CSuffixSettingCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CTsi
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTsi
            Return CType(DeepCopy(Me), CTsi)
        End Function
        Public Property AbbrNo As String = ""
        Public Property BoxNo As String = ""
        Public Property Destination As String = ""
        Public Property Enable As String = ""
        Public Property GroupAbbrNo As String = ""
        Public Property IsDestinationAbbr As Boolean
        Public Property IsDestinationBox As Boolean
        Public Property TsiConfiguration2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiConfiguration2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiConfiguration2
        Public Property TsiInfo As String = ""
        Public Property TsiList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiList
    End Class
    <Serializable()> Partial Public Class CTsiConfiguration2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTsiConfiguration2
            Return CType(DeepCopy(Me), CTsiConfiguration2)
        End Function
        Public Property Enable As String = ""
        Public Property TsiList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsiList
    End Class
    <Serializable()> Partial Public Class CTsiList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CTsiList
            Return CType(DeepCopy(Me), CTsiList)
        End Function
    End Class
    <Serializable()> Partial Public Class CVoIPSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CVoIPSetting
            Return CType(DeepCopy(Me), CVoIPSetting)
        End Function
        Public Property DTS As String = ""
        Public Property ErrorPageReDial As String = ""
        Public Property IsDTS As Boolean
        Public Property IsDTSFunctionAdminDips As Boolean
        Public Property IsECMFunctionAdminDips As Boolean
        Public Property IsLine1 As Boolean
        Public Property IsLine2 As Boolean
        Public Property IsLine3 As Boolean
        Public Property IsLine4 As Boolean
        Public Property Line1 As String = ""
        Public Property Line2 As String = ""
        Public Property Line3 As String = ""
        Public Property Line4 As String = ""
        Public Property LineList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLineList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLineList
    End Class
    <Serializable()> Partial Public Class CWeeklyTimerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWeeklyTimerSetting
            Return CType(DeepCopy(Me), CWeeklyTimerSetting)
        End Function
        Public Property Enable As String = ""
        Public Property IsEditFlag As Boolean
        Public Property IsEnable As Boolean
        Public Property OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public Property OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CCommonTimeAccessValue
        Public Property Week As String = ""
    End Class
    <Serializable()> Partial Public Class CWeeklyTimerSettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CWeeklyTimerSettingCollection
            Return CType(DeepCopy(Me), CWeeklyTimerSettingCollection)
        End Function
    End Class
End Namespace
