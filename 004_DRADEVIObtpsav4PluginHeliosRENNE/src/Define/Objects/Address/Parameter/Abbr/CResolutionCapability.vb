' Keeps five resolution capability items, Resol200_100 through Resol600_600, each held as a
' CDefineItem created at construction. The class does not interpret the items: it only stores
' them, reproduces them in Copy and compares them in Equals. Both methods list the five in the
' same order. Adding or removing a resolution therefore means touching the field, its property,
' Copy and Equals.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CResolutionCapability
        ''' <summary>
        ''' Every field starts as a new CDefineItem, so a fresh instance can be read or compared at
        ''' once without a Nothing check. Only a setter given Nothing can leave one empty.
        ''' </summary>
        Private myResol200_100 As New Defines.Parameter.CDefineItem
        Private myResol200_200 As New Defines.Parameter.CDefineItem
        Private myResol300_300 As New Defines.Parameter.CDefineItem
        Private myResol400_400 As New Defines.Parameter.CDefineItem
        Private myResol600_600 As New Defines.Parameter.CDefineItem

        Public Property Resol200_100() As Defines.Parameter.CDefineItem
            Get
                Return myResol200_100
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myResol200_100 = value
            End Set
        End Property

        Public Property Resol200_200() As Defines.Parameter.CDefineItem
            Get
                Return myResol200_200
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myResol200_200 = value
            End Set
        End Property

        Public Property Resol300_300() As Defines.Parameter.CDefineItem
            Get
                Return myResol300_300
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myResol300_300 = value
            End Set
        End Property

        Public Property Resol400_400() As Defines.Parameter.CDefineItem
            Get
                Return myResol400_400
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myResol400_400 = value
            End Set
        End Property

        Public Property Resol600_600() As Defines.Parameter.CDefineItem
            Get
                Return myResol600_600
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myResol600_600 = value
            End Set
        End Property

        ''' <summary>
        ''' Each resolution item is handed over by assignment, so the copy holds whatever this
        ''' instance's properties return, with no further copy of the items.
        ''' </summary>
        Public Function Copy() As CResolutionCapability
            Dim objAns As New CResolutionCapability

            objAns.Resol200_100 = Resol200_100
            objAns.Resol200_200 = Resol200_200
            objAns.Resol300_300 = Resol300_300
            objAns.Resol400_400 = Resol400_400
            objAns.Resol600_600 = Resol600_600

            Return objAns
        End Function

        ''' <summary>
        ''' Short-circuits on the first mismatch. For example, if Resol200_100 and Resol200_200
        ''' match but Resol300_300 differs, False comes back and Resol400_400 and Resol600_600 are
        ''' never compared. objInfo must be an instance, since its properties are read unchecked.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CResolutionCapability) As Boolean
            If Resol200_100.Equals(objInfo.Resol200_100) = False Then Return False
            If Resol200_200.Equals(objInfo.Resol200_200) = False Then Return False
            If Resol300_300.Equals(objInfo.Resol300_300) = False Then Return False
            If Resol400_400.Equals(objInfo.Resol400_400) = False Then Return False
            If Resol600_600.Equals(objInfo.Resol600_600) = False Then Return False

            Return True
        End Function
    End Class
End Namespace
