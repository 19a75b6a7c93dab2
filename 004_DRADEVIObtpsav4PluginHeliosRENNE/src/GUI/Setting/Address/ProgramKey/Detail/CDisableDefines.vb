Imports System.Xml.Linq

Namespace DisableCombination
    ''' <summary>
    ''' Settings that may not be chosen together (forbidden combinations), read from
    ''' DisableCombination.xml in the plugin's definition folder (DataFolderPath\Define\
    ''' HeliosRENNEVOPh21MRPlugin). Each rule names a data type ("ProgramKey"), optionally a send
    ''' group, and two settings as a member path of the checked object with the value that clashes:
    ''' &lt;Define Type="ProgramKey" SendGroup="Scan"&gt;&lt;Item Path1="ScanConfiguration.IsDuplexMode"
    ''' Value1="True" Name1="resource key" Path2=... Value2=... Name2=... /&gt;&lt;/Define&gt;.
    ''' The program-key dialogs create an instance with the data folder (which loads the rules) and
    ''' then pick the rules for the key's send group with CreateDisableDefine.
    ''' </summary>
    Public Class CDisableDefines
        Public Const DEFINE_FILE_NAME As String = "DisableCombination.xml"

        Private Shared myLoadedRules As New List(Of CDisableDefineItem)
        Private myRules As List(Of CDisableDefineItem)

        ''' <summary>Loads the rules of the data folder (none when the file is missing).</summary>
        Public Sub New(ByVal strDataFolderPath As String)
            myRules = LoadRules(IO.Path.Combine(IO.Path.Combine(If(strDataFolderPath, ""), IO.Path.Combine("Define", "HeliosRENNEVOPh21MRPlugin")), DEFINE_FILE_NAME))
            myLoadedRules = myRules
        End Sub

        Private Sub New(ByVal lstRules As List(Of CDisableDefineItem))
            myRules = lstRules
        End Sub

        Private Shared Function LoadRules(ByVal strFile As String) As List(Of CDisableDefineItem)
            Dim lstRules As New List(Of CDisableDefineItem)
            If Not IO.File.Exists(strFile) Then Return lstRules
            For Each xDefine As XElement In XDocument.Load(strFile).Root.Elements("Define")
                For Each xItem As XElement In xDefine.Elements("Item")
                    lstRules.Add(New CDisableDefineItem With {
                        .Resultless = CStr(xDefine.Attribute("Resultless")), .Type = CStr(xDefine.Attribute("Type")), .SendGroup = CStr(xDefine.Attribute("SendGroup")),
                        .Path1 = CStr(xItem.Attribute("Path1")), .Value1 = CStr(xItem.Attribute("Value1")), .Name1 = CStr(xItem.Attribute("Name1")),
                        .Path2 = CStr(xItem.Attribute("Path2")), .Value2 = CStr(xItem.Attribute("Value2")), .Name2 = CStr(xItem.Attribute("Name2"))})
                Next
            Next
            Return lstRules
        End Function

        ''' <summary>
        ''' The loaded rules for one data type and send group (a rule without a send group applies
        ''' to all). strResultless "" takes every rule; otherwise only the rules marked with it.
        ''' </summary>
        Public Shared Function CreateDisableDefine(ByVal strResultless As String, ByVal strType As String, ByVal strSendGroup As String) As CDisableDefines
            Dim lstRules As New List(Of CDisableDefineItem)
            For Each objRule As CDisableDefineItem In myLoadedRules
                If Not String.Equals(If(objRule.Type, ""), strType, StringComparison.OrdinalIgnoreCase) Then Continue For
                If Not String.IsNullOrEmpty(objRule.SendGroup) AndAlso Not String.Equals(objRule.SendGroup, strSendGroup, StringComparison.OrdinalIgnoreCase) Then Continue For
                If strResultless <> "" AndAlso objRule.Resultless <> strResultless Then Continue For
                lstRules.Add(objRule)
            Next
            Return New CDisableDefines(lstRules)
        End Function

        ''' <summary>The rules the object breaks: both of a rule's settings hold their clashing values.</summary>
        Public Function CheckCombination(ByVal objTarget As Object) As ArrayList
            Dim aryHits As New ArrayList
            For Each objRule As CDisableDefineItem In myRules
                If objRule.Matches(objTarget) Then aryHits.Add(objRule)
            Next
            Return aryHits
        End Function

        ''' <summary>"&lt;setting 1&gt;&lt;value&gt; and &lt;setting 2&gt;&lt;value&gt; cannot be set at the same time" (DisableCombination_Sametime).</summary>
        Public Function GetErrorMessage(ByVal objItem As CDisableDefineItem) As String
            Return String.Format(CResource.GetResource("DisableCombination_Sametime", "", "{0} {1} / {2} {3}"), _
                                 CResource.GetResource(objItem.Name1, "", objItem.Path1), objItem.Value1, _
                                 CResource.GetResource(objItem.Name2, "", objItem.Path2), objItem.Value2)
        End Function
    End Class

    ''' <summary>One forbidden combination: two member paths with the values that may not meet.</summary>
    Public Class CDisableDefineItem
        Public Property Resultless As String = ""
        Public Property Type As String = ""
        Public Property SendGroup As String = ""
        Public Property Path1 As String = ""
        Public Property Value1 As String = ""
        Public Property Name1 As String = ""
        Public Property Path2 As String = ""
        Public Property Value2 As String = ""
        Public Property Name2 As String = ""

        Friend Function Matches(ByVal objTarget As Object) As Boolean
            Return HasValue(objTarget, Path1, Value1) AndAlso HasValue(objTarget, Path2, Value2)
        End Function

        ''' <summary>Follows the dotted member path and compares the value as text, ignoring case ("True" = "true").</summary>
        Friend Shared Function HasValue(ByVal objTarget As Object, ByVal strPath As String, ByVal strValue As String) As Boolean
            Dim objCurrent As Object = objTarget
            For Each strMember As String In If(strPath, "").Split("."c)
                If objCurrent Is Nothing OrElse strMember = "" Then Return False
                ' a public field of the data object, or a property (one with a body of its own)
                Dim objField As Reflection.FieldInfo = objCurrent.GetType().GetField(strMember)
                Dim objProperty As Reflection.PropertyInfo = If(objField Is Nothing, objCurrent.GetType().GetProperty(strMember), Nothing)
                If objField Is Nothing AndAlso objProperty Is Nothing Then Return False
                objCurrent = If(objField IsNot Nothing, objField.GetValue(objCurrent), objProperty.GetValue(objCurrent, Nothing))
            Next
            Return String.Equals(Convert.ToString(objCurrent), If(strValue, ""), StringComparison.OrdinalIgnoreCase)
        End Function
    End Class
End Namespace
