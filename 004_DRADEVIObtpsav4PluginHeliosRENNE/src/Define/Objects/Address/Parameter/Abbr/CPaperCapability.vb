' Holds three fax original width items, each a CDefineItem, and gives a field-by-field copy and
' comparison of them. Copy builds a new CPaperCapability and assigns it the three items this
' instance returns. Equals walks the same three items in the same order. A width added here must
' be added to the fields, the properties, Copy and Equals together.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CPaperCapability
        Private myFaxOriginalWidth1 As New Defines.Parameter.CDefineItem
        Private myFaxOriginalWidth2 As New Defines.Parameter.CDefineItem
        Private myFaxOriginalWidth3 As New Defines.Parameter.CDefineItem

        Public Property FaxOriginalWidth1() As Defines.Parameter.CDefineItem
            Get
                Return myFaxOriginalWidth1
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myFaxOriginalWidth1 = value
            End Set
        End Property

        Public Property FaxOriginalWidth2() As Defines.Parameter.CDefineItem
            Get
                Return myFaxOriginalWidth2
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myFaxOriginalWidth2 = value
            End Set
        End Property

        Public Property FaxOriginalWidth3() As Defines.Parameter.CDefineItem
            Get
                Return myFaxOriginalWidth3
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                myFaxOriginalWidth3 = value
            End Set
        End Property

        ''' <summary>
        ''' The new object's default items are replaced by assignment, not by copying each item. The
        ''' result therefore holds exactly what these properties return, including Nothing if a
        ''' setter was given Nothing.
        ''' </summary>
        Public Function Copy() As CPaperCapability
            Dim objAns As New CPaperCapability

            objAns.FaxOriginalWidth1 = FaxOriginalWidth1
            objAns.FaxOriginalWidth2 = FaxOriginalWidth2
            objAns.FaxOriginalWidth3 = FaxOriginalWidth3

            Return objAns
        End Function

        ''' <summary>
        ''' Stops at the first width whose CDefineItem.Equals returns False. objInfo must not be
        ''' Nothing, since its properties are read without a check.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CPaperCapability) As Boolean
            If FaxOriginalWidth1.Equals(objInfo.FaxOriginalWidth1) = False Then Return False
            If FaxOriginalWidth2.Equals(objInfo.FaxOriginalWidth2) = False Then Return False
            If FaxOriginalWidth3.Equals(objInfo.FaxOriginalWidth3) = False Then Return False

            Return True
        End Function
    End Class
End Namespace
