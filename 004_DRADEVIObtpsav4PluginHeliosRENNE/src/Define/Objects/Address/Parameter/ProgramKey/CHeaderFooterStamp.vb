' Holds the settings of a header/footer stamp and lets callers duplicate and compare them. The
' settings are five CDefineItem values plus four nested settings objects: distribution number,
' date-time, header and footer. Each field starts as a new instance, so a fresh object can be
' copied or compared without null checks until a setter is given Nothing. Copy and Equals cover
' the same nine members. A member added to the class must be added to both, or a copy may stop
' comparing equal to its source, or a difference may go unnoticed.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CHeaderFooterStamp
    Private myEnable As New CDefineItem
    Private myHeaderFooterID As New CDefineItem
    Private myOnly1stPage As New CDefineItem
    Private myColor As New CDefineItem
    Private myCharacterSize As New CDefineItem
    Private myDistributionNumberInf As New CDistributionNumberInf
    Private myDateTimeInf As New CDateTimeInf
    ''' <summary>
    ''' Header has the same CFooter type as Footer, so both are copied and compared through the same
    ''' CFooter methods.
    ''' </summary>
    Private myHeader As New CFooter
    Private myFooter As New CFooter

    Public Property Enable As CDefineItem
        Get
            Return myEnable
        End Get
        Set(value As CDefineItem)
            myEnable = value
        End Set
    End Property
    Public Property HeaderFooterID As CDefineItem
        Get
            Return myHeaderFooterID
        End Get
        Set(value As CDefineItem)
            myHeaderFooterID = value
        End Set
    End Property
    Public Property Only1stPage As CDefineItem
        Get
            Return myOnly1stPage
        End Get
        Set(value As CDefineItem)
            myOnly1stPage = value
        End Set
    End Property
    Public Property Color As CDefineItem
        Get
            Return myColor
        End Get
        Set(value As CDefineItem)
            myColor = value
        End Set
    End Property
    Public Property CharacterSize As CDefineItem
        Get
            Return myCharacterSize
        End Get
        Set(value As CDefineItem)
            myCharacterSize = value
        End Set
    End Property
    Public Property DistributionNumberInf As CDistributionNumberInf
        Get
            Return myDistributionNumberInf
        End Get
        Set(value As CDistributionNumberInf)
            myDistributionNumberInf = value
        End Set
    End Property
    Public Property DateTimeInf As CDateTimeInf
        Get
            Return myDateTimeInf
        End Get
        Set(value As CDateTimeInf)
            myDateTimeInf = value
        End Set
    End Property
    Public Property Header As CFooter
        Get
            Return myHeader
        End Get
        Set(value As CFooter)
            myHeader = value
        End Set
    End Property
    Public Property Footer As CFooter
        Get
            Return myFooter
        End Get
        Set(value As CFooter)
            myFooter = value
        End Set
    End Property
    ''' <summary>
    ''' The five CDefineItem members are assigned to the duplicate as they are, with no Copy call.
    ''' The four nested objects are given the result of their own Copy methods. If a nested member
    ''' has been set to Nothing, its Copy call throws NullReferenceException.
    ''' </summary>
    Public Function Copy() As CHeaderFooterStamp
        Dim cls As New CHeaderFooterStamp()
        cls.Enable = Enable
        cls.HeaderFooterID = HeaderFooterID
        cls.Only1stPage = Only1stPage
        cls.Color = Color
        cls.CharacterSize = CharacterSize
        cls.DistributionNumberInf = DistributionNumberInf.Copy()
        cls.DateTimeInf = DateTimeInf.Copy()
        cls.Header = Header.Copy()
        cls.Footer = Footer.Copy()

        Return cls
    End Function
    ''' <summary>
    ''' Checks the members in declaration order using each member's own Equals and returns False at
    ''' the first mismatch, so later members are not examined. It returns True only when all nine
    ''' match. Passing Nothing throws NullReferenceException at the first objInfo access.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CHeaderFooterStamp) As Boolean
        If Not Enable.Equals(objInfo.Enable) Then
            Return False
        End If
        If Not HeaderFooterID.Equals(objInfo.HeaderFooterID) Then
            Return False
        End If
        If Not Only1stPage.Equals(objInfo.Only1stPage) Then
            Return False
        End If
        If Not Color.Equals(objInfo.Color) Then
            Return False
        End If
        If Not CharacterSize.Equals(objInfo.CharacterSize) Then
            Return False
        End If
        If Not DistributionNumberInf.Equals(objInfo.DistributionNumberInf) Then
            Return False
        End If
        If Not DateTimeInf.Equals(objInfo.DateTimeInf) Then
            Return False
        End If
        If Not Header.Equals(objInfo.Header) Then
            Return False
        End If
        If Not Footer.Equals(objInfo.Footer) Then
            Return False
        End If

            Return True

    End Function
End Class
End Namespace
