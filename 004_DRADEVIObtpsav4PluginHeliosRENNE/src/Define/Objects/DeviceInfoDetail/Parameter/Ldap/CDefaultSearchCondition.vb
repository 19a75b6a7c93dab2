' Holds eight CDefineItem slots named after LDAP search attributes; the constructor fills each
' slot, Copy assigns all eight into a new instance, and Equals compares all eight in declaration
' order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap

    Public Class CDefaultSearchCondition

#Region "メンバー変数宣言"

        ''' <summary>
        ''' Each field is created by the constructor. Assigning Nothing through a setter makes
        ''' Equals throw NullReferenceException when it reaches that field, and makes CServer.Equals
        ''' throw as well, since it delegates here.
        ''' </summary>
        Private myName As CDefineItem
        Private myMailAddress As CDefineItem
        Private myFaxNo As CDefineItem
        Private myLastName As CDefineItem
        Private myFirstName As CDefineItem
        Private myCityName As CDefineItem
        Private myOrganization As CDefineItem
        Private myOrganizationUnit As CDefineItem

#End Region


#Region "プロパティー宣言"

        Property Name As CDefineItem
            Get
                Return myName
            End Get
            Set(value As CDefineItem)
                myName = value
            End Set
        End Property

        Property MailAddress As CDefineItem
            Get
                Return myMailAddress
            End Get
            Set(value As CDefineItem)
                myMailAddress = value
            End Set
        End Property

        Property FaxNo As CDefineItem
            Get
                Return myFaxNo
            End Get
            Set(value As CDefineItem)
                myFaxNo = value
            End Set
        End Property

        Property LastName As CDefineItem
            Get
                Return myLastName
            End Get
            Set(value As CDefineItem)
                myLastName = value
            End Set
        End Property

        Property FirstName As CDefineItem
            Get
                Return myFirstName
            End Get
            Set(value As CDefineItem)
                myFirstName = value
            End Set
        End Property

        Property CityName As CDefineItem
            Get
                Return myCityName
            End Get
            Set(value As CDefineItem)
                myCityName = value
            End Set
        End Property

        Property Organization As CDefineItem
            Get
                Return myOrganization
            End Get
            Set(value As CDefineItem)
                myOrganization = value
            End Set
        End Property

        Property OrganizationUnit As CDefineItem
            Get
                Return myOrganizationUnit
            End Get
            Set(value As CDefineItem)
                myOrganizationUnit = value
            End Set
        End Property
#End Region


        ''' <summary>
        ''' Filling every slot lets CServer create a CDefaultSearchCondition in its own constructor
        ''' and call Copy and Equals on it straight away.
        ''' </summary>
        Public Sub New()
            myName = New CDefineItem
            myMailAddress = New CDefineItem
            myFaxNo = New CDefineItem
            myLastName = New CDefineItem
            myFirstName = New CDefineItem
            myCityName = New CDefineItem
            myOrganization = New CDefineItem
            myOrganizationUnit = New CDefineItem
        End Sub

        ''' <summary>
        ''' The new instance's constructor items are replaced by Me's items one by one. No member
        ''' goes through a Copy of its own, because all eight are plain CDefineItem values.
        ''' </summary>
        Public Function Copy() As CDefaultSearchCondition
            Dim myCopy As New CDefaultSearchCondition

            myCopy.Name = Me.Name
            myCopy.MailAddress = Me.MailAddress
            myCopy.FaxNo = Me.FaxNo
            myCopy.LastName = Me.LastName
            myCopy.FirstName = Me.FirstName
            myCopy.CityName = Me.CityName
            myCopy.Organization = Me.Organization
            myCopy.OrganizationUnit = Me.OrganizationUnit

            Return myCopy
        End Function

        ''' <summary>
        ''' Stops at the first mismatch in the order Name, MailAddress, FaxNo, LastName, FirstName,
        ''' CityName, Organization, OrganizationUnit. For example, two conditions that differ only
        ''' in FaxNo return False on the third check, and the last five items are never compared.
        ''' objInfo must not be Nothing.
        ''' </summary>
        Public Function Equals(objInfo As CDefaultSearchCondition) As Boolean
            If Not Me.Name.Equals(objInfo.Name) Then Return False
            If Not Me.MailAddress.Equals(objInfo.MailAddress) Then Return False
            If Not Me.FaxNo.Equals(objInfo.FaxNo) Then Return False
            If Not Me.LastName.Equals(objInfo.LastName) Then Return False
            If Not Me.FirstName.Equals(objInfo.FirstName) Then Return False
            If Not Me.CityName.Equals(objInfo.CityName) Then Return False
            If Not Me.Organization.Equals(objInfo.Organization) Then Return False
            If Not Me.OrganizationUnit.Equals(objInfo.OrganizationUnit) Then Return False
            Return True
        End Function

    End Class

End Namespace
