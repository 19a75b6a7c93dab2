' Holds an ArraySize item and a Page item as two separate CDefineItem values. Nothing in this
' class ties Page to ArraySize, so any relation between the two is kept by the code that fills
' them.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CInsertImagePageList
    Private myArraySize As New CDefineItem
    Private myPage As New CDefineItem

    Public Property ArraySize As CDefineItem
        Get
            Return myArraySize
        End Get
        Set(value As CDefineItem)
            myArraySize = value
        End Set
    End Property
    Public Property Page As CDefineItem
        Get
            Return myPage
        End Get
        Set(value As CDefineItem)
            myPage = value
        End Set
    End Property
    ''' <summary>
    ''' Both items are assigned as they are, with no nested Copy calls, since neither member is a
    ''' composite settings object.
    ''' </summary>
    Public Function Copy() As CInsertImagePageList
        Dim cls As New CInsertImagePageList()
        cls.ArraySize = ArraySize
        cls.Page = Page
        Return cls
    End Function
    ''' <summary>
    ''' Compares ArraySize before Page and stops at the first difference; passing Nothing as objInfo
    ''' throws NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CInsertImagePageList) As Boolean
        If Not ArraySize.Equals(objInfo.ArraySize) Then
            Return False
        End If
        If Not Page.Equals(objInfo.Page) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
