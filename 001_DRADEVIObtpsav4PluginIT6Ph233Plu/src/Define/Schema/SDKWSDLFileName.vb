Namespace Define.Schema.Constant.Parameter
    ''' <summary>
    ''' WSDL files the device SDK needs in the model's WSDL folder; their member names are the file
    ''' names (CMfpLoadControl.chkwsdl looks for them after a local-file load).
    ''' </summary>
    Public Class SDKWSDLFileName
        Public Const ChangeDeviceSetting As String = "ChangeDeviceSetting.wsdl"
        Public Const CreateAddress As String = "CreateAddress.wsdl"
        Public Const SetAuthentication As String = "SetAuthentication.wsdl"
    End Class
End Namespace
