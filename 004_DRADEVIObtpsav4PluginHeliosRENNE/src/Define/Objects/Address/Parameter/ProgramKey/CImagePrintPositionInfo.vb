' Groups four nested settings objects, Nup, BookletMode, ImageTrimming and Repeat, and hands
' copying and comparison to each of them. Unlike the classes that hold CDefineItem members,
' nothing here is assigned as it is: every member of the duplicate comes from a Copy call.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CImagePrintPositionInfo
    Private myNup As New CNup
    Private myBookletMode As New CBookletMode
    Private myImageTrimming As New CImageTrimming
    Private myRepeat As New CRepeat
    Public Property Nup As CNup
        Get
            Return myNup
        End Get
        Set(value As CNup)
            myNup = value
        End Set
    End Property
    Public Property BookletMode As CBookletMode
        Get
            Return myBookletMode
        End Get
        Set(value As CBookletMode)
            myBookletMode = value
        End Set
    End Property
    Public Property ImageTrimming As CImageTrimming
        Get
            Return myImageTrimming
        End Get
        Set(value As CImageTrimming)
            myImageTrimming = value
        End Set
    End Property
    Public Property Repeat As CRepeat
        Get
            Return myRepeat
        End Get
        Set(value As CRepeat)
            myRepeat = value
        End Set
    End Property

    ''' <summary>
    ''' Calls Copy on all four members in declaration order. If any member has been set to Nothing,
    ''' this throws NullReferenceException before the duplicate is returned.
    ''' </summary>
    Public Function Copy() As CImagePrintPositionInfo
        Dim cls As New CImagePrintPositionInfo()
        cls.Nup = Nup.Copy()
        cls.BookletMode = BookletMode.Copy()
        cls.ImageTrimming = ImageTrimming.Copy()
        cls.Repeat = Repeat.Copy()
        Return cls
    End Function
    ''' <summary>
    ''' Returns False at the first member whose own Equals reports a difference, checking Nup,
    ''' BookletMode, ImageTrimming and Repeat in that order.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CImagePrintPositionInfo) As Boolean
        If Not Nup.Equals(objInfo.Nup) Then
            Return False
        End If
        If Not BookletMode.Equals(objInfo.BookletMode) Then
            Return False
        End If
        If Not ImageTrimming.Equals(objInfo.ImageTrimming) Then
            Return False
        End If
        If Not Repeat.Equals(objInfo.Repeat) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
