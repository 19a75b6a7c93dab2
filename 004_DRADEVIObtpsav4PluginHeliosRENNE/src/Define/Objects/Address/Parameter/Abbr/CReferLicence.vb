' Groups three refer licence items, UseReferLicence, ReferGroupNo and ReferPossibleLevel, each
' kept as a CDefineItem that starts as a new instance. Copy and Equals both visit the three in the
' same fixed order, so both must be kept in step with the properties.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CReferLicence
        Private myUseReferLicence As New Defines.Parameter.CDefineItem
        Private myReferGroupNo As New Defines.Parameter.CDefineItem
        Private myReferPossibleLevel As New Defines.Parameter.CDefineItem

        Public Property UseReferLicence() As Defines.Parameter.CDefineItem
            Get
                Return myUseReferLicence
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myUseReferLicence = value
            End Set
        End Property

        Public Property ReferGroupNo() As Defines.Parameter.CDefineItem
            Get
                Return myReferGroupNo
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myReferGroupNo = value
            End Set
        End Property

        Public Property ReferPossibleLevel() As Defines.Parameter.CDefineItem
            Get
                Return myReferPossibleLevel
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myReferPossibleLevel = value
            End Set
        End Property

        ''' <summary>
        ''' Gives a new CReferLicence whose three properties are set to the items this one returns;
        ''' none of them goes through a copy of its own.
        ''' </summary>
        Public Function Copy() As CReferLicence
            Dim objAns As New CReferLicence

            objAns.UseReferLicence = UseReferLicence
            objAns.ReferGroupNo = ReferGroupNo
            objAns.ReferPossibleLevel = ReferPossibleLevel

            Return objAns
        End Function

        ''' <summary>
        ''' True only when all three pairs match under CDefineItem.Equals, checked in declaration
        ''' order with an early return on the first mismatch. A Nothing argument, or a property set
        ''' to Nothing on this side, raises NullReferenceException.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CReferLicence) As Boolean
            If UseReferLicence.Equals(objInfo.UseReferLicence) = False Then Return False
            If ReferGroupNo.Equals(objInfo.ReferGroupNo) = False Then Return False
            If ReferPossibleLevel.Equals(objInfo.ReferPossibleLevel) = False Then Return False

            Return True
        End Function
    End Class
End Namespace
