' Pairs an Enable item with a CDomainSetting. For XmlSerializer, the class is tagged with the type
' name StrengthenAuthSetting and the domain property with the element name DomainSetting. The
' constructor creates both members. Copy calls Copy on both, so the domain copy in turn copies
' each of its five items. Equals checks Enable first and then hands the domain comparison to
' CDomainSetting.Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports System.Xml.Serialization

Namespace Define.Objects.Auth.Parameter.AuthSetting
	<XmlType(TypeName:="StrengthenAuthSetting")> _
	Public Class CStrengthenAuthSetting

#Region "Fields"

        Private myEnable As CDefineItem
        Private myDomainSetting As CDomainSetting

#End Region

#Region "Constructors"

        Public Sub New()

            myEnable = New CDefineItem
            myDomainSetting = New CDomainSetting

        End Sub

#End Region

#Region "Properties"

        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property

		<XmlElement(ElementName:="DomainSetting")> _
		Public Property DomainSetting() As CDomainSetting
			Get
				Return myDomainSetting
			End Get
			Set(ByVal value As CDomainSetting)
				myDomainSetting = value
			End Set
		End Property

#End Region

#Region "Methods"

		Public Function Copy() As CStrengthenAuthSetting

			Dim NewDomainSetting As CStrengthenAuthSetting

			NewDomainSetting = New CStrengthenAuthSetting

			' Enable goes through CDefineItem.Copy, like the items inside CDomainSetting.
			NewDomainSetting.Enable = Me.Enable.Copy
			NewDomainSetting.DomainSetting = Me.DomainSetting.Copy

			Return NewDomainSetting
		End Function

		Public Function Equals(ByVal objInfo As CStrengthenAuthSetting) As Boolean


			' A Nothing objInfo throws here. A mismatched Enable skips the five-item domain
			' comparison entirely.
			If Me.Enable.Equals(objInfo.Enable) = False Then
				Return False
			End If

			If Me.DomainSetting.Equals(objInfo.DomainSetting) = False Then
				Return False
			End If

            Return True

        End Function


#End Region

    End Class

End Namespace
