' Groups an enable item with two nested setting objects, a CAuthDataSearchServerSetting and a
' CCardInformationWriteSetting, serialized as the type AuthDataSearch. Copy and Equals walk the
' same three members in the same order. The enable item goes through CDefineItem's Copy and
' Equals, and the nested objects go through their own Copy and Equals.
Imports System.Xml.Serialization

Namespace Define.Objects.Auth.Parameter.AuthSetting
    <XmlType(TypeName:="AuthDataSearch")>
    Public Class CAuthDataSearch
        Private myEnable As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myServerSetting As CAuthDataSearchServerSetting
        Private myCardInformationWriteSetting As CCardInformationWriteSetting

        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myEnable)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnable = Value
            End Set
        End Property

        ''' <summary>
        ''' Written to XML as the ServerSetting element, the same element name that
        ''' CAuthCashExpirationDate uses for its date item.
        ''' </summary>
        <XmlElement(ElementName:="ServerSetting")> _
        Public Property ServerSetting() As CAuthDataSearchServerSetting
            Get
                Return (myServerSetting)
            End Get
            Set(ByVal Value As CAuthDataSearchServerSetting)
                myServerSetting = Value
            End Set
        End Property

        Public Property CardInformationWriteSetting() As CCardInformationWriteSetting
            Get
                Return (myCardInformationWriteSetting)
            End Get
            Set(ByVal Value As CCardInformationWriteSetting)
                myCardInformationWriteSetting = Value
            End Set
        End Property

        ''' <summary>
        ''' All three members are created here, so XmlSerializer and Copy start from a complete
        ''' object; the nested constructors decide their own defaults.
        ''' </summary>
        Public Sub New()
            myEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myServerSetting = New CAuthDataSearchServerSetting
            myCardInformationWriteSetting = New CCardInformationWriteSetting
        End Sub

        Public Function Copy() As CAuthDataSearch
            Dim objSSODestInfo = New CAuthDataSearch()

            ' Each member is copied through its own Copy method, so the result holds whatever
            ' those methods return and replaces the constructor's defaults.
            objSSODestInfo.Enable = Enable.Copy()
            objSSODestInfo.ServerSetting = ServerSetting.Copy()
            objSSODestInfo.CardInformationWriteSetting = Me.CardInformationWriteSetting.Copy()
            Return (objSSODestInfo)
        End Function

        ''' <summary>
        ''' The checks run enable, then server setting, then card information write setting, and the
        ''' first mismatch returns False. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAuthDataSearch) As Boolean
            If Not Enable.Equals(objInfo.Enable) Then
                Return (False)
            End If
            If Not ServerSetting.Equals(objInfo.ServerSetting) Then
                Return (False)
            End If
            If Not Me.CardInformationWriteSetting.Equals(objInfo.CardInformationWriteSetting) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
