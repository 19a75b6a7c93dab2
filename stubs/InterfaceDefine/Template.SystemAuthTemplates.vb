' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template (host interface library): the
' host's system authentication templates, which a new template set holds. Plugin 001's
' authentication-mode wizards take them by position (0 users, 1 users and accounts, 2 accounts,
' 3 function set, 4 none); each holds the v2 simple authentication mode of that name.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

    Partial Public Class CTemplate

        Private Shared ReadOnly SystemAuthModes As String() = {"UserAndFunctionSet", "AccountInputUser", "AccountInputMode", "FunctionSetMode", "None"}

        Public Sub New()
            For i As Integer = 0 To SystemAuthModes.Length - 1
                Dim t As New CAuthSettingTemplate
                t.Index = i
                t.TemplateName = SystemAuthModes(i)
                t.IsSystemTemplate = True
                Dim p As Reflection.PropertyInfo = If(t.Template Is Nothing, Nothing, t.Template.GetType().GetProperty("SimpleAuthenticateMode"))
                If p IsNot Nothing Then p.SetValue(t.Template, [Enum].Parse(p.PropertyType, SystemAuthModes(i)), Nothing)
                AuthSettingTemplateList.Add(t)
            Next
        End Sub
    End Class
End Namespace
