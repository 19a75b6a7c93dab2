Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Chooses the function of one soft key or application key of the operation panel (a combo of CAdmin's
    ''' key items). The key keeps the application it is bound to: for an "OpenapiAppliAndIws" key the
    ''' value compared is that application's ID, as CSoftKeySetting / CAppKeySetting read the loaded one.
    ''' </summary>
    Public Class UCtlAdminSoftKey
        Inherits UCtlAdminCombo

        Private Const KEY_OPENAPI_APPLI As String = "OpenapiAppliAndIws"

        Private myApplicationId As String = ""

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>As made by MfpSoftKeySetting's designer, for the device and parameter info it shows.</summary>
        Public Sub New(ByVal objDevice As DataObjectV719.CDevice, ByVal objParameterInfo As CParameterInfo)
            MyBase.New()
        End Sub

        Public Overloads Sub SetData(ByVal _Key As String, ByVal _ApplicationId As String)
            MyBase.SetData(_Key)
            myApplicationId = If(_ApplicationId, "")
        End Sub

        Public Overloads Sub GetData(ByRef _Key As String, ByRef _ApplicationId As String)
            MyBase.GetData(_Key)
            _ApplicationId = myApplicationId
        End Sub

        Public Overloads Function GetValue() As String
            Dim strKey As String = MyBase.GetValue()
            If strKey = KEY_OPENAPI_APPLI Then Return myApplicationId
            Return strKey
        End Function

    End Class

End Namespace
