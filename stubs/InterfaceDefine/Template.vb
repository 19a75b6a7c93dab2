' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template (host interface library): the
' setting templates the host keeps for all devices (users, departments, authentication, IP filters,
' weekly timer) and lends to a plugin's screens. Each template holds a data object of the format the
' host keeps it in (v2 data objects, and V50 for users and departments); the host saves them to one
' file (FilePath).
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

    <Serializable()>
    Public MustInherit Class CTemplateItem
        Public Property Index As Integer
        Public Property TemplateName As String = ""
        Public Property IsDefault As Boolean
        Public Property IsSystemTemplate As Boolean
        Public Property Template As Object

        Protected Sub New(ByVal dataTypeName As String)
            Dim t As Type = FindType(dataTypeName)
            If t IsNot Nothing Then Template = Activator.CreateInstance(t)
        End Sub

        ''' <summary>The data object type of that name from the data object libraries the program has.</summary>
        Public Shared Function FindType(ByVal fullName As String) As Type
            For Each a As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                Dim t As Type = a.GetType(fullName, False)
                If t IsNot Nothing Then Return t
            Next
            For Each name As String In {"DRADEVIO.bt.psa.v2.DataObject", "DRADEVIO.bt.psa.v4.DataObjectVxx"}
                Try
                    Dim t As Type = Reflection.Assembly.Load(name).GetType(fullName, False)
                    If t IsNot Nothing Then Return t
                Catch ex As IOException
                End Try
            Next
            Return Nothing
        End Function
    End Class

    <Serializable()> Public Class CUserSettingTemplate
        Inherits CTemplateItem
        Public Sub New()
            MyBase.New("DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CUserInfo")
        End Sub
        Public Function Copy() As CUserSettingTemplate
            Return CType(Library.CDeepCopy.Copy(Me), CUserSettingTemplate)
        End Function
    End Class

    <Serializable()> Public Class CUserSettingTemplateV50
        Inherits CTemplateItem
        Public Sub New()
            MyBase.New("DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CUserInfo")
        End Sub
        Public Function Copy() As CUserSettingTemplateV50
            Return CType(Library.CDeepCopy.Copy(Me), CUserSettingTemplateV50)
        End Function
    End Class

    <Serializable()> Public Class CTrackSettingTemplate
        Inherits CTemplateItem
        Public Sub New()
            MyBase.New("DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfo")
        End Sub
        Public Function Copy() As CTrackSettingTemplate
            Return CType(Library.CDeepCopy.Copy(Me), CTrackSettingTemplate)
        End Function
    End Class

    <Serializable()> Public Class CTrackSettingTemplateV50
        Inherits CTemplateItem
        Public Sub New()
            MyBase.New("DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CTrackInfo")
        End Sub
        Public Function Copy() As CTrackSettingTemplateV50
            Return CType(Library.CDeepCopy.Copy(Me), CTrackSettingTemplateV50)
        End Function
    End Class

    <Serializable()> Public Class CAuthSettingTemplate
        Inherits CTemplateItem
        Public Sub New()
            MyBase.New("DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CAuthSetting")
        End Sub
        Public Function Copy() As CAuthSettingTemplate
            Return CType(Library.CDeepCopy.Copy(Me), CAuthSettingTemplate)
        End Function
    End Class

    <Serializable()> Public Class CIPFilteringTemplate
        Inherits CTemplateItem
        Public Sub New()
            MyBase.New("DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CIPFiltering")
        End Sub
        Public Function Copy() As CIPFilteringTemplate
            Return CType(Library.CDeepCopy.Copy(Me), CIPFilteringTemplate)
        End Function
    End Class

    <Serializable()> Public Class CIPv6FilteringTemplate
        Inherits CTemplateItem
        Public Sub New()
            MyBase.New("DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CIPFiltering")
        End Sub
        Public Function Copy() As CIPv6FilteringTemplate
            Return CType(Library.CDeepCopy.Copy(Me), CIPv6FilteringTemplate)
        End Function
    End Class

    <Serializable()> Public Class CWeeklyTimerTemplate
        Inherits CTemplateItem
        Public Sub New()
            MyBase.New("DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.CWeeklyTimer")
        End Sub
        Public Function Copy() As CWeeklyTimerTemplate
            Return CType(Library.CDeepCopy.Copy(Me), CWeeklyTimerTemplate)
        End Function
    End Class

    ''' <summary>A list of templates of one kind.</summary>
    <Serializable()>
    Public Class CTemplateList(Of T As CTemplateItem)
        Inherits CollectionBase

        Default Public Property Item(ByVal index As Integer) As T
            Get
                Return CType(List(index), T)
            End Get
            Set(ByVal value As T)
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As T) As Integer
            Return List.Add(value)
        End Function

        Public Sub Remove(ByVal value As T)
            List.Remove(value)
        End Sub

        ''' <summary>The position of the default template (the first one when none is marked).</summary>
        Public ReadOnly Property DefaultIndex As Integer
            Get
                For i As Integer = 0 To List.Count - 1
                    If CType(List(i), T).IsDefault Then Return i
                Next
                Return 0
            End Get
        End Property
    End Class

    <Serializable()> Public Class CUserSettingCollection
        Inherits CTemplateList(Of CUserSettingTemplate)
    End Class
    <Serializable()> Public Class CUserSettingCollectionV50
        Inherits CTemplateList(Of CUserSettingTemplateV50)
    End Class
    <Serializable()> Public Class CTrackSettingCollection
        Inherits CTemplateList(Of CTrackSettingTemplate)
    End Class
    <Serializable()> Public Class CTrackSettingCollectionV50
        Inherits CTemplateList(Of CTrackSettingTemplateV50)
    End Class
    <Serializable()> Public Class CAuthSettingCollection
        Inherits CTemplateList(Of CAuthSettingTemplate)
    End Class
    <Serializable()> Public Class CIPFilteringCollection
        Inherits CTemplateList(Of CIPFilteringTemplate)
    End Class
    <Serializable()> Public Class CIPv6FilteringCollection
        Inherits CTemplateList(Of CIPv6FilteringTemplate)
    End Class
    <Serializable()> Public Class CWeeklyTimerCollection
        Inherits CTemplateList(Of CWeeklyTimerTemplate)
    End Class

    <Serializable()>
    Public Class CTemplate
        ' A new template set holds the host's default user and department template (index 0 in
        ' the v2 and the V50 list alike), which "use default" and the file imports take.
        Public Property UserTemplateList As CUserSettingCollection = WithDefault(Of CUserSettingCollection, CUserSettingTemplate)()
        Public Property UserTemplateListV50 As CUserSettingCollectionV50 = WithDefault(Of CUserSettingCollectionV50, CUserSettingTemplateV50)()
        Public Property TrackTemplateList As CTrackSettingCollection = WithDefault(Of CTrackSettingCollection, CTrackSettingTemplate)()
        Public Property TrackTemplateListV50 As CTrackSettingCollectionV50 = WithDefault(Of CTrackSettingCollectionV50, CTrackSettingTemplateV50)()
        Public Property AuthSettingTemplateList As New CAuthSettingCollection
        Public Property IPFilteringTemplateList As New CIPFilteringCollection
        Public Property IPv6FilteringTemplateList As New CIPv6FilteringCollection
        Public Property WeeklyTimerTemplateList As New CWeeklyTimerCollection
        ''' <summary>Apply the default user / department template to a new entry without asking.</summary>
        Public Property UserTemplateAutoApply As Boolean
        Public Property TrackTemplateAutoApply As Boolean
        ''' <summary>The file the host keeps the templates in; empty keeps them in memory only.</summary>
        Public Property FilePath As String = ""

        Public Function Copy() As CTemplate
            Return CType(Library.CDeepCopy.Copy(Me), CTemplate)
        End Function

        Private Shared Function WithDefault(Of L As {CTemplateList(Of T), New}, T As {CTemplateItem, New})() As L
            Dim ret As New L
            Dim item As New T
            item.Index = 0
            item.TemplateName = "Default"
            item.IsDefault = True
            item.IsSystemTemplate = True
            ret.Add(item)
            Return ret
        End Function

        Public Sub Save()
            If String.IsNullOrEmpty(FilePath) Then Return
            Dim dir As String = Path.GetDirectoryName(Path.GetFullPath(FilePath))
            Directory.CreateDirectory(dir)
            Using fs As New FileStream(FilePath, FileMode.Create, FileAccess.Write)
                Call New BinaryFormatter().Serialize(fs, Me)
            End Using
        End Sub

        ''' <summary>The templates saved in the file; an empty set when there is no file yet.</summary>
        Public Shared Function Load(ByVal _FilePath As String) As CTemplate
            Dim ret As CTemplate = Nothing
            If Not String.IsNullOrEmpty(_FilePath) AndAlso File.Exists(_FilePath) Then
                Using fs As New FileStream(_FilePath, FileMode.Open, FileAccess.Read)
                    ret = CType(New BinaryFormatter().Deserialize(fs), CTemplate)
                End Using
            End If
            If ret Is Nothing Then ret = New CTemplate
            ret.FilePath = _FilePath
            Return ret
        End Function
    End Class
End Namespace
