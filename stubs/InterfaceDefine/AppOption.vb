' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption (host interface library): the
' application options the host keeps in AppOption.xml (one element per option under the root).
Imports System.Xml

Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption

    <Serializable()>
    Public Class CAppOption
        Public Enum BioOptionEnum
            NONE = 0
            AllBio = 1
            BatVein = 2
            Area2 = 3
            SecondArea = Area2
            BIO_FORMAT_TYPE2 = 4
            use_auth_area_2nd = 5
            AppOption = 6
        End Enum

        Public Enum EBoxName
            UserID = 0
            UserName = 1
        End Enum

        Public Enum EBoxCreateOption
            None = 0
            AutoCreate = 1
        End Enum

        Public Property PluginName As String = ""
        Public Property BulkFunctionConvertTrueIsColor As Boolean
        Public Property BulkFunctionConvertBluckOnlyIsTrue As Boolean
        Public Property BulkFunctionConvertUserSelect As Boolean
        Public Property BulkFunctionCardType As String = ""
        Public Property BulkFunctionBioType As String = ""
        Public Property IsFileTypeNoLicence As Boolean
        Public Property IsUserControlCnt As Boolean
        Public Property IsSupportUbiquitousClient As Boolean
        Public Property IsSupportBizhubRA As Boolean
        Public Property BoxName As EBoxName = EBoxName.UserID
        Public Property BoxCreateOption As EBoxCreateOption = EBoxCreateOption.None
        Public Property BioOption As BioOptionEnum = BioOptionEnum.NONE

        Public Function GetBioOption() As BioOptionEnum
            Return BioOption
        End Function

        ''' <summary>
        ''' Reads the options from the file; an option the file does not hold keeps its default,
        ''' and a missing file gives all defaults.
        ''' </summary>
        Public Shared Function CreateInstance(ByVal _FilePath As String) As CAppOption
            Dim ret As New CAppOption
            If String.IsNullOrEmpty(_FilePath) OrElse Not IO.File.Exists(_FilePath) Then Return ret
            Dim doc As New XmlDocument
            doc.Load(_FilePath)
            For Each node As XmlNode In doc.DocumentElement.ChildNodes
                If node.NodeType <> XmlNodeType.Element Then Continue For
                Dim p As Reflection.PropertyInfo = GetType(CAppOption).GetProperty(node.Name)
                If p Is Nothing OrElse Not p.CanWrite Then Continue For
                Dim text As String = node.InnerText.Trim()
                If p.PropertyType.IsEnum Then
                    p.SetValue(ret, [Enum].Parse(p.PropertyType, text, True), Nothing)
                Else
                    p.SetValue(ret, Convert.ChangeType(text, p.PropertyType), Nothing)
                End If
            Next
            Return ret
        End Function

        Public Function Copy() As CAppOption
            Return CType(MemberwiseClone(), CAppOption)
        End Function
    End Class
End Namespace
