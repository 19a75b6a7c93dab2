' Holds an enable item and one expiration-date item, and shapes how XmlSerializer writes them. The
' type is named AuthCashExpirationDate, and the date item goes out as a ServerSetting element. Two
' public properties read and write the same date field, so a value set through either one is seen
' through the other. Unlike most of the sibling classes, Copy calls CDefineItem.Copy on each item.
Imports System.Xml.Serialization

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' XmlType gives the serialized XML type the name AuthCashExpirationDate instead of the class
    ''' name.
    ''' </summary>
    <XmlType(TypeName:="AuthCashExpirationDate")>
    Public Class CAuthCashExpirationDate
        Private myEnable As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' This is the single backing field for both CashExpirationDateSetting and
        ''' ServerReconnectSetting.
        ''' </summary>
        Private myDefAuthCashExpirationDate As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myEnable)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnable = Value
            End Set
        End Property

        ''' <summary>
        ''' Serialized under the element name ServerSetting rather than the property name. Renaming
        ''' the property leaves the XML unchanged, but changing ElementName means previously written
        ''' XML no longer binds to this property on read.
        ''' </summary>
        <XmlElement(ElementName:="ServerSetting")> _
        Public Property CashExpirationDateSetting() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myDefAuthCashExpirationDate)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myDefAuthCashExpirationDate = Value
            End Set
        End Property

        ''' <summary>
        ''' Is not serialized on its own; the ServerSetting element is written by CashExpirationDateSetting,
        ''' which is backed by the same field.
        ''' </summary>
        <XmlIgnore()> _
        Public Property ServerReconnectSetting() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myDefAuthCashExpirationDate)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myDefAuthCashExpirationDate = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor to create the object on read, and
        ''' both items exist before any XML values are applied.
        ''' </summary>
        Public Sub New()
            myEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myDefAuthCashExpirationDate = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        Public Function Copy() As CAuthCashExpirationDate
            Dim objSSODestInfo = New CAuthCashExpirationDate()

            ' Uses each item's own Copy, so the result holds the objects those calls return rather
            ' than the source's items.
            objSSODestInfo.Enable = Enable.Copy()
            ' Setting CashExpirationDateSetting also changes what ServerReconnectSetting returns
            ' on the copy, because both properties use the same field.
            objSSODestInfo.CashExpirationDateSetting = CashExpirationDateSetting.Copy()
            Return (objSSODestInfo)
        End Function

        ''' <summary>
        ''' ServerReconnectSetting is not compared separately, because it reads the same field
        ''' already checked through CashExpirationDateSetting. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAuthCashExpirationDate) As Boolean
            If Not Enable.Equals(objInfo.Enable) Then
                Return (False)
            End If
            If Not CashExpirationDateSetting.Equals(objInfo.CashExpirationDateSetting) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
