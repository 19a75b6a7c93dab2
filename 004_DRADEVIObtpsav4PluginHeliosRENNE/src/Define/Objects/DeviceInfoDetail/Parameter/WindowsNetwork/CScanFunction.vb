' Gathers eight setting items, each held as a CDefineItem and replaceable through its own
' property, into one object. Copy produces a new instance carrying the same items. Equals compares
' two instances item by item and stops at the first mismatch. Both methods cover every field,
' although they handle the items in a different order from the property declarations.
Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    Public Class CScanFunction
        ''' <summary>
        ''' Each field starts with a new item, so none is Nothing unless a setter stores Nothing. A
        ''' Nothing item would make Equals throw when it reaches that check.
        ''' </summary>
        Private myEnable As New Defines.Parameter.CDefineItem
        Private myNtlmSetting As New Defines.Parameter.CDefineItem
        Private myNtlmUserAuthentication As New Defines.Parameter.CDefineItem
        Private myDfsSetting As New Defines.Parameter.CDefineItem
        Private myDefaultDomainName As New Defines.Parameter.CDefineItem
        Private myAuthInfoQuotation As New Defines.Parameter.CDefineItem
        Private myAuthInfoRegister As New Defines.Parameter.CDefineItem
        Private mySmbMsgSigningSetting As New Defines.Parameter.CDefineItem

        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        Public Property NtlmSetting() As Defines.Parameter.CDefineItem
            Get
                Return Me.myNtlmSetting
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myNtlmSetting = value
            End Set
        End Property

        ''' <summary>
        ''' SmbMsgSigningSetting is declared third among the properties but handled last by both
        ''' Copy and Equals; the order in which the properties are declared has no effect on either
        ''' method.
        ''' </summary>
        Public Property SmbMsgSigningSetting() As Defines.Parameter.CDefineItem
            Get
                Return Me.mySmbMsgSigningSetting
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.mySmbMsgSigningSetting = value
            End Set
        End Property

        Public Property NtlmUserAuthentication() As Defines.Parameter.CDefineItem
            Get
                Return Me.myNtlmUserAuthentication
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myNtlmUserAuthentication = value
            End Set
        End Property

        Public Property DfsSetting() As Defines.Parameter.CDefineItem
            Get
                Return Me.myDfsSetting
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myDfsSetting = value
            End Set
        End Property

        Public Property DefaultDomainName() As Defines.Parameter.CDefineItem
            Get
                Return Me.myDefaultDomainName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myDefaultDomainName = value
            End Set
        End Property

        Public Property AuthInfoQuotation() As Defines.Parameter.CDefineItem
            Get
                Return Me.myAuthInfoQuotation
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAuthInfoQuotation = value
            End Set
        End Property

        Public Property AuthInfoRegister() As Defines.Parameter.CDefineItem
            Get
                Return Me.myAuthInfoRegister
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAuthInfoRegister = value
            End Set
        End Property


        ''' <summary>
        ''' Fresh default items from the field initializers are overwritten one by one with this
        ''' instance's items, each assigned directly with no Copy call of its own.
        ''' </summary>
        Public Function Copy() As CScanFunction
            Dim objNew As New CScanFunction

            objNew.Enable = Enable
            objNew.NtlmSetting = NtlmSetting
            objNew.NtlmUserAuthentication = NtlmUserAuthentication
            objNew.DfsSetting = DfsSetting
            objNew.DefaultDomainName = DefaultDomainName
            objNew.AuthInfoQuotation = AuthInfoQuotation
            objNew.AuthInfoRegister = AuthInfoRegister
            ' If this line were dropped, the copy would keep the default item from its field
            ' initializer, and Equals against the original would then fail at the last check.
            objNew.SmbMsgSigningSetting = SmbMsgSigningSetting

            Return objNew
        End Function

        ''' <summary>
        ''' Order is Enable, NtlmSetting, NtlmUserAuthentication, DfsSetting, DefaultDomainName,
        ''' AuthInfoQuotation, AuthInfoRegister, SmbMsgSigningSetting. For example, if two instances
        ''' differ only in DefaultDomainName, four checks pass, the fifth returns False, and the
        ''' last three are skipped. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CScanFunction) As Boolean

            If Not Enable.Equals(objInfo.Enable) Then
                Return False
            End If

            If Not NtlmSetting.Equals(objInfo.NtlmSetting) Then
                Return False
            End If

            If Not NtlmUserAuthentication.Equals(objInfo.NtlmUserAuthentication) Then
                Return False
            End If

            If Not DfsSetting.Equals(objInfo.DfsSetting) Then
                Return False
            End If

            If Not DefaultDomainName.Equals(objInfo.DefaultDomainName) Then
                Return False
            End If

            If Not AuthInfoQuotation.Equals(objInfo.AuthInfoQuotation) Then
                Return False
            End If

            If Not AuthInfoRegister.Equals(objInfo.AuthInfoRegister) Then
                Return False
            End If

            If Not SmbMsgSigningSetting.Equals(objInfo.SmbMsgSigningSetting) Then
                Return False
            End If

            ' Reached only when all eight items matched.
            Return True
        End Function

    End Class
End Namespace
